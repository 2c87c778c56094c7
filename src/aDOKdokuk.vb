''' <summary>
''' A launcher form whose buttons either hand a base name to VanFile or run a fixed command line
''' through Shell. VanFile looks under C:\KVAUDIT\!PRG\ for that name with .exe, .MDB, .ACCDE and
''' .MDE in turn, starts the first one found (an .exe directly, the others through obvoLix.BAT) and
''' then exits the launcher. On Load, on Befejezés and in obvoLix_Dokuk, every running msaccess.exe
''' is forcibly ended. Handlers that minimize the form instead of exiting leave the launcher open
''' for another choice.
''' </summary>
Public Class aDOKdokuk

    ''' <summary>
    ''' The order of the checks sets priority: if both X.exe and X.MDB exist, only the executable
    ''' starts. If none of the four files exists, a message box appears and the form stays open. Dir
    ''' accepts wildcards, so a sFile containing * or ? would match whichever file Dir returns
    ''' first.
    ''' </summary>
    Private Sub VanFile(ByVal sFile As String)

        Dim Holvan As String
        Dim tStr As String
        tStr = "C:\KVAUDIT\!PRG\" & sFile & ".exe"
        ' Dir returns only the file name when the file exists, and an empty string when it
        ' doesn't. Any match passes the length test; "obvoLix_XML.exe" is 15 characters.
        Holvan = Dir(tStr)
        ' Shell returns once the process has started and does not wait for it, so the started
        ' program keeps running while Application.Exit closes the launcher. Exit Sub keeps the
        ' later extension checks from also running.
        If Len(Holvan) > 4 Then
            Shell(tStr, AppWinStyle.NormalFocus)
            Application.Exit()
            Exit Sub
        End If

        tStr = "C:\KVAUDIT\!PRG\" & sFile & ".MDB"
        Holvan = Dir(tStr)
        If Len(Holvan) > 4 Then
            ' The batch file gets just the name from Dir, for example "obvoLix_AUDIT.MDB", not the
            ' full path.
            Holvan = "C:\KVAUDIT\!PRG\obvoLix.BAT " & Holvan
            Shell(Holvan, AppWinStyle.NormalFocus)
            Application.Exit()
            Exit Sub
        End If


        ' This takes the same batch-file route as the .MDB case and is reached only when neither
        ' the .exe nor the .MDB exists.
        tStr = "C:\KVAUDIT\!PRG\" & sFile & ".ACCDE"
        Holvan = Dir(tStr)
        If Len(Holvan) > 4 Then
            Holvan = "C:\KVAUDIT\!PRG\obvoLix.BAT " & Holvan
            Shell(Holvan, AppWinStyle.NormalFocus)
            Application.Exit()
            Exit Sub
        End If

        tStr = "C:\KVAUDIT\!PRG\" & sFile & ".MDE"
        Holvan = Dir(tStr)
        If Len(Holvan) > 4 Then
            Holvan = "C:\KVAUDIT\!PRG\obvoLix.BAT " & Holvan
            Shell(Holvan, AppWinStyle.NormalFocus)
            Application.Exit()
            Exit Sub
        End If
        ' This line is reached only when all four Dir lookups returned an empty string.
        MsgBox("Nincs telepítve az alkalmazás!")

    End Sub

    ''' <summary>
    ''' Both commands are started minimized, and the code waits for neither of them, so the launcher
    ''' may exit before ADOKDEL.BAT or taskkill has finished.
    ''' </summary>
    Private Sub Befejezés_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Befejezés.Click
        Dim Holvan As String
        Holvan = "C:\KVAUDIT\!PRG\ADOKDEL.BAT"
        Shell(Holvan, AppWinStyle.MinimizedFocus)
        ' /F forces termination and /IM matches by image name, so every msaccess.exe process
        ' taskkill can reach is ended, including ones this form did not start.
        Holvan = "taskkill.exe /F /IM msaccess.exe"
        Shell(Holvan, AppWinStyle.MinimizedFocus)
        Application.Exit()
    End Sub


    Private Sub A_DOK_AUDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DOK_AUDIT.Click
        ' Each button passes only a base name; VanFile adds the folder and tries the extensions,
        ' so a program can be shipped in any of the four forms.
        Call VanFile("obvoLix_AUDIT")
    End Sub

    Private Sub A_DOK_XML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DOK_XML.Click
        Call VanFile("obvoLix_XML")
    End Sub

    Private Sub A_DOK_AdoDok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DOK_AdoDok.Click
        Call VanFile("obvoLix_AdoDok")
    End Sub

    Private Sub A_DOK_AdoTAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DOK_AdoTAB.Click
        Call VanFile("obvoLix_AdoTAB")
    End Sub

    Private Sub A_DOK_AHAUDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DOK_AHAUDIT.Click
        Call VanFile("obvoLix_AHKontroll")
    End Sub


    Private Sub Belépés_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Belépés.Click
        Call VanFile("obvoLix_START")
    End Sub

    Private Sub Megbízás_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Megbízás.Click
        Call VanFile("obvoLix_Megbizas")
    End Sub

    Private Sub A_DOK_SYSTEMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_DOK_SYSTEMS.Click
        Call VanFile("obvoLix_Rendszer")
    End Sub

    Private Sub TársasságAdatok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TársasságAdatok.Click
        Call VanFile("obvoLix_Tarsasag")
    End Sub

    Private Sub FKV_Kivonat_Import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FKV_Kivonat_Import.Click
        Call VanFile("obvoLix_FkvImport")
    End Sub

    Private Sub Beszámoló_Import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beszámoló_Import.Click
        Call VanFile("obvoLix_Beszamolo")
    End Sub

    Private Sub AUDIT_XML_Import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AUDIT_XML_Import.Click
        Call VanFile("obvoLix_XMLImport")
    End Sub

    Private Sub KartonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KartonImport.Click
        Call VanFile("obvoLix_KartonImport")
    End Sub

    ''' <summary>
    ''' Ending msaccess.exe at startup closes any database left open by an earlier launch before the
    ''' user picks a new one.
    ''' </summary>
    Private Sub obvoLix_Start_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Holvan As String
        Holvan = "taskkill.exe /F /IM msaccess.exe"
        Shell(Holvan, AppWinStyle.MinimizedFocus)
        Exit Sub
    End Sub

    Private Sub MentettVizsgáltTételek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MentettVizsgáltTételek.Click
        Call VanFile("obvoLix_VizsgaltImport")
    End Sub

    ''' <summary>
    ''' Unlike VanFile, this makes no existence check here; the bare executable name goes straight
    ''' to the batch file, which receives it as its argument.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Holvan As String
        Holvan = "C:\KVAUDIT\!PRG\obvoLix.BAT  checkauditXML.exe"
        Shell(Holvan, AppWinStyle.NormalFocus)
        Application.Exit()
    End Sub


    ''' <summary>
    ''' If the executable is missing, Shell raises an exception before Application.Exit runs, and
    ''' the form stays open.
    ''' </summary>
    Private Sub TrueCryptStart_Click(sender As System.Object, e As System.EventArgs) Handles TrueCryptStart.Click
        Dim Holvan As String
        Holvan = "C:\KVAUDIT\!PRG\TrueCrypt\TrueCrypt.exe"
        Shell(Holvan, AppWinStyle.NormalFocus)
        Application.Exit()
    End Sub

    ''' <summary>
    ''' This minimizes instead of exiting, so the launcher remains available after Process.Start
    ''' hands the address to the system's default handler.
    ''' </summary>
    Private Sub Ujak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ujak.Click
        Me.WindowState = FormWindowState.Minimized
        System.Diagnostics.Process.Start("http://vendor.example/index.html")
    End Sub


    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        Dim Holvan As String
        Me.WindowState = FormWindowState.Minimized
        ' The .chm path is passed to hh.exe as its argument. Neither path contains spaces, so no
        ' quoting is needed.
        Holvan = "c:\KVAUDIT\!HELP\hh.exe c:\KVAUDIT\!HELP\AUDIT_programok.chm"
        Shell(Holvan, AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Holvan As String
        Me.WindowState = FormWindowState.Minimized
        Holvan = "c:\KVAUDIT\!PRG\XMLConverter.exe"
        Shell(Holvan, AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' The taskkill is started without waiting, so it can overlap the new launch. start /b opens
    ''' the .mde through its file association and passes /runtime along with it.
    ''' </summary>
    Private Sub obvoLix_Dokuk_Click(sender As System.Object, e As System.EventArgs) Handles obvoLix_Dokuk.Click
        Dim Holvan As String
        Dim Holvan2 As String
        Holvan2 = "c:\KVAUDIT\obvoLixDokuk.mde"
        Holvan = "cmd.exe /c start /b " & Holvan2 & " /runtime"
        Shell("taskkill.exe /F /IM msaccess.exe", AppWinStyle.MinimizedFocus)
        Shell(Holvan, AppWinStyle.NormalFocus)
        Application.Exit()
    End Sub

    Private Sub obvoLix_JoXMLImport_Click(sender As System.Object, e As System.EventArgs) Handles obvoLix_JoXMLImport.Click
        Call VanFile("obvoLix_JoXMLImport")
    End Sub

    Private Sub obvoLix_Archiv_Click(sender As System.Object, e As System.EventArgs) Handles obvoLix_Archiv.Click
        Call VanFile("obvoLix_Archiv")
    End Sub
End Class
