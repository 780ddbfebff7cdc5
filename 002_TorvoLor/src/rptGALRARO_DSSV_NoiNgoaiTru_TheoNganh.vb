' Builds a DevExpress report over a DataView passed to the constructor, which sets the two title
' labels and then binds each cell's Text to a column of that view. The bindings read DataSource,
' so binding runs only after it is assigned.
Imports DevExpress.XtraReports.UI
Public Class rptGALRARO_DSSV_NoiNgoaiTru_TheoNganh
    Public Sub New(dv As DataView, tieuDe1 As String, tieuDe2 As String)
        InitializeComponent()
        Me.DataSource = dv
        Me.tieuDe1.Text = tieuDe1
        Me.Tieu_de2.Text = tieuDe2
        binding()
    End Sub
    Sub binding()
        ' The third argument is the DataView column name, which need not match the control name;
        ' for example, Ten_phuong reads Xa_phuong_tt.
        Me.Ma_nganh.DataBindings.Add("Text", DataSource, "Ma_nganh")
        Me.Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Me.Ho.DataBindings.Add("Text", DataSource, "Ho_dem")
        Me.Ten.DataBindings.Add("Text", DataSource, "Ten")
        Me.SoCMND.DataBindings.Add("Text", DataSource, "CMND")
        ' The date columns use a day/month/four-digit-year format string.
        Me.Ngay_cap.DataBindings.Add("Text", DataSource, "Ngay_cap", "{0:dd/MM/yyyy}")
        Me.Noi_cap.DataBindings.Add("Text", DataSource, "Noi_cap")
        Me.Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Me.So_nha.DataBindings.Add("Text", DataSource, "So_nha")
        Me.Duong_khu_pho.DataBindings.Add("Text", DataSource, "Duong_khu_pho")
        Me.Ten_phuong.DataBindings.Add("Text", DataSource, "Xa_phuong_tt")
        Me.Ten_chu_tro.DataBindings.Add("Text", DataSource, "Ten_chu_ho")
        Me.Ngay_o_tro.DataBindings.Add("Text", DataSource, "Tu_ngay", "{0:dd/MM/yyyy}")
        Me.Dien_thoai.DataBindings.Add("Text", DataSource, "Dien_thoai")
        Me.Dienthoai_giadinh.DataBindings.Add("Text", DataSource, "Dien_thoai_chu_ho")

    End Sub
End Class
