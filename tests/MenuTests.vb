Imports System.Diagnostics
Imports System.IO
Imports System.Reflection

''' <summary>
''' Each test runs in its own copy of the stand-in install in stubs/, as the working directory, and
''' reads back the lines that the stand-in programs write to KVAUDIT_LOG.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Private ReadOnly Install As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Log As String = Install & ".log"
    Private ReadOnly Prg As String = Path.Combine(Install, "C:", "KVAUDIT", "!PRG")
    Private ReadOnly OldDirectory As String = Environment.CurrentDirectory

    Public Sub New()
        Dim Stubs As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Process.Start("cp", "-a """ & Stubs & """ """ & Install & """").WaitForExit()
        Environment.SetEnvironmentVariable("KVAUDIT_LOG", Log)
        Environment.CurrentDirectory = Install
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = OldDirectory
        Process.Start("rm", "-rf """ & Install & """ """ & Log & """").WaitForExit()
    End Sub

    ''' <summary>Waits until the log holds at least Count lines, for at most ten seconds.</summary>
    Private Function LogLines(ByVal Count As Integer) As String()
        Dim Lines As String() = {}
        For i As Integer = 1 To 100
            Lines = File.ReadAllLines(Log)
            If Lines.Length >= Count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return Lines
    End Function

    ''' <summary>Shows the menu, waits for the taskkill of its Load handler and empties the log.</summary>
    Private Function ShowMenu() As aDOKdokuk
        Dim Menu As New aDOKdokuk()
        File.WriteAllText(Log, "")
        Menu.Show()
        Assert.EndsWith("taskkill.exe /F /IM msaccess.exe", LogLines(1)(0))
        File.WriteAllText(Log, "")
        Return Menu
    End Function

    ''' <summary>Clicks the button of that name, and takes the quit message that Application.Exit posts.</summary>
    Private Sub Click(ByVal Menu As aDOKdokuk, ByVal Name As String)
        DirectCast(Menu.Controls(Name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub StartOpensTheMenuWhoseLoadEndsAccess()
        Dim Info As New ProcessStartInfo("mono", """" & GetType(aDOKdokuk).Assembly.Location & """")
        Info.UseShellExecute = False
        Info.WorkingDirectory = Install
        Info.EnvironmentVariables("PATH") = Install & ":" & Environment.GetEnvironmentVariable("PATH")
        File.WriteAllText(Log, "")
        Using Program As Process = Process.Start(Info)
            Try
                Assert.Equal(Path.Combine(Install, "taskkill.exe") & " /F /IM msaccess.exe", LogLines(1).FirstOrDefault())
                Assert.False(Program.HasExited)
            Finally
                Program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EveryModuleButtonStartsItsModuleAndExits()
        Dim Modules As String(,) = {
            {"A_DOK_AUDIT", "obvoLix.BAT obvoLix_AUDIT.MDB"},
            {"A_DOK_XML", "obvoLix_XML.exe"},
            {"A_DOK_AHAUDIT", "obvoLix.BAT obvoLix_AHKontroll.ACCDE"},
            {"A_DOK_SYSTEMS", "obvoLix.BAT obvoLix_Rendszer.MDE"},
            {"obvoLix_Archiv", "obvoLix.BAT obvoLix_Archiv.MDB"},
            {"TársasságAdatok", "obvoLix.BAT obvoLix_Tarsasag.MDB"},
            {"Megbízás", "obvoLix.BAT obvoLix_Megbizas.ACCDE"},
            {"Beszámoló_Import", "obvoLix.BAT obvoLix_Beszamolo.MDE"},
            {"FKV_Kivonat_Import", "obvoLix_FkvImport.exe"},
            {"obvoLix_JoXMLImport", "obvoLix.BAT obvoLix_JoXMLImport.MDB"},
            {"AUDIT_XML_Import", "obvoLix.BAT obvoLix_XMLImport.ACCDE"}}
        For i As Integer = 0 To Modules.GetUpperBound(0)
            Dim Menu As aDOKdokuk = ShowMenu()
            Click(Menu, Modules(i, 0))
            Assert.Equal({Prg & "/" & Modules(i, 1)}, LogLines(1))
            Assert.True(Menu.IsDisposed, Modules(i, 0))
        Next
    End Sub
End Class
