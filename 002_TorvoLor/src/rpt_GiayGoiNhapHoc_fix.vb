' Fills a printed admission-notice report for one student and attaches a table of documents to
' submit. The constructor copies the header captions from ReportModel2 and adds today's day, month
' and year to the signing place. When the student view has at least one row, it copies fields from
' that first row into the labels. It then sets the report's DataSource to the document table and
' calls Binding, which ties five detail labels to that table's columns.
Imports ESS.Bussines

Public Class rpt_GiayGoiNhapHoc_fix

    Public Sub New(Optional ByVal dvSinhVien As DataView = Nothing, Optional ByVal dtGT As Data.DataTable = Nothing, Optional ByVal Tieu_de As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Tieu_de_nguoi_ky4.Text = ReportModel2.Tieu_de_nguoi_ki3
        Me.Tieu_de_ten_bo.Text = ReportModel2.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel2.Tieu_de_ten_truong
        ' The date comes from the machine clock when the report is built and is not zero-padded,
        ' so day 5 of month 3 reads ", ngày 5 tháng 3 năm ...".
        Me.Tieu_de_noi_ky.Text = ReportModel2.Tieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & _
            " năm " & Date.Now.Year
        Me.Tieu_de.Text = Tieu_de
        ' Only the first row is read; a missing or empty view leaves every student label at its
        ' designer text.
        If dvSinhVien IsNot Nothing AndAlso dvSinhVien.Count > 0 Then
            Me.Tieu_de_nguoi_ky2.Text = dvSinhVien(0).Item("Ho_ten").ToString

            Me.BanTS.Text = "Ban tuyển sinh: " & dvSinhVien(0).Item("BanTS").ToString
            Me.DVDK.Text = "Đơn vị ĐKDT: " & dvSinhVien(0).Item("DonViDKDT").ToString
            Me.PhieuDK.Text = "Phiếu ĐKDT: " & dvSinhVien(0).Item("PhieuDKDL").ToString

            Me.Ho_ten.Text = dvSinhVien(0).Item("Ho_ten").ToString
            Me.Ten_khoa.Text = dvSinhVien(0).Item("Ten_khoa").ToString
            If IsDBNull(dvSinhVien(0).Item("Ngay_sinh")) Then
                Me.Ngay_sinh.Text = ""
            Else
                ' The value is turned into a string and parsed back with CDate, so the parse
                ' follows the current culture; day 5, month 3 then prints as "05/03/" followed by
                ' the year.
                Me.Ngay_sinh.Text = CDate(dvSinhVien(0).Item("Ngay_sinh").ToString).ToString("dd/MM/yyyy")
            End If
            Me.ten_lop.Text = dvSinhVien(0).Item("Ten_lop").ToString
            Me.Nganh_tuyen_sinh.Text = "Đại học hệ chính quy - " & dvSinhVien(0).Item("Nganh_tuyen_sinh").ToString
            Me.SBD.Text = dvSinhVien(0).Item("SBD").ToString
            Me.Nganh_tuyen_sinh1.Text = dvSinhVien(0).Item("Nganh_tuyen_sinh").ToString
            Me.Ma_sv.Text = "MÃ HỌC VIÊN " & vbCrLf & dvSinhVien(0).Item("Ma_sv").ToString
            Me.Gioi_tinh.Text = dvSinhVien(0).Item("Gioi_tinh").ToString
            Me.Ten_tinh.Text = dvSinhVien(0).Item("Ten_tinh").ToString
            Me.Ten_khoa.Text = dvSinhVien(0).Item("Ten_khoa").ToString
            Me.TENTRUONG.Text = dvSinhVien(0).Item("TENTRUONG").ToString
            Me.Ma_kv.Text = dvSinhVien(0).Item("Ma_kv").ToString
            Me.Ma_dt.Text = dvSinhVien(0).Item("Ma_dt").ToString
            Me.Khoi_thi.Text = dvSinhVien(0).Item("Khoi_thi").ToString
            ' Matching is case-insensitive through ToUpper, and any block other than A, B, C or D1
            ' leaves Mon1 to Mon3 unchanged.
            Select Case dvSinhVien(0).Item("Khoi_thi").ToString.ToUpper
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
            Me.Diem1.Text = dvSinhVien(0).Item("Diem1").ToString
            Me.Diem2.Text = dvSinhVien(0).Item("Diem2").ToString
            Me.Diem3.Text = dvSinhVien(0).Item("Diem3").ToString
            Me.Tong_diem.Text = dvSinhVien(0).Item("Tong_diem").ToString
            Me.Tong_diem1.Text = dvSinhVien(0).Item("Tong_diem").ToString
        End If

        ' Binding reads DataSource, so it must be assigned before Binding is called.
        Me.DataSource = dtGT
        Binding()

    End Sub

    ''' <summary>
    ''' Uses whatever DataSource holds at call time, so each label shows its column's value for the
    ''' current detail row.
    ''' </summary>
    Public Sub Binding()
        Noi_dung.DataBindings.Add("Text", DataSource, "Ten_giay_to")
        So_luong.DataBindings.Add("Text", DataSource, "So_luong")
        Ban_chinh.DataBindings.Add("Text", DataSource, "Ban_chinh")
        Ban_sao.DataBindings.Add("Text", DataSource, "Ban_sao")
        Ghi_chu.DataBindings.Add("Text", DataSource, "Ghi_chu_nop")
    End Sub

End Class
