' Stand-in for the licence client's module: without a licence the program is a demo version.

Public Module modRegistrazione

    Public Function VersioneDemo() As Boolean
        Return True
    End Function

End Module
