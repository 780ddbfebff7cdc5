''' <summary>
''' Builds a student letter report from two sources. The constructor fills header labels from shared
''' ReportModel2 values and today's date, and fills the student labels from the first row of
''' dvSinhVien. It picks three subject names from that row's exam block code. It then sets dtGT as
''' the report's data source and calls Binding, which ties labels X0 to X7 to same-named columns of
''' that source.
''' </summary>
Public Class rpt_GiayGoiNhapHoc
    Sub New(Optional ByVal dvSinhVien As DataView = Nothing, Optional ByVal dtGT As DataTable = Nothing, Optional ByVal Tieu_de As String = "")

        ' This call is required by the designer.
        InitializeComponent()
        Me.Tieu_de_nguoi_ky4.Text = ReportModel2.Tieu_de_nguoi_ki3
        Me.Tieu_de_ten_bo.Text = ReportModel2.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel2.Tieu_de_ten_truong

        ' The day and month are written without zero padding, so 5 March gives "ngày 5 tháng 3".
        Me.Tieu_de_noi_ky.Text = ReportModel2.Tieu_de_noi_ki & ", ngày " + System.DateTime.Now.Day.ToString + " tháng " + System.DateTime.Now.Month.ToString + " năm " & System.DateTime.Now.Year
        Me.Tieu_de.Text = Tieu_de

        ' Only the first row is read. If the view is Nothing or empty, the student labels keep
        ' their designer text, while the header labels, data source and bindings are still set.
        If dvSinhVien IsNot Nothing AndAlso dvSinhVien.Count > 0 Then

            Me.Tieu_de_nguoi_ky2.Text = dvSinhVien(0)("Ho_ten").ToString
            Me.BanTS.Text = "Ban tuyển sinh: " & dvSinhVien(0)("BanTS").ToString
            Me.DVDK.Text = "Đơn vị ĐKDT: " & dvSinhVien(0)("DonViDKDT").ToString
            Me.PhieuDK.Text = "Phiếu ĐKDT: " & dvSinhVien(0)("PhieuDKDL").ToString
            Me.Ho_ten.Text = dvSinhVien(0)("Ho_ten").ToString
            Me.Ten_khoa.Text = dvSinhVien(0)("Ten_khoa").ToString
            If IsDBNull(dvSinhVien(0)("Ngay_sinh")) Then
                Me.Ngay_sinh.Text = ""
            Else
                ' The value is turned into a string and re-parsed by CDate under the current
                ' culture before being formatted as dd/MM/yyyy.
                Me.Ngay_sinh.Text = CDate(dvSinhVien(0)("Ngay_sinh").ToString).ToString("dd/MM/yyyy")
            End If

            Me.ten_lop.Text = dvSinhVien(0)("Ten_lop").ToString
            Me.Nganh_tuyen_sinh.Text = "Hệ:" & dvSinhVien(0)("Ten_he").ToString & "- Chuyên ngành " & dvSinhVien(0)("Chuyen_nganh").ToString
            Me.SBD.Text = dvSinhVien(0)("SBD").ToString
            Me.Nganh_tuyen_sinh1.Text = dvSinhVien(0)("Nganh_tuyen_sinh").ToString
            Me.Ma_sv.Text = "MÃ HỌC VIÊN " & vbNewLine & dvSinhVien(0)("Ma_sv").ToString
            Me.Gioi_tinh.Text = dvSinhVien(0)("Gioi_tinh").ToString
            Me.Ten_tinh.Text = dvSinhVien(0)("Ten_tinh").ToString
            Me.Ten_khoa.Text = dvSinhVien(0)("Ten_khoa").ToString
            Me.TENTRUONG.Text = dvSinhVien(0)("TENTRUONG").ToString
            Me.Ma_kv.Text = dvSinhVien(0)("Ma_kv").ToString
            Me.Ma_dt.Text = dvSinhVien(0)("Ma_dt").ToString
            Me.Khoi_thi.Text = dvSinhVien(0)("Khoi_thi").ToString
            ' Upper-casing lets "a" or "d1" match. Any other code leaves Mon1 to Mon3 unchanged.
            Select Case dvSinhVien(0)("Khoi_thi").ToString.ToUpper
                Case "A"
                    Me.Mon1.Text = "Toán"
                    Me.Mon2.Text = "Lý"
                    Me.Mon3.Text = "Hóa"
                Case "B"
                    Me.Mon1.Text = "Toán"
                    Me.Mon2.Text = "Sinh"
                    Me.Mon3.Text = "Hóa"
                Case "C"
                    Me.Mon1.Text = "Văn"
                    Me.Mon2.Text = "Sử"
                    Me.Mon3.Text = "Địa"
                Case "D1"
                    Me.Mon1.Text = "Toán"
                    Me.Mon2.Text = "Văn"
                    Me.Mon3.Text = "Anh"
            End Select
            Me.Diem1.Text = dvSinhVien(0)("Diem1").ToString
            Me.Diem2.Text = dvSinhVien(0)("Diem2").ToString
            Me.Diem3.Text = dvSinhVien(0)("Diem3").ToString
            Me.Tong_diem.Text = dvSinhVien(0)("Tong_diem").ToString
            ' The same total fills two separate labels.
            Me.Tong_diem1.Text = dvSinhVien(0)("Tong_diem").ToString

        End If
        ' This must come before Binding, because Binding reads Me.DataSource when it creates each
        ' binding.
        Me.DataSource = dtGT
        Binding()
    End Sub
    ''' <summary>
    ''' Each label X0 to X7 gets its Text bound to the column of the same name in the current data
    ''' source.
    ''' </summary>
    Sub Binding()

        X0.DataBindings.Add("Text", Me.DataSource, "X0")
        X1.DataBindings.Add("Text", Me.DataSource, "X1")
        X2.DataBindings.Add("Text", Me.DataSource, "X2")
        X3.DataBindings.Add("Text", Me.DataSource, "X3")
        X4.DataBindings.Add("Text", Me.DataSource, "X4")
        X5.DataBindings.Add("Text", Me.DataSource, "X5")
        X6.DataBindings.Add("Text", Me.DataSource, "X6")
        X7.DataBindings.Add("Text", Me.DataSource, "X7")

    End Sub

End Class
