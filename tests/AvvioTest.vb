Public Class AvvioTest

    ''' <summary>
    ''' The start command, with a settings folder of its own: frmStart finds the default archive,
    ''' checks its year and reaches the licence check, which refuses, and the program ends.
    ''' </summary>
    <Fact>
    Public Sub AvvioFinoAlControlloLicenza()
        Dim Radice As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Dim Casa As String = NuovaCartella()
        Dim Info As New ProcessStartInfo("bash", "scripts/start.sh") With {.WorkingDirectory = Radice, .UseShellExecute = False}
        Info.EnvironmentVariables("HOME") = Casa
        Info.EnvironmentVariables("DOTNET_CLI_HOME") = Environment.GetEnvironmentVariable("HOME")
        Info.EnvironmentVariables("NUGET_PACKAGES") = Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".nuget", "packages")
        Info.EnvironmentVariables.Remove("DISPLAY")
        Using Avvio As Process = Process.Start(Info)
            Assert.True(Avvio.WaitForExit(180000))
            Assert.Equal(0, Avvio.ExitCode)
        End Using

        Dim Archivio As String = "/usr/share\ZallaFen\CU2026\DatiCU2026.mdb"
        Assert.True(File.Exists(Archivio.Replace("\", "/")))
        Dim Impostazioni As String = File.ReadAllText(Path.Combine(Casa, ".mono", "registry", "CurrentUser", "software", "vb and vba program settings", "cu2026", "costanti", "values.xml"))
        Assert.Contains(">" & Archivio & "<", Impostazioni)
        ' TipoServer is written once the archive is found, just before the licence check.
        Assert.Contains("name=""TipoServer""", Impostazioni)
        Assert.Contains("name=""Rel""", Impostazioni)
    End Sub

End Class
