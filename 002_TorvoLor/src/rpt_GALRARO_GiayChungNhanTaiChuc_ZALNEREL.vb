''' <summary>
''' Fills a report's header labels from constructor arguments and binds three person-detail labels
''' to the report's DataSource. The constructor runs InitializeComponent before writing any label
''' text. binding() reads DataSource when it is called, so DataSource should be set before binding()
''' runs.
''' </summary>
Public Class rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL
    Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String, ByVal Tieu_de_phong_ban As String, ByVal Tieu_de_chuc_danh1 As String, ByVal Tieu_de_chuc_danh2 As String, ByVal Tieu_de_chuc_danh3 As String, ByVal Tieu_de_chuc_danh4 As String, ByVal Tieu_de_nguoi_ky1 As String, ByVal Tieu_de_nguoi_ky2 As String, ByVal Tieu_de_nguoi_ky3 As String, ByVal Tieu_de_nguoi_ky4 As String, ByVal Tieu_de_noi_ky As String, Optional ByVal Tieu_de1 As String = "", Optional ByVal Tieu_de2 As String = "", Optional ByVal Tieu_de3 As String = "", Optional ByVal Tieu_de4 As String = "", Optional ByVal Tieu_de5 As String = "", Optional ByVal Tieu_de6 As String = "", Optional ByVal Tieu_de7 As String = "")
        InitializeComponent()
        Me.Tieu_de_chuc_danh4.Text = Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ky4.Text = Tieu_de_nguoi_ky4
        Noi_ky.Text = Tieu_de_noi_ky
        ngay_thang_nam.Text = GetReportDate()
    End Sub
    Sub binding()
        ten_sv.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format string renders the bound value as day.month.year; 5 March 2001 prints as
        ' "05.03.2001".
        ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd.MM.yyyy}")
        noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
    End Sub
End Class
