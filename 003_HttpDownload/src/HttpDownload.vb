' Downloads one HTTP resource to a file: the constructor sends the request and keeps the response,
' then Download copies its body to disk in chunks and raises update_download_size with the running
' byte total. Download consumes the single response stream, so it can run only once per instance.
Option Explicit On
Option Strict On

Imports System.Net.WebRequest
Imports System.Net.WebResponse
Imports System.Net
Imports System.IO.FileStream
Imports System.IO

Public Class HttpDownload
    Private req As WebRequest
    Private res As HttpWebResponse
    Private _Proxy As WebProxy
    Private Max_leng As Integer = 1024 * 1024  ' 1MB
    Private _file_out As String
    Private _downloaded As Integer
    Private _size As Integer
    Private _download_complete As Boolean

    '定義 Event 用handler
    Public Event update_download_size(ByVal sz As Integer)

    Public Sub New(ByVal url As String, ByVal file_out As String _
                    , ByVal No_Proxy As String _
                    , ByVal Proxy_Name As String, ByVal Proxy_Port As String _
                    , ByVal Proxy_Userid As String, ByVal Proxy_Pass As String)
        Try
            req = WebRequest.Create(url)

            ' A proxy is used only when No_Proxy is exactly "0"; any other value keeps the
            ' default.
            If (IsNumeric(No_Proxy) = True) AndAlso (No_Proxy = "0") Then
                _Proxy = New System.Net.WebProxy(Proxy_Name & ":" & Proxy_Port, True)
                _Proxy.Credentials = New System.Net.NetworkCredential(Proxy_Userid, Proxy_Pass)
                req.Proxy = _Proxy
            End If

            ' The request is sent here, so construction blocks and throws on network errors.
            res = CType(req.GetResponse(), HttpWebResponse)
            _download_complete = False
            _file_out = file_out
            ' ContentLength is -1 when the server sends no length, and CInt throws above
            ' Integer.MaxValue.
            _size = CInt(res.ContentLength)
            _downloaded = 0
        Catch e As Exception
            Throw e
        End Try
    End Sub

    Public Sub Download()
        ' Declared outside the Try, so the Catch can close what a failed read or write left open.
        Dim rdst As Stream = Nothing
        Dim fs As FileStream = Nothing
        Try
            Dim buf As Byte()
            Dim sz As Integer
            ' ReDim gives Max_leng + 1 elements, one more than each Read fills.
            ReDim buf(Max_leng)
            rdst = res.GetResponseStream
            fs = New FileStream(_file_out, FileMode.Create)
            Do
                ' At end of stream Read returns 0, so the last pass writes nothing and raises the
                ' event again with an unchanged total.
                sz = rdst.Read(buf, 0, Max_leng)
                fs.Write(buf, 0, sz)
                _downloaded += sz
                RaiseEvent update_download_size(_downloaded)
                ' DoEvents lets a WinForms caller repaint between chunks.
                System.Windows.Forms.Application.DoEvents()
            Loop While (sz <> 0)
            rdst.Close()
            fs.Close()
            _download_complete = True
        Catch e As Exception
            If fs IsNot Nothing Then fs.Close()
            If rdst IsNot Nothing Then rdst.Close()
            Throw e
        End Try
    End Sub

    Public ReadOnly Property File_Size() As Integer
        Get
            Return _size
        End Get
    End Property

    Public ReadOnly Property Download_complete() As Boolean
        Get
            Return _download_complete
        End Get
    End Property
End Class
