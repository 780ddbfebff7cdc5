' Fills a leave-request report from a DataTable: the constructor copies the header texts from
' ReportModel2, optionally replaces the title, sets the data source and then binds each field to a
' column.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Public Class rptDonXinNghi
    Public Sub New(dt As DataTable, Optional Tieu_de_bao_cao As String = "")
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = ReportModel2.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel2.Tieu_de_ten_truong
        ' Without a title the form keeps its designer title.
        If Tieu_de_bao_cao <> "" Then Me.Tieu_de_bao_cao.Text = Tieu_de_bao_cao
        ' Binding() reads DataSource, so it must be assigned before Binding() runs.
        DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ly_do.DataBindings.Add("Text", DataSource, "Ly_do")
        ' Both date fields print as two-digit day, two-digit month and four-digit year, separated
        ' by slashes.
        Tu_ngay.DataBindings.Add("Text", DataSource, "Tu_ngay", "{0:dd/MM/yyyy}")
        Den_ngay.DataBindings.Add("Text", DataSource, "Den_ngay", "{0:dd/MM/yyyy}")
    End Sub

End Class
