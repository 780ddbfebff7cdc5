''' <summary>
''' Student report built from a DataTable: the constructor sets the data source, fills the header
''' and signer labels from shared ReportModel2 values, then calls Binding to tie each field to its
''' column.
''' </summary>
Public Class rptQuyetDinhThoiHoc

    Sub New(ByVal dt As DataTable)

        InitializeComponent()
        ' DataSource must be set before Binding runs, because every binding reads it.
        DataSource = dt

        ''label
        Me.Tieu_de_ten_bo.Text = ReportModel2.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel2.Tieu_de_ten_truong
        ' No separator is added between the place text and the date here.
        Me.Tieu_de_ngay.Text = ReportModel2.Tieu_de_noi_ki & ReportModel2.GetReportDate()

        ''Nguoi ky
        Me.Tieu_de_nguoi_ky1.Text = ReportModel2.Tieu_de_nguoi_ki1
        Me.Tieu_de_chuc_danh1.Text = ReportModel2.Tieu_de_chuc_danh1

        Binding()
    End Sub

    Public Sub Binding()
        Ho_ten1.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ho_ten2.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' For example, a date of 5 March 2001 shows as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_to.DataBindings.Add("Text", DataSource, "Ten_to")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")
    End Sub

End Class
