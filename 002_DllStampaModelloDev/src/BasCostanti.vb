''' <summary>
''' Helpers shared by the page methods of both print classes.
''' </summary>
Public Module BasCostanti

    ''' <summary>Year of the form, drawn in the presentation box of the Ordinario page 3.</summary>
    Public Const AnnoModelloStampa As String = "2026"

    ''' <summary>
    ''' Turns a position measured in points (1/72 inch) from the top-left corner of the template
    ''' page into PdfGraphics world units at dpiX by dpiY, the units AddToPageForeground expects.
    ''' </summary>
    Public Function ConvertCoordinates(ByVal p As PointF, ByVal page As PdfPage, ByVal dpiX As Single, ByVal dpiY As Single) As PointF
        Return New PointF(p.X * dpiX / 72, p.Y * dpiY / 72)
    End Function

    ''' <summary>
    ''' Pads a value on the left to Larghezza characters, so that it ends at the right edge of its
    ''' boxes in the monospaced font. A number is first written with Decimali decimals in the
    ''' current culture ("1234,50"); other text is padded as it is. Empty, Nothing or a zero
    ''' amount gives "", so the boxes stay blank.
    ''' </summary>
    Public Function FormattaADestra(ByVal Valore As String, ByVal Larghezza As Integer, ByVal Decimali As Integer) As String
        If Trim(Valore) = "" Then Return ""
        If IsNumeric(Valore) Then
            If CDec(Valore) = 0 Then Return ""
            Valore = Format(CDec(Valore), "0." & New String("0"c, Decimali))
        End If
        Return Valore.PadLeft(Larghezza)
    End Function

    ''' <summary>Closes a recordset that is open; Nothing or a closed one is left as it is.</summary>
    Public Sub ChiudiRecordset(ByVal Rs As ADODB.Recordset)
        If Not Rs Is Nothing AndAlso Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
    End Sub

    ''' <summary>
    ''' The check mark for a yes/no value: "X" for a true flag ("1", "-1", "True"), "" otherwise.
    ''' </summary>
    Public Function DaBooleanAX(ByVal Valore As String) As String
        Select Case UCase(Trim(Valore))
            Case "1", "-1", "TRUE"
                Return "X"
            Case Else
                Return ""
        End Select
    End Function

End Module
