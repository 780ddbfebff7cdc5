Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

''' <summary>
''' Printable leave-request form, built from request data and an optional title.
''' </summary>
Public Class rptDonXinNghi
    Public Sub New(dt As DataTable, Optional Tieu_de_bao_cao As String = "")
    End Sub

End Class
