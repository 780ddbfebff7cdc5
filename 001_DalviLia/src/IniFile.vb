Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Reads and writes keys in one ini file through the Windows profile-string functions. The path
''' given to the constructor is used by every call.
''' </summary>
Public Class IniFile

    Public path As String

    <DllImport("kernel32")> _
    Private Shared Function WritePrivateProfileString(ByVal section As String, _
    ByVal key As String, _
    ByVal val As String, _
    ByVal filePath As String) _
    As Long
    End Function

    <DllImport("kernel32")> _
    Private Shared Function GetPrivateProfileString(ByVal section As String, _
    ByVal key As String, _
    ByVal def As String, _
    ByVal retVal As StringBuilder, _
    ByVal size As Integer, _
    ByVal filePath As String) _
    As Integer
    End Function

    Public Sub New(ByVal Path As String)
        Me.path = Path
    End Sub

    Public Sub WriteValue(ByVal section As String, _
        ByVal key As String, _
        ByVal value As String)
        ' Creates the key or section if it is missing. The API's return value is not checked here.
        WritePrivateProfileString(section, key, value, Me.path)
    End Sub


    Public Function ReadValue(ByVal section As String, _
        ByVal key As String) As String
        ' Values longer than the 255-character buffer come back truncated. A missing section or
        ' key returns the empty default.
        Dim temp As StringBuilder = New StringBuilder(255)
        GetPrivateProfileString(section, key, "", temp, _
            255, Me.path)
        Return temp.ToString
    End Function

End Class
