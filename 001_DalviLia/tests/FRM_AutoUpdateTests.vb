Imports System.Text
Imports System.Threading

''' <summary>
''' Runs the updater's window as its users do, against a server on 127.0.0.1, in the folder of
''' the program (this test's folder, where the build puts the updater and its stand-ins).
''' </summary>
Public Class FRM_AutoUpdateTests
    ''' <summary>
    ''' Every test reads and writes its files in this one folder: the local settings, the downloaded
    ''' files, MainProgram.log and MiraTixSetupServer.ini. Two runs sharing the folder would
    ''' overwrite each other's files.
    ''' </summary>
    Private ReadOnly folder As String = AppDomain.CurrentDomain.BaseDirectory
    Private server As FileServer
    Private form As DalviLia.FRM_AutoUpdate
    Private dialogs As List(Of String)
    ''' <summary>
    ''' This is declared WithEvents so that closer_Tick handles its Tick. A Windows Forms timer only
    ''' ticks while a message loop runs, and the modal loop of a message box counts, so boxes the
    ''' window opens during a click still get closed.
    ''' </summary>
    Private WithEvents closer As Windows.Forms.Timer

    <SetUp>
    Public Sub Start()
        server = New FileServer()
        ' The list names one file at the top level, one under a forward slash and one under a
        ' backslash. The server keeps all three bodies under forward-slash paths.
        server.Files("/MiraTixSetupServer.ini") = Encoding.ASCII.GetBytes("[MIRATIX_UPDATE]" & vbCrLf & "VersionID=7" & vbCrLf & "file0=ChangeLog.txt" & vbCrLf & "file1=data/Settings.xml" & vbCrLf & "file2=docs\Guide.txt" & vbCrLf)
        server.Files("/ChangeLog.txt") = Encoding.ASCII.GetBytes("version 7")
        server.Files("/data/Settings.xml") = Encoding.ASCII.GetBytes("<Settings Version=""7"" />")
        server.Files("/docs/Guide.txt") = Encoding.ASCII.GetBytes("guide 7")
        ' Local VersionID=1 is below the server's 7, so the window has an update to offer.
        WriteSettings(server.Url)
        ' The log is removed so that MainProgramStarted only sees a log written during this test.
        File.Delete(Path.Combine(folder, "MainProgram.log"))
        dialogs = New List(Of String)
        closer = New Windows.Forms.Timer()
        closer.Interval = 100
        closer.Start()
    End Sub

    <TearDown>
    Public Sub [Stop]()
        closer.Dispose()
        If form IsNot Nothing Then form.Dispose()
        server.Dispose()
        ' MiraTixSetup.ini is not deleted here, because each SetUp writes it again.
        For Each name As String In {"ChangeLog.txt", "Settings.xml", "Guide.txt", "MiraTixSetupServer.ini"}
            File.Delete(Path.Combine(folder, name))
        Next
    End Sub

    Private Sub WriteSettings(url As String)
        File.WriteAllText(Path.Combine(folder, "MiraTixSetup.ini"), "[MIRATIX_UPDATE]" & vbCrLf & "URL=" & url & vbCrLf & "RunFile=MainProgram.exe" & vbCrLf & "No_Proxy=1" & vbCrLf & "VersionID=1" & vbCrLf)
    End Sub

    ''' <summary>Answers each message box that the window opens, keeping its caption.</summary>
    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        ' OpenForms is copied with ToList before any form is closed, because closing a form
        ' removes it from the collection being walked. Every open form except the updater counts
        ' as a dialog, recorded by its caption.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
            dialogs.Add(box.Text)
            box.Close()
        Next
    End Sub

    ''' <summary>
    ''' The form is kept in a field so that TearDown disposes it and closer_Tick can skip it.
    ''' </summary>
    Private Function Open() As DalviLia.FRM_AutoUpdate
        form = New DalviLia.FRM_AutoUpdate()
        form.Show()
        Return form
    End Function

    Private Function MainProgramStarted() As Boolean
        Dim log As String = Path.Combine(folder, "MainProgram.log")
        ' This polls 100 times, 100 ms apart, giving up after about 10 seconds. The log appearing
        ' is taken as the sign that the program ran.
        For i As Integer = 1 To 100
            If File.Exists(log) Then Return True
            Thread.Sleep(100)
        Next
        Return False
    End Function

    <Test>
    Public Sub OpeningListsTheServersFiles()
        Open()

        Dim list As ListBox = CType(form.Controls("lstFile"), ListBox)
        CollectionAssert.AreEqual({"ChangeLog.txt", "data/Settings.xml", "docs\Guide.txt"}, list.Items.Cast(Of String)())
        Assert.IsTrue(form.Controls("cmdStart").Enabled)
        Assert.IsEmpty(dialogs)
    End Sub

    <Test>
    Public Sub AnUnreachableServerDisablesTheUpdate()
        ' The server is stopped before the window opens, so the window finds nothing listening.
        ' The test expects exactly one captioned box and a disabled start button.
        server.Dispose()
        Open()

        Assert.IsFalse(form.Controls("cmdStart").Enabled)
        CollectionAssert.AreEqual({"Thông báo"}, dialogs)
    End Sub

    <Test>
    Public Sub UpdateDownloadsEachFileWritesTheVersionAndStartsTheProgram()
        Open()
        ' PerformClick runs the handler before returning, and the timer answers any box shown
        ' meanwhile. So the download is finished by the time the asserts run.
        CType(form.Controls("cmdStart"), Button).PerformClick()

        Assert.AreEqual("version 7", File.ReadAllText(Path.Combine(folder, "ChangeLog.txt")))
        ' The file listed as data/Settings.xml lands directly in the folder, not in a data
        ' subfolder.
        Assert.AreEqual("<Settings Version=""7"" />", File.ReadAllText(Path.Combine(folder, "Settings.xml")))
        ' A name listed with Windows' separator also lands beside the program.
        Assert.AreEqual("guide 7", File.ReadAllText(Path.Combine(folder, "Guide.txt")))
        StringAssert.Contains("VersionID=7", File.ReadAllText(Path.Combine(folder, "MiraTixSetup.ini")))
        CollectionAssert.AreEqual({"CAP NHAT PHIEN BAN MOI"}, dialogs)
        Assert.IsTrue(MainProgramStarted())
        Assert.IsFalse(form.Visible)
    End Sub

    <Test>
    Public Sub ExitStartsTheProgramAndRemovesTheDownloadedList()
        Open()
        Dim list As String = Path.Combine(folder, "MiraTixSetupServer.ini")
        ' The test writes the downloaded list itself, so it can check that Exit deletes it.
        File.WriteAllText(list, "[MIRATIX_UPDATE]")
        CType(form.Controls("cmdExit"), Button).PerformClick()

        Assert.IsFalse(File.Exists(list))
        Assert.IsTrue(MainProgramStarted())
        ' Exiting downloads nothing and leaves the local version at 1.
        StringAssert.Contains("VersionID=1", File.ReadAllText(Path.Combine(folder, "MiraTixSetup.ini")))
    End Sub
End Class
