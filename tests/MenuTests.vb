''' <summary>
''' Each test runs in its own copy of the stand-in install in stubs/, as the working directory, and
''' reads back the lines that the stand-in programs write to KVAUDIT_LOG.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own random directory under the temp folder. The log sits beside
    ''' it rather than inside it, so the copy of stubs never contains it and the rm in Dispose names
    ''' both.
    ''' </summary>
    Private ReadOnly Install As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Log As String = Install & ".log"
    ''' <summary>
    ''' On a non-Windows file system, "C:" is an ordinary directory name, so this resolves to
    ''' Install/C:/KVAUDIT/!PRG. The expected lines are built as Prg, a slash, then the command
    ''' line.
    ''' </summary>
    Private ReadOnly Prg As String = Path.Combine(Install, "C:", "KVAUDIT", "!PRG")
    ''' <summary>
    ''' This is read when the field is initialised, before the constructor changes the working
    ''' directory, so Dispose can put it back.
    ''' </summary>
    Private ReadOnly OldDirectory As String = Environment.CurrentDirectory

    Public Sub New()
        ' Goes up four directories from the test binaries' folder to reach stubs.
        Dim Stubs As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "stubs"))
        ' Install does not exist yet, so cp -a creates it as a copy of stubs rather than nesting
        ' stubs inside it. WaitForExit keeps the constructor from returning before the copy is
        ' complete.
        Process.Start("cp", "-a """ & Stubs & """ """ & Install & """").WaitForExit()
        ' Processes started from here inherit this variable, so every program a click starts
        ' writes to the same Log.
        Environment.SetEnvironmentVariable("KVAUDIT_LOG", Log)
        Environment.CurrentDirectory = Install
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray takes a snapshot first, because closing a form removes it from OpenForms while
        ' the loop is running.
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Open.Close()
        Next
        ' The old directory is restored before Install is deleted.
        Environment.CurrentDirectory = OldDirectory
        Process.Start("rm", "-rf """ & Install & """ """ & Log & """").WaitForExit()
    End Sub

    ''' <summary>Waits until the log holds at least Count lines, for at most ten seconds.</summary>
    Private Function LogLines(ByVal Count As Integer) As String()
        Dim Lines As String() = {}
        ' There are 100 tries with 100 ms between them, about ten seconds. On timeout it returns
        ' whatever was read last, which may hold fewer than Count lines, so the caller's assertion
        ' fails on the content. File.ReadAllLines throws if Log was never written, which is why
        ' callers write it first.
        For i As Integer = 1 To 100
            Lines = File.ReadAllLines(Log)
            If Lines.Length >= Count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return Lines
    End Function

    ''' <summary>The text of the message box that a click opened.</summary>
    Private Shown As String

    ''' <summary>
    ''' Shows the menu, waits for the taskkill of its Load handler and empties the log. A timer closes
    ''' any message box that a click opens, so that a test never waits for one.
    ''' </summary>
    Private Function ShowMenu() As aDOKdokuk
        Dim Menu As New aDOKdokuk()
        File.WriteAllText(Log, "")
        Menu.Show()
        ' The line's prefix is the directory taskkill.exe was found in, hence EndsWith. If nothing
        ' arrives, indexing the empty array throws.
        Assert.EndsWith("taskkill.exe /F /IM msaccess.exe", LogLines(1)(0))
        ' Emptied again so that a test's LogLines(n) counts only lines caused by its click.
        File.WriteAllText(Log, "")
        Dim Closer As New Timer() With {.Interval = 200}
        AddHandler Closer.Tick, Sub()
                                    ' The newest open form is the box, if one is open. If it is
                                    ' the menu itself, nothing needs closing.
                                    Dim Box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                    If TypeOf Box Is aDOKdokuk Then Return
                                    ' Reads the text from a non-public instance field named
                                    ' msgbox_text on the box's own type.
                                    Shown = CStr(Box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Box))
                                    Box.Close()
                                End Sub
        ' Disposing the timer with the menu stops it ticking after the menu is gone.
        AddHandler Menu.Disposed, Sub() Closer.Dispose()
        Closer.Start()
        Return Menu
    End Function

    ''' <summary>Clicks the button of that name, and takes the quit message that Application.Exit posts.</summary>
    Private Sub Click(ByVal Menu As aDOKdokuk, ByVal Name As String)
        ' Controls(Name) looks the button up by its control name.
        DirectCast(Menu.Controls(Name), Button).PerformClick()
        ' Without this, the IsDisposed assertions would still see the menu open.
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
                ' FirstOrDefault makes an empty log fail the comparison instead of throwing.
                Assert.Equal(Path.Combine(Install, "taskkill.exe") & " /F /IM msaccess.exe", LogLines(1).FirstOrDefault())
                Assert.False(Program.HasExited)
            Finally
                ' Killing the program in Finally ensures it never outlives a failed assertion.
                Program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EveryModuleButtonStartsItsModuleAndExits()
        ' Each row is a button name and the command line, relative to Prg, that its click must
        ' start.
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
        ' A new menu is needed each time, because a module button disposes it.
        For i As Integer = 0 To Modules.GetUpperBound(0)
            Dim Menu As aDOKdokuk = ShowMenu()
            Click(Menu, Modules(i, 0))
            Assert.Equal({Prg & "/" & Modules(i, 1)}, LogLines(1))
            Assert.True(Menu.IsDisposed, Modules(i, 0))
        Next
    End Sub

    <Fact>
    Public Sub ModuleIsStartedAsExeThenMdbAccdeMdeElseReportedMissing()
        Dim Audit As String = Path.Combine(Prg, "obvoLix_AUDIT")
        ' Copying taskkill.exe as obvoLix_AUDIT.exe gives the exe a real program that logs when
        ' started. Empty ACCDE and MDE files join the MDB.
        File.Copy(Path.Combine(Install, "taskkill.exe"), Audit & ".exe")
        File.WriteAllText(Audit & ".ACCDE", "")
        File.WriteAllText(Audit & ".MDE", "")
        For Each Started As String In {"obvoLix_AUDIT.exe", "obvoLix.BAT obvoLix_AUDIT.MDB", "obvoLix.BAT obvoLix_AUDIT.ACCDE", "obvoLix.BAT obvoLix_AUDIT.MDE"}
            Dim Menu As aDOKdokuk = ShowMenu()
            Click(Menu, "A_DOK_AUDIT")
            Assert.Equal({Prg & "/" & Started}, LogLines(1))
            Assert.True(Menu.IsDisposed)
            ' Deletes the file just started, for example obvoLix_AUDIT.MDB from "obvoLix.BAT
            ' obvoLix_AUDIT.MDB", so the next click falls through to the next kind in the order
            ' exe, MDB, ACCDE, MDE.
            File.Delete(Path.Combine(Prg, Started.Split(" "c).Last()))
        Next

        Dim Missing As aDOKdokuk = ShowMenu()
        Click(Missing, "A_DOK_AUDIT")
        ' Shown is filled in by the timer set up in ShowMenu.
        Assert.Equal("Nincs telepítve az alkalmazás!", Shown)
        Assert.Empty(LogLines(1))
        Assert.False(Missing.IsDisposed)
    End Sub

    <Fact>
    Public Sub BefejezesStartsAdokdelAndTaskkillAndExits()
        Dim Menu As aDOKdokuk = ShowMenu()
        Click(Menu, "Befejezés")
        Dim Lines As String() = LogLines(2)
        ' The two programs may write in either order, so the lines are sorted before comparing.
        Array.Sort(Lines)
        Assert.Equal({Prg & "/ADOKDEL.BAT", Install & "/taskkill.exe /F /IM msaccess.exe"}, Lines)
        Assert.True(Menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub AuditXmlCheckHandsCheckauditXmlToTheBatchFileAndExits()
        Dim Menu As aDOKdokuk = ShowMenu()
        Click(Menu, "Button1")
        Assert.Equal({Prg & "/obvoLix.BAT checkauditXML.exe"}, LogLines(1))
        Assert.True(Menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub DocumentsButtonEndsAccessAndHasTheInterpreterStartTheDatabase()
        Dim Menu As aDOKdokuk = ShowMenu()
        ' PerformClick raises Click only when the button can be selected, which needs it visible.
        Menu.Controls("obvoLix_Dokuk").Visible = True
        Click(Menu, "obvoLix_Dokuk")
        Dim Lines As String() = LogLines(2)
        Array.Sort(Lines)
        ' The path reaches cmd.exe with slashes, after the Shell in stubs has replaced the
        ' backslashes.
        Assert.Equal({Install & "/cmd.exe /c start /b c:/KVAUDIT/obvoLixDokuk.mde /runtime", Install & "/taskkill.exe /F /IM msaccess.exe"}, Lines)
        Assert.True(Menu.IsDisposed)
    End Sub

    <Theory>
    <InlineData("Button2", "/c:/KVAUDIT/!PRG/XMLConverter.exe")>
    <InlineData("Help", "/c:/KVAUDIT/!HELP/hh.exe c:/KVAUDIT/!HELP/AUDIT_programok.chm")>
    <InlineData("Ujak", "/http://vendor.example/index.html")>
    Public Sub ExcelExportHelpAndNewsMinimiseTheMenuAndStartTheirProgram(ByVal Name As String, ByVal Started As String)
        Dim Menu As aDOKdokuk = ShowMenu()
        Click(Menu, Name)
        Assert.Equal({Install & Started}, LogLines(1))
        ' These buttons minimise the menu instead of closing it.
        Assert.Equal(FormWindowState.Minimized, Menu.WindowState)
    End Sub

    <Fact>
    Public Sub TrueCryptStartsAndExitsButWithoutItFileNotFoundKeepsTheMenu()
        Dim Menu As aDOKdokuk = ShowMenu()
        Click(Menu, "TrueCryptStart")
        Assert.Equal({Prg & "/TrueCrypt/TrueCrypt.exe"}, LogLines(1))
        Assert.True(Menu.IsDisposed)

        ' With the exe gone, the click throws FileNotFoundException out of PerformClick, and the
        ' menu is not disposed.
        File.Delete(Path.Combine(Prg, "TrueCrypt", "TrueCrypt.exe"))
        Dim Missing As aDOKdokuk = ShowMenu()
        Assert.Throws(Of FileNotFoundException)(Sub() Click(Missing, "TrueCryptStart"))
        Assert.False(Missing.IsDisposed)
    End Sub
End Class
