' Builds one new row in the "G2" table of dataset dsG2 and fills it from the form's state: the ID
' shown in lblID, the progressive and module numbers passed in, the company code, the value of
' Dato(1), and a long run of DB and DC values kept as members of the class. The row is attached to
' the table first and then filled inside a BeginEdit/EndEdit pair, so all the values are committed
' together. Any runtime error jumps to one handler. The handler re-enables the form, closes the
' wait splash if it is showing, and asks basGestioneErrore.GestioneERRORE whether to resume at the
' next statement or end the program.
#Region "Imports"

Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler.Outlook.Objects
Imports Microsoft.VisualBasic.ApplicationServices
Imports ADODB
Imports Chilkat
Imports System.Security.Cryptography
Imports DevExpress.Pdf

#End Region

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Variabili Locali"



#End Region

#Region "CreaRecord"

    ''' <summary>
    ''' Adds exactly one row per call and returns nothing. The caller must already have loaded dsG2
    ''' with a "G2" table whose column names match every name written below. crg2Progressivo goes to
    ''' PROGRESSIVO and crg2Modulo goes to MODULO unchanged. All other values come from class state
    ''' at the moment of the call, so that state must be set before calling.
    ''' </summary>
    Public Sub CreaRecordG2(ByVal crg2Progressivo As Long, ByVal crg2Modulo As Long)

        ' Unstructured error handling covers the whole body. Because the handler can choose Resume
        ' Next, a single failing assignment can be skipped while the remaining assignments and
        ' EndEdit still run, and the skipped column keeps whatever value NewRow gave it.
        On Error GoTo errCreaRecord
        Dim dRowMasterG2 As DataRow
        ' NewRow gives a detached row built from the table's schema, with each column holding its
        ' default value until it is assigned.
        dRowMasterG2 = dsG2.Tables("G2").NewRow
        ' The row joins the table's Rows collection before any value is set. Anything listening to
        ' the table therefore sees a row that holds only defaults until the assignments below are
        ' committed.
        dsG2.Tables("G2").Rows.Add(dRowMasterG2)
        ' From here to EndEdit, assignments are held as the row's proposed values, and constraint
        ' checks are put off until the commit.
        dRowMasterG2.BeginEdit()

        ' The label text must convert to a number. Empty or non-numeric text raises a conversion
        ' error that goes to the handler. CLng also rounds decimal text to the nearest even whole
        ' number, so "12.5" stores 12 and "13.5" stores 14.
        dRowMasterG2.Item("ID") = CLng(lblID.Text)
        dRowMasterG2.Item("PROGRESSIVO") = crg2Progressivo
        ' CodAnaAzienda is read from state outside this method and is stored as it is.
        dRowMasterG2.Item("CodiceAz") = CodAnaAzienda
        ' CF takes whatever Dato(1) yields for index 1; nothing here checks or reshapes it.
        dRowMasterG2.Item("CF") = Dato(1)
        dRowMasterG2.Item("MODULO") = crg2Modulo
        ' Each DB column is given the class member with the same name. The numbering has gaps (for
        ' example 1501 is followed by 1511), so a table column not named in this list keeps its
        ' default from NewRow.
        dRowMasterG2.Item("DB001470") = DB001470
        dRowMasterG2.Item("DB001471") = DB001471
        dRowMasterG2.Item("DB001472") = DB001472
        dRowMasterG2.Item("DB001473") = DB001473
        dRowMasterG2.Item("DB001474") = DB001474
        dRowMasterG2.Item("DB001475") = DB001475
        dRowMasterG2.Item("DB001476") = DB001476
        dRowMasterG2.Item("DB001477") = DB001477
        dRowMasterG2.Item("DB001478") = DB001478
        dRowMasterG2.Item("DB001479") = DB001479
        dRowMasterG2.Item("DB001480") = DB001480
        dRowMasterG2.Item("DB001481") = DB001481
        dRowMasterG2.Item("DB001482") = DB001482
        dRowMasterG2.Item("DB001483") = DB001483
        dRowMasterG2.Item("DB001484") = DB001484
        dRowMasterG2.Item("DB001485") = DB001485
        dRowMasterG2.Item("DB001486") = DB001486
        dRowMasterG2.Item("DB001487") = DB001487
        dRowMasterG2.Item("DB001488") = DB001488
        ' DB001A89 and DB001B89 both appear here, and no DB001489 is written. Both names must
        ' exist as columns with exactly this spelling.
        dRowMasterG2.Item("DB001A89") = DB001A89
        dRowMasterG2.Item("DB001B89") = DB001B89
        dRowMasterG2.Item("DB001490") = DB001490
        dRowMasterG2.Item("DB001491") = DB001491
        dRowMasterG2.Item("DB001492") = DB001492
        dRowMasterG2.Item("DB001493") = DB001493
        dRowMasterG2.Item("DB001494") = DB001494
        dRowMasterG2.Item("DB001495") = DB001495
        dRowMasterG2.Item("DB001496") = DB001496
        dRowMasterG2.Item("DB001497") = DB001497
        dRowMasterG2.Item("DB001498") = DB001498
        dRowMasterG2.Item("DB001499") = DB001499
        dRowMasterG2.Item("DB001500") = DB001500
        dRowMasterG2.Item("DB001501") = DB001501
        ' The run starts again at 1511 after 1501, so 1502 through 1510 are not written by this
        ' method.
        dRowMasterG2.Item("DB001511") = DB001511
        dRowMasterG2.Item("DB001512") = DB001512
        dRowMasterG2.Item("DB001513") = DB001513
        dRowMasterG2.Item("DB001514") = DB001514
        dRowMasterG2.Item("DB001515") = DB001515
        dRowMasterG2.Item("DB001516") = DB001516
        dRowMasterG2.Item("DB001519") = DB001519
        dRowMasterG2.Item("DB001520") = DB001520
        dRowMasterG2.Item("DB001521") = DB001521
        dRowMasterG2.Item("DB001522") = DB001522
        dRowMasterG2.Item("DB001523") = DB001523
        dRowMasterG2.Item("DB001524") = DB001524
        dRowMasterG2.Item("DB001525") = DB001525
        dRowMasterG2.Item("DB001526") = DB001526
        dRowMasterG2.Item("DB001531") = DB001531
        dRowMasterG2.Item("DB001532") = DB001532
        dRowMasterG2.Item("DB001533") = DB001533
        dRowMasterG2.Item("DB001534") = DB001534
        dRowMasterG2.Item("DB001535") = DB001535
        dRowMasterG2.Item("DB001536") = DB001536
        dRowMasterG2.Item("DB001537") = DB001537
        dRowMasterG2.Item("DB001538") = DB001538
        dRowMasterG2.Item("DB001539") = DB001539
        dRowMasterG2.Item("DB001540") = DB001540
        dRowMasterG2.Item("DB001541") = DB001541
        dRowMasterG2.Item("DB001542") = DB001542
        dRowMasterG2.Item("DB001543") = DB001543
        dRowMasterG2.Item("DB001544") = DB001544
        dRowMasterG2.Item("DB001545") = DB001545
        dRowMasterG2.Item("DB001546") = DB001546
        dRowMasterG2.Item("DB001547") = DB001547
        dRowMasterG2.Item("DB001548") = DB001548
        dRowMasterG2.Item("DB001549") = DB001549
        dRowMasterG2.Item("DB001550") = DB001550
        dRowMasterG2.Item("DB001551") = DB001551
        dRowMasterG2.Item("DB001552") = DB001552
        dRowMasterG2.Item("DB001553") = DB001553
        dRowMasterG2.Item("DB001554") = DB001554
        dRowMasterG2.Item("DB001555") = DB001555
        dRowMasterG2.Item("DB001556") = DB001556
        dRowMasterG2.Item("DB001557") = DB001557
        dRowMasterG2.Item("DB001558") = DB001558
        dRowMasterG2.Item("DB001559") = DB001559
        dRowMasterG2.Item("DB001560") = DB001560
        dRowMasterG2.Item("DB001561") = DB001561
        dRowMasterG2.Item("DB001562") = DB001562
        dRowMasterG2.Item("DB001563") = DB001563
        dRowMasterG2.Item("DB001564") = DB001564
        dRowMasterG2.Item("DB001565") = DB001565
        dRowMasterG2.Item("DB001566") = DB001566
        dRowMasterG2.Item("DB001567") = DB001567
        dRowMasterG2.Item("DB001568") = DB001568
        dRowMasterG2.Item("DB001569") = DB001569
        dRowMasterG2.Item("DB001570") = DB001570
        dRowMasterG2.Item("DB001571") = DB001571
        dRowMasterG2.Item("DB001572") = DB001572
        dRowMasterG2.Item("DB001573") = DB001573
        dRowMasterG2.Item("DB001574") = DB001574
        dRowMasterG2.Item("DB001575") = DB001575
        dRowMasterG2.Item("DB001576") = DB001576
        dRowMasterG2.Item("DB001577") = DB001577
        dRowMasterG2.Item("DB001578") = DB001578
        dRowMasterG2.Item("DB001579") = DB001579
        dRowMasterG2.Item("DB001580") = DB001580
        dRowMasterG2.Item("DB001581") = DB001581
        dRowMasterG2.Item("DB001582") = DB001582
        ' After 1582 the numbering jumps to 1591, and further jumps follow at 1602→1611, 1620→1631
        ' and 1632→1651. Keep this list in step with the table's columns when adding fields.
        dRowMasterG2.Item("DB001591") = DB001591
        dRowMasterG2.Item("DB001592") = DB001592
        dRowMasterG2.Item("DB001593") = DB001593
        dRowMasterG2.Item("DB001594") = DB001594
        dRowMasterG2.Item("DB001595") = DB001595
        dRowMasterG2.Item("DB001596") = DB001596
        dRowMasterG2.Item("DB001597") = DB001597
        dRowMasterG2.Item("DB001598") = DB001598
        dRowMasterG2.Item("DB001599") = DB001599
        dRowMasterG2.Item("DB001600") = DB001600
        dRowMasterG2.Item("DB001601") = DB001601
        dRowMasterG2.Item("DB001602") = DB001602
        dRowMasterG2.Item("DB001611") = DB001611
        dRowMasterG2.Item("DB001612") = DB001612
        dRowMasterG2.Item("DB001613") = DB001613
        dRowMasterG2.Item("DB001614") = DB001614
        dRowMasterG2.Item("DB001615") = DB001615
        dRowMasterG2.Item("DB001616") = DB001616
        dRowMasterG2.Item("DB001617") = DB001617
        dRowMasterG2.Item("DB001618") = DB001618
        dRowMasterG2.Item("DB001619") = DB001619
        dRowMasterG2.Item("DB001620") = DB001620
        dRowMasterG2.Item("DB001631") = DB001631
        dRowMasterG2.Item("DB001632") = DB001632
        dRowMasterG2.Item("DB001651") = DB001651
        dRowMasterG2.Item("DB001652") = DB001652
        dRowMasterG2.Item("DB001653") = DB001653
        dRowMasterG2.Item("DB001654") = DB001654
        dRowMasterG2.Item("DB001655") = DB001655
        dRowMasterG2.Item("DB001656") = DB001656
        dRowMasterG2.Item("DB001657") = DB001657
        dRowMasterG2.Item("DB001658") = DB001658
        dRowMasterG2.Item("DB001659") = DB001659
        dRowMasterG2.Item("DB001660") = DB001660
        dRowMasterG2.Item("DB001661") = DB001661
        dRowMasterG2.Item("DB001662") = DB001662
        dRowMasterG2.Item("DB001663") = DB001663
        dRowMasterG2.Item("DB001671") = DB001671
        dRowMasterG2.Item("DB001672") = DB001672
        dRowMasterG2.Item("DB001673") = DB001673
        dRowMasterG2.Item("DB001674") = DB001674
        dRowMasterG2.Item("DB001675") = DB001675
        dRowMasterG2.Item("DB001676") = DB001676
        dRowMasterG2.Item("DB001681") = DB001681
        dRowMasterG2.Item("DB001682") = DB001682
        dRowMasterG2.Item("DB001683") = DB001683
        ' The 601 group has only the 001, 005 and 006 suffixes. Groups 602 through 609 each also
        ' carry A07, B07 and 008, which gives six columns per group.
        dRowMasterG2.Item("DB601001") = DB601001
        dRowMasterG2.Item("DB601005") = DB601005
        dRowMasterG2.Item("DB601006") = DB601006
        dRowMasterG2.Item("DB602001") = DB602001
        dRowMasterG2.Item("DB602005") = DB602005
        dRowMasterG2.Item("DB602006") = DB602006
        dRowMasterG2.Item("DB602A07") = DB602A07
        dRowMasterG2.Item("DB602B07") = DB602B07
        dRowMasterG2.Item("DB602008") = DB602008
        dRowMasterG2.Item("DB603001") = DB603001
        dRowMasterG2.Item("DB603005") = DB603005
        dRowMasterG2.Item("DB603006") = DB603006
        dRowMasterG2.Item("DB603A07") = DB603A07
        dRowMasterG2.Item("DB603B07") = DB603B07
        dRowMasterG2.Item("DB603008") = DB603008
        dRowMasterG2.Item("DB604001") = DB604001
        dRowMasterG2.Item("DB604005") = DB604005
        dRowMasterG2.Item("DB604006") = DB604006
        dRowMasterG2.Item("DB604A07") = DB604A07
        dRowMasterG2.Item("DB604B07") = DB604B07
        dRowMasterG2.Item("DB604008") = DB604008
        dRowMasterG2.Item("DB605001") = DB605001
        dRowMasterG2.Item("DB605005") = DB605005
        dRowMasterG2.Item("DB605006") = DB605006
        dRowMasterG2.Item("DB605A07") = DB605A07
        dRowMasterG2.Item("DB605B07") = DB605B07
        dRowMasterG2.Item("DB605008") = DB605008
        dRowMasterG2.Item("DB606001") = DB606001
        dRowMasterG2.Item("DB606005") = DB606005
        dRowMasterG2.Item("DB606006") = DB606006
        dRowMasterG2.Item("DB606A07") = DB606A07
        dRowMasterG2.Item("DB606B07") = DB606B07
        dRowMasterG2.Item("DB606008") = DB606008
        dRowMasterG2.Item("DB607001") = DB607001
        dRowMasterG2.Item("DB607005") = DB607005
        dRowMasterG2.Item("DB607006") = DB607006
        dRowMasterG2.Item("DB607A07") = DB607A07
        dRowMasterG2.Item("DB607B07") = DB607B07
        dRowMasterG2.Item("DB607008") = DB607008
        dRowMasterG2.Item("DB608001") = DB608001
        dRowMasterG2.Item("DB608005") = DB608005
        dRowMasterG2.Item("DB608006") = DB608006
        dRowMasterG2.Item("DB608A07") = DB608A07
        dRowMasterG2.Item("DB608B07") = DB608B07
        dRowMasterG2.Item("DB608008") = DB608008
        dRowMasterG2.Item("DB609001") = DB609001
        dRowMasterG2.Item("DB609005") = DB609005
        dRowMasterG2.Item("DB609006") = DB609006
        dRowMasterG2.Item("DB609A07") = DB609A07
        dRowMasterG2.Item("DB609B07") = DB609B07
        dRowMasterG2.Item("DB609008") = DB609008
        ' After the 601–609 groups, the DB001 numbering resumes at 1701 and runs in blocks up to
        ' 1790.
        dRowMasterG2.Item("DB001701") = DB001701
        dRowMasterG2.Item("DB001702") = DB001702
        dRowMasterG2.Item("DB001703") = DB001703
        dRowMasterG2.Item("DB001704") = DB001704
        dRowMasterG2.Item("DB001705") = DB001705
        dRowMasterG2.Item("DB001706") = DB001706
        dRowMasterG2.Item("DB001707") = DB001707
        dRowMasterG2.Item("DB001708") = DB001708
        dRowMasterG2.Item("DB001709") = DB001709
        dRowMasterG2.Item("DB001710") = DB001710
        dRowMasterG2.Item("DB001711") = DB001711
        dRowMasterG2.Item("DB001712") = DB001712
        dRowMasterG2.Item("DB001713") = DB001713
        dRowMasterG2.Item("DB001751") = DB001751
        dRowMasterG2.Item("DB001752") = DB001752
        dRowMasterG2.Item("DB001753") = DB001753
        dRowMasterG2.Item("DB001754") = DB001754
        dRowMasterG2.Item("DB001755") = DB001755
        dRowMasterG2.Item("DB001756") = DB001756
        dRowMasterG2.Item("DB001761") = DB001761
        dRowMasterG2.Item("DB001762") = DB001762
        dRowMasterG2.Item("DB001763") = DB001763
        dRowMasterG2.Item("DB001764") = DB001764
        dRowMasterG2.Item("DB001765") = DB001765
        dRowMasterG2.Item("DB001766") = DB001766
        dRowMasterG2.Item("DB001767") = DB001767
        dRowMasterG2.Item("DB001771") = DB001771
        dRowMasterG2.Item("DB001772") = DB001772
        dRowMasterG2.Item("DB001773") = DB001773
        dRowMasterG2.Item("DB001774") = DB001774
        dRowMasterG2.Item("DB001775") = DB001775
        dRowMasterG2.Item("DB001776") = DB001776
        dRowMasterG2.Item("DB001781") = DB001781
        dRowMasterG2.Item("DB001782") = DB001782
        dRowMasterG2.Item("DB001783") = DB001783
        dRowMasterG2.Item("DB001784") = DB001784
        dRowMasterG2.Item("DB001785") = DB001785
        dRowMasterG2.Item("DB001786") = DB001786
        dRowMasterG2.Item("DB001787") = DB001787
        dRowMasterG2.Item("DB001788") = DB001788
        dRowMasterG2.Item("DB001789") = DB001789
        dRowMasterG2.Item("DB001790") = DB001790

        ' A second family, DC001001 through DC001011, follows the same rule: each column gets the
        ' same-named member.
        dRowMasterG2.Item("DC001001") = DC001001
        dRowMasterG2.Item("DC001002") = DC001002
        dRowMasterG2.Item("DC001003") = DC001003
        dRowMasterG2.Item("DC001004") = DC001004
        dRowMasterG2.Item("DC001005") = DC001005
        dRowMasterG2.Item("DC001006") = DC001006
        dRowMasterG2.Item("DC001007") = DC001007
        dRowMasterG2.Item("DC001008") = DC001008
        dRowMasterG2.Item("DC001009") = DC001009
        dRowMasterG2.Item("DC001010") = DC001010
        dRowMasterG2.Item("DC001011") = DC001011


        ' Commits the proposed values as the row's current values. A constraint that was held back
        ' since BeginEdit is checked here, and if it fails the error goes to the handler like any
        ' other.
        dRowMasterG2.EndEdit()


        ' Leaves the method before the handler label, so the normal path never falls into the
        ' error code.
        Exit Sub

' Reached only through On Error. The current error number and description are still available in
' Err while these lines run.
errCreaRecord:
        ' Re-enables the form so the user can respond to the error prompt even if the form was
        ' disabled when the error happened.
        Me.Enabled = True

        ' The wait form is closed only if it is showing, so the user is not left behind an open
        ' splash while the error is handled.
        If SplashScreenManagerAttesa.IsSplashFormVisible = True Then
            SplashScreenManagerAttesa.CloseWaitForm()
        End If

        ' The handler is given the error number, the error text, a context string made of the form
        ' caption plus " - CreaRecordG2", and False. Any answer other than "N" resumes at the
        ' statement after the one that failed. For example, a bad lblID text skips the ID line,
        ' the method carries on from PROGRESSIVO, and EndEdit still commits the row.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "CreaRecordG2", False) <> "N" Then
            ' Resume Next clears the current error and continues inside the body, so a later
            ' failure comes back to this handler again.
            Resume Next
        Else
            End
        End If

    End Sub

#End Region

End Class
