Imports System.IO
Imports System.Net


Partial Public Class FRM_AutoUpdate
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private fname As System.Collections.ArrayList
    Private url As String
    Private RunFile As String
    Private VersionID_new As String
    Private No_Proxy As String
    Private Proxy_Name As String
    Private Proxy_Port As String
    Private Proxy_UserID As String
    Private Proxy_Pass As String
    Private Updated As Boolean = False
    ''' <summary>
    ''' Starts the configured RunFile from the application's base directory, but only when the local
    ''' ini gives a value, and then closes without downloading anything or changing the stored
    ''' VersionID.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        'mo chuong trinh chinh
        If RunFile <> "" Then
            Shell(System.AppDomain.CurrentDomain.BaseDirectory.ToString & RunFile)
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the local setup ini, downloads the server ini into the base directory, builds the file
    ''' list from it and then deletes that copy. Any exception disables cmdStart and shows the
    ''' warning, so cmdStart stays enabled only when this whole sequence finishes.
    ''' </summary>
    Private Sub FRM_AutoUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim setupIni As New IniFile(System.AppDomain.CurrentDomain.BaseDirectory & "MiraTixSetup.ini")
            url = setupIni.ReadValue("MIRATIX_UPDATE", "URL")
            RunFile = setupIni.ReadValue("MIRATIX_UPDATE", "RunFile")
            No_Proxy = setupIni.ReadValue("MIRATIX_UPDATE", "No_Proxy")
            Proxy_Name = setupIni.ReadValue("MIRATIX_UPDATE", "Proxy_Name")
            Proxy_Port = setupIni.ReadValue("MIRATIX_UPDATE", "Proxy_Port")
            Proxy_UserID = setupIni.ReadValue("MIRATIX_UPDATE", "Proxy_UserID")
            Proxy_Pass = setupIni.ReadValue("MIRATIX_UPDATE", "Proxy_Pass")

            ' If a URL is set but no request object comes back, cmdStart is disabled and a warning
            ' is shown. Execution still goes on to the download below.
            If url <> "" And WebRequest.Create(url & "/MiraTixSetupServer.ini") Is Nothing Then
                cmdStart.Enabled = False
                MessageBox.Show("Không tìm thấy đường dẫn cập nhật tự động " & vbCrLf & "Bạn hãy liên hệ quản trị hệ thống.", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            Dim serverIniPath As String = System.AppDomain.CurrentDomain.BaseDirectory() + "MiraTixSetupServer.ini"
            Dim MyDown As HttpDownload.HttpDownload
            ' The server ini is saved under its own name in the base directory. The proxy values
            ' are passed through exactly as read.
            MyDown = New HttpDownload.HttpDownload(url & "/MiraTixSetupServer.ini", serverIniPath, No_Proxy, Proxy_Name, Proxy_Port, Proxy_UserID, Proxy_Pass)
            ' The loop calls Download at least once and repeats until Download_complete is true,
            ' so the form's Load does not finish until then.
            Do
                MyDown.Download()
            Loop Until MyDown.Download_complete
            Dim serverIni As New IniFile(serverIniPath)
            Dim fileEntry As String
            ' Keys file0 to file19 are read in order, and empty values are skipped. If only file0
            ' and file2 are set, the list holds two entries. At most twenty files are read, and
            ' keys after file19 are ignored.
            fname = New ArrayList
            VersionID_new = serverIni.ReadValue("MIRATIX_UPDATE", "VersionID")
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file0")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file1")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file2")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file3")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file4")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file5")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file6")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file7")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file8")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file9")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file10")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file11")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file12")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file13")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file14")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file15")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file16")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file17")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file18")
            If fileEntry <> "" Then fname.Add(fileEntry)
            fileEntry = serverIni.ReadValue("MIRATIX_UPDATE", "file19")
            If fileEntry <> "" Then fname.Add(fileEntry)
            ' Binding lets the user see which files cmdStart will fetch.
            lstFile.DataSource = fname
            ' The values needed later are already in fields, so the downloaded server ini can be
            ' removed.
            File.Delete(serverIniPath)

        Catch ex As Exception
            cmdStart.Enabled = False
            MessageBox.Show("Không tìm thấy đường dẫn cập nhật tự động " & vbCrLf & "Bạn hãy liên hệ quản trị hệ thống.", "Thông báo", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Called by each download's update_download_size event. The value must lie between the bar's
    ''' Minimum and Maximum, or the ProgressBar throws. cmdStart sets Maximum to the file size.
    ''' </summary>
    Private Sub update_progress(ByVal val As Integer)
        prgDownload.Value = val
    End Sub

    ''' <summary>
    ''' Downloads every listed file in list order. Only after all of them finish does it store the
    ''' new VersionID, launch RunFile and close. An exception stops the remaining files, leaves
    ''' VersionID unchanged and shows the message.
    ''' </summary>
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        Try
            Dim setupIni As IniFile
            Dim i As Integer
            For i = 0 To fname.Count - 1
                ' fname entries are relative to url, joined with "/", so "bin/app.dll" becomes url
                ' & "/bin/app.dll".
                Dim fileUrl As String = url + "/" + fname(i)
                Dim filename As String = fname(i)
                ' Only the last segment is kept, splitting on either slash. So "bin\app.dll" is
                ' saved as "app.dll" in the base directory, and two entries with the same final
                ' name overwrite each other.
                Dim tmp() As String = filename.Split("/"c, "\"c)
                filename = System.AppDomain.CurrentDomain.BaseDirectory & tmp(tmp.Length - 1)
                'xoa file cu con ton tai
                If File.Exists(filename) Then Kill(filename)
                Dim MyDown As HttpDownload.HttpDownload
                MyDown = New HttpDownload.HttpDownload(fileUrl, filename, No_Proxy, Proxy_Name, Proxy_Port, Proxy_UserID, Proxy_Pass)
                filenameLabel.Text = "Tên file : " & fileUrl
                filesizeLabel.Text = "Dung lượng : " & Format(MyDown.File_Size, "###,###").ToString
                ' Progress events report byte counts, so the bar's Maximum must be the file size
                ' for them to fit.
                prgDownload.Maximum = MyDown.File_Size
                AddHandler MyDown.update_download_size, AddressOf update_progress
                ' The loop calls Download at least once and repeats until the download reports
                ' completion.
                Do
                    MyDown.Download()
                Loop While Not MyDown.Download_complete
            Next
            MsgBox("Bạn đã cập nhật thành công phiên bản mới nhất !", MsgBoxStyle.Information, "CAP NHAT PHIEN BAN MOI")

            ' The new VersionID is written only after every file has downloaded. A failure earlier
            ' leaves the old value in place.
            setupIni = New IniFile(System.AppDomain.CurrentDomain.BaseDirectory & "MiraTixSetup.ini")
            setupIni.WriteValue("MIRATIX_UPDATE", "VersionID", VersionID_new)
            ' This flag tells the Closed handler that the update finished.
            Updated = True
            'mo chuong trinh chinh
            Shell(System.AppDomain.CurrentDomain.BaseDirectory.ToString & RunFile)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When no update was completed, this removes any server ini copy that Load left behind.
    ''' File.Delete does not throw when the file is already gone.
    ''' </summary>
    Private Sub FRM_AutoUpdate_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If Updated = False Then
            File.Delete(System.AppDomain.CurrentDomain.BaseDirectory & "MiraTixSetupServer.ini")
        End If

    End Sub
    Private Sub FRM_AutoUpdate_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' A 90-degree angle makes the gradient run top to bottom, from a darker to a lighter blue.
        ' Both colors use alpha 100, so they are semi-transparent. The brush is created and
        ' disposed on every paint.
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim gradientBrush As System.Drawing.Brush
        gradientBrush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.FromArgb(100, 0, 102, 204), Color.FromArgb(100, 153, 204, 255), 90.0F)
        e.Graphics.FillRectangle(gradientBrush, 0, 0, Me.Width, Me.Height)
        gradientBrush.Dispose()
    End Sub
End Class
