Imports TorvoLor

''' <summary>
''' Each report job built through its own constructor (or, for a report its host builds, through
''' DataSource and binding()) from a small table, read back from what ExportToText writes.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' The day and month are always two digits, so 5 March 2026 gives "ngày 05 tháng 03 năm 2026".
    ''' This matches GetReportDate without its leading ", ".
    ''' </summary>
    Private ReadOnly today As String = "ngày " & Date.Now.ToString("dd") & " tháng " & Date.Now.ToString("MM") & " năm " & Date.Now.Year

    <SetUp>
    Public Sub Headers()
        ' The invariant culture makes decimals print with ".", as in 21.33% below.
        UseSchoolHeaders()
    End Sub

    <Test>
    Public Sub ThongKeTheoKhoaSumsEachFacultyWithItsPercentagesAndTotalsTheReport()
        ' There are three faculties, with Khoa Toán's two classes not adjacent and Khoa Lý having
        ' no students.
        Dim classes As DataTable = Table({"Ten_khoa", "Ma_lop", "So_luong", "SX", "Tot", "Kha", "TBK", "TB", "Yeu", "Kem"},
            {"Khoa Toán", "TO01", 30, 3, 7, 10, 5, 3, 2, 0},
            {"Khoa Văn", "VA01", 25, 1, 5, 9, 6, 2, 1, 1},
            {"Khoa Lý", "LY01", 0, 0, 0, 0, 0, 0, 0, 0},
            {"Khoa Toán", "TO02", 20, 2, 4, 8, 3, 2, 1, 0})

        Dim printed As String() = Lines(New GALRARO_ThongKeDanhGiaRenLuyenTheoKhoa(classes.DefaultView, "Học kỳ 1"))

        ' Rows are grouped by faculty, in the faculties' order, and numbered within their faculty.
        CollectionAssert.AreEqual({"Khoa Lý", "Khoa Toán", "Khoa Văn"}, printed.Where(Function(line) line.Contains(vbTab & "STT" & vbTab)).Select(Function(line) Cells(line)(0)))
        ' The Like pattern matches class rows only: one digit, a tab, then a code whose third
        ' character is 0, such as TO01. They are numbered 1 (Lý), 1 and 2 (Toán), then 1 (Văn).
        CollectionAssert.AreEqual({"1", "1", "2", "1"}, printed.Where(Function(line) line Like "#" & vbTab & "??0#" & vbTab & "*").Select(Function(line) Cells(line)(0)))
        Dim sums As String() = printed.Where(Function(line) line.StartsWith("TỔNG SỐ" & vbTab)).ToArray()
        ' A faculty with 0 students prints 0% for every rate, with no division failure.
        Assert.AreEqual("TỔNG SỐ|0|0|0|0|0|0|0|0|TỶ LỆ % THEO KHOA|0%|0%|0%|0%|0%|0%|0%", sums(0).Replace(vbTab, "|"))
        ' Khoa Toán's totals add its two classes: 30 + 20 = 50 students, with SX 5/50 = 10% and
        ' Tot 11/50 = 22%.
        Assert.AreEqual("TỔNG SỐ|50|5|11|18|8|5|3|0|TỶ LỆ % THEO KHOA|10%|22%|36%|16%|10%|6%|0%", sums(1).Replace(vbTab, "|"))
        Assert.AreEqual("TỔNG SỐ|25|1|5|9|6|2|1|1|TỶ LỆ % THEO KHOA|4%|20%|36%|24%|8%|4%|4%", sums(2).Replace(vbTab, "|"))
        ' The report totals cover 75 students. Rates print to two decimals without trailing zeros:
        ' 16/75 gives 21.33%, and 6/75 gives 8%.
        StringAssert.Contains("TỔNG SỐ|75|6|16|27|14|7|4|1|TỶ LỆ %|8%|21.33%|36%|18.67%|9.33%|5.33%|1.33%", printed.Last().Replace(vbTab, "|"))
    End Sub

    <Test>
    Public Sub ThongKeTheoKhoaTotalsTheRowsOfEveryPage()
        ' Sixty classes take more than one page.
        Dim classes As DataTable = Table({"Ten_khoa", "Ma_lop", "So_luong", "SX", "Tot", "Kha", "TBK", "TB", "Yeu", "Kem"},
            Enumerable.Range(1, 60).Select(Function(i) New Object() {"Khoa Toán", "TO" & i, 10, 1, 2, 3, 1, 1, 1, 1}).ToArray())

        Dim printed As String() = Lines(New GALRARO_ThongKeDanhGiaRenLuyenTheoKhoa(classes.DefaultView, "Học kỳ 1"))

        ' The total must include the rows of every page: 60 × 10 = 600 students, and 60 of each
        ' grade gives 60/600 = 10%.
        StringAssert.Contains("TỔNG SỐ|600|60|120|180|60|60|60|60|TỶ LỆ %|10%|20%|30%|10%|10%|10%|10%", printed.Last().Replace(vbTab, "|"))
    End Sub

    <Test>
    Public Sub TongHopPhanTramPutsEachGradesCountAndRateUnderItsColumn()
        ' The SL columns are counts and the XL columns are rates, numbered by grade.
        Dim semesters As DataTable = Table({"Hoc_ky", "SL_1", "SL_2", "SL_3", "SL_4", "SL_5", "SL_6", "SL_7", "XL_1", "XL_2", "XL_3", "XL_4", "XL_5", "XL_6", "XL_7"},
            {"Học kỳ 1", 1, 2, 3, 4, 5, 6, 7, "a", "b", "c", "d", "e", "f", "g"})

        Dim printed As String() = Lines(New rptTongHopPhanTramDRL(semesters, "THỐNG KÊ", "năm học 2025-2026"))

        ' The header text "Tốt " ends in a space.
        StringAssert.Contains("Xuất sắc|Tốt |Khá|TB|TB Khá|Yếu|Kém", printed(0).Replace(vbTab, "|"))
        ' The period text is printed in upper case.
        StringAssert.Contains("NĂM HỌC 2025-2026", printed(0))
        ' The fifth pair (5, e) comes before the fourth (4, d). This puts SL_5 under the TB
        ' heading and SL_4 under TB Khá.
        CollectionAssert.Contains(printed, "Học kỳ 1|1|a|2|b|3|c|5|e|4|d|6|f|7|g".Replace("|", vbTab))
    End Sub

    <Test>
    Public Sub QuyetDinhThoiHocNamesTheStudentInBothArticles()
        Dim students As DataTable = Table({"Ho_ten", "Ngay_sinh", "Ten_to", "Ten_lop", "Ma_sv", "Chuyen_nganh", "Khoa_hoc"},
            {"Lê Văn Cường", #3/9/2004#, "Tổ 2", "K45 Toán", "SV0451", "Sư phạm Toán", "2022-2026"})

        ' All lines are joined with tabs and split again, giving one flat list of every printed
        ' text wherever it falls.
        Dim texts As String() = Cells(String.Join(vbTab, Lines(New rptQuyetDinhThoiHoc(students))))

        Assert.AreEqual(2, texts.Count(Function(text) text = "Lê Văn Cường"))
        ' VB date literals are month/day/year, so #3/9/2004# is 9 March and prints as
        ' "09/03/2004".
        CollectionAssert.IsSubsetOf({"09/03/2004", "Tổ 2", "K45 Toán", "SV0451", "Sư phạm Toán", "2022-2026", "BỘ GIÁO DỤC VÀ ĐÀO TẠO", "HIỆU TRƯỞNG", "Nguyễn Văn An", "Bình Định, " & today}, texts)
    End Sub

    <Test>
    Public Sub GiayChungNhanTaiChucCertifiesTheStudentItsHostBindsIt()
        ' Only the 7th, 11th and 12th texts are given.
        Dim report As New rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL("", "", "", "", "", "", "PHÓ GIÁM ĐỐC", "", "", "", "Trần Văn Tư", "Quy Nhơn")
        ' DataSource is set before binding(), in that order. #3/5/1990# prints with dots, as
        ' "05.03.1990".
        report.DataSource = Table({"Ho_ten", "Ngay_sinh", "Noi_sinh"}, {"Phạm Thị Dung", #3/5/1990#, "Bình Định"})
        report.binding()

        Dim printed As String() = Lines(report)

        ' The place name and the dated text after it print as separate cells.
        StringAssert.Contains("Quy Nhơn|, " & today & "|GIẤY CHỨNG NHẬN|GIÁM ĐỐC TRƯỜNG MẪU|Chứng nhận:|Phạm Thị Dung|Sinh (ngày/tháng/năm):|05.03.1990|Tại:|Bình Định", printed(0).Replace(vbTab, "|"))
        StringAssert.StartsWith("Hiện là học viên", printed(1))
        Assert.AreEqual("KT.GIÁM ĐỐC|PHÓ GIÁM ĐỐC|Trần Văn Tư", printed(2).Replace(vbTab, "|"))
    End Sub

    Private Shared Function Applicant(block As String, birth As Object) As DataView
        ' When birth is Nothing, the Ngay_sinh column holds no value, so Table types it as String
        ' and the row holds DBNull.
        Return Table({"Ho_ten", "BanTS", "DonViDKDT", "PhieuDKDL", "Ten_khoa", "Ngay_sinh", "Ten_lop", "Ten_he", "Chuyen_nganh", "SBD", "Nganh_tuyen_sinh", "Ma_sv", "Gioi_tinh", "Ten_tinh", "TENTRUONG", "Ma_kv", "Ma_dt", "Khoi_thi", "Diem1", "Diem2", "Diem3", "Tong_diem"},
            {"Hoàng Minh Đức", "37", "Sở GD", "001234", "Khoa Toán", birth, "K49 Toán", "Chính quy", "Sư phạm Toán", "DHS012345", "Sư phạm Toán", "SV4901", "Nam", "Bình Định", "THPT Quy Nhơn", "2NT", "01", block, 8.5, 7.75, 8.0, 24.25}).DefaultView
    End Function

    <Test>
    Public Sub GiayGoiNhapHocPrintsTheApplicantAndTheTableOfPapers()
        ' Each row of papers holds two papers of four cells each.
        Dim papers As DataTable = Table({"X0", "X1", "X2", "X3", "X4", "X5", "X6", "X7"},
            {"1", "Học bạ", "x", "Đã nhận", "2", "Giấy khai sinh", "x", "Đã nhận"})

        Dim printed As String() = Lines(New rpt_GiayGoiNhapHoc(Applicant("A", #8/21/2007#), papers, "GIẤY GỌI NHẬP HỌC"))

        StringAssert.Contains("GIẤY GỌI NHẬP HỌC|Đơn vị ĐKDT: Sở GD|Phiếu ĐKDT: 001234|MÃ HỌC VIÊN  SV4901", printed(0).Replace(vbTab, "|"))
        ' 8.0 prints as "8" here, and the total 24.25 prints in both total cells.
        StringAssert.Contains("Toán|Lý|Hóa|Tổng điểm|Tổng làm tròn|8.5|7.75|8|24.25|24.25", printed(0).Replace(vbTab, "|"))
        Assert.AreEqual("1|Học bạ|x|Đã nhận|2|Giấy khai sinh|x|Đã nhận", printed(1).Replace(vbTab, "|"))
        StringAssert.Contains("Bình Định, " & today, printed(2))
    End Sub

    <Test>
    Public Sub GiayGoiNhapHocFixNumbersThePapersToHandIn()
        Dim papers As DataTable = Table({"Ten_giay_to", "So_luong", "Ban_chinh", "Ban_sao", "Ghi_chu_nop"},
            {"Học bạ THPT", 1, "x", "x", "Có công chứng"},
            {"Ảnh 3x4", 4, "x", "x", "Ghi tên sau ảnh"})

        Dim printed As String() = Lines(New rpt_GiayGoiNhapHoc_fix(Applicant("A", #8/21/2007#), papers, "GIẤY GỌI NHẬP HỌC"))

        ' The Ten_he value "Chính quy" prints in lower case after "Đại học hệ ".
        StringAssert.Contains("Đại học hệ chính quy - Sư phạm Toán", printed(0))
        Assert.AreEqual("1|Học bạ THPT|1|x|x|Có công chứng", printed(1).Replace(vbTab, "|"))
        Assert.AreEqual("2|Ảnh 3x4|4|x|x|Ghi tên sau ảnh", printed(2).Replace(vbTab, "|"))
    End Sub

    <TestCase(GetType(rpt_GiayGoiNhapHoc))>
    <TestCase(GetType(rpt_GiayGoiNhapHoc_fix))>
    Public Sub AdmissionLettersNameTheSubjectsOfTheExamBlock(letter As Type)
        ' The letter case of a block code is ignored, since "b" and "d1" match like "B" and "D1".
        ' D3 gets generic subject labels.
        For Each block As String() In {({"A", "Toán", "Lý", "Hóa"}), ({"b", "Toán", "Sinh", "Hóa"}), ({"C", "Văn", "Sử", "Địa"}), ({"d1", "Toán", "Văn", "Anh"}), ({"D3", "Điểm môn 1", "Điểm môn 2", "Điểm môn 3"})}
            ' The letter is built with no papers table and an empty title.
            Dim report As XtraReport = CType(Activator.CreateInstance(letter, Applicant(block(0), Nothing), Nothing, ""), XtraReport)
            StringAssert.Contains("Kết quả thi khối|" & String.Join("|", block) & "|Tổng điểm", Lines(report)(0).Replace(vbTab, "|"))
        Next
    End Sub

    <TestCase(GetType(rpt_GiayGoiNhapHoc))>
    <TestCase(GetType(rpt_GiayGoiNhapHoc_fix))>
    Public Sub AdmissionLettersLeaveAMissingBirthDateBlank(letter As Type)
        Dim withDate As XtraReport = CType(Activator.CreateInstance(letter, Applicant("A", #8/21/2007#), Nothing, ""), XtraReport)
        Dim withoutDate As XtraReport = CType(Activator.CreateInstance(letter, Applicant("A", Nothing), Nothing, ""), XtraReport)

        StringAssert.Contains("Sinh ngày:|21/08/2007|Phái:", Lines(withDate)(0).Replace(vbTab, "|"))
        ' Without a birth date, nothing prints between the two labels.
        StringAssert.Contains("Sinh ngày:|Phái:", Lines(withoutDate)(0).Replace(vbTab, "|"))
    End Sub

    <Test>
    Public Sub NoiNgoaiTruNumbersTheStudentsAndShowsWhereEachLives()
        Dim students As DataTable = Table({"Ma_nganh", "Ma_sv", "Ho_dem", "Ten", "CMND", "Ngay_cap", "Noi_cap", "Ngay_sinh", "Ten_lop", "So_nha", "Duong_khu_pho", "Xa_phuong_tt", "Ten_chu_ho", "Tu_ngay", "Dien_thoai", "Dien_thoai_chu_ho"},
            {"7140209", "SV0452", "Nguyễn Thị", "Hoa", "215000111", #9/17/2019#, "Bình Định", #11/30/2004#, "K45 Toán", "12", "Nguyễn Huệ", "Lý Thường Kiệt", "Trần Văn Hải", #9/5/2022#, "0905000111", "0256000111"},
            {"7140209", "SV0453", "Võ Văn", "Khánh", "215000222", #1/2/2020#, "Phú Yên", #2/14/2004#, "K45 Toán", "5A", "Lê Lợi", "Trần Phú", "Đặng Thị Lan", #1/10/2023#, "0905000222", "0256000222"})

        Dim printed As String() = Lines(New rptGALRARO_DSSV_NoiNgoaiTru_TheoNganh(students.DefaultView, "DANH SÁCH", "2025-2026"))

        Assert.AreEqual("DANH SÁCH|2025-2026", printed(0).Replace(vbTab, "|"))
        Assert.AreEqual("1|7140209|SV0452|Nguyễn Thị|Hoa|215000111|17/09/2019|Bình Định|30/11/2004|K45 Toán|12|Nguyễn Huệ|Lý Thường Kiệt|Trần Văn Hải|05/09/2022|0905000111|0256000111", printed(2).Replace(vbTab, "|"))
        StringAssert.StartsWith("2|7140209|SV0453", printed(3).Replace(vbTab, "|"))
    End Sub

    <Test>
    Public Sub BangDiemKyNamGroupsTheMarksByTerm()
        ' The subreport is built with no arguments and filled through DataSource and binding().
        Dim report As New rptMARK_BangDiemSinhVien_Sub_KyNam_He4()
        report.DataSource = Table({"TT", "Ky_hieu", "Ten_mon", "So_hoc_trinh", "Nhom", "Ty_le", "Diem", "DiemThi_L1", "TBCHT_L1", "DiemThi_L2", "TBCHT_L2", "TBCHT_Max", "Diem_so_max", "ThongTin_Ky", "ThongTin_Diem"},
            {1, "TO101", "Giải tích 1", 3, "N1", "30/70", 8.0, 7.0, 7.26, Nothing, Nothing, 7.3, 3.0, "Học kỳ 1", "TB học kỳ 1: 7.6"},
            {2, "TO102", "Đại số", 3, "N1", "30/70", 9.0, 8.0, 8.3, Nothing, Nothing, 8.3, 3.5, "Học kỳ 1", "TB học kỳ 1: 7.6"},
            {1, "TO201", "Giải tích 2", 4, "N2", "30/70", 6.0, 3.0, 3.9, 6.0, 6.6, 6.6, 2.5, "Học kỳ 2", "TB học kỳ 2: 6.6"})
        report.binding()

        Dim printed As String() = Lines(report)

        ' Each term prints its name, its rows, then its ThongTin_Diem line once. Empty retake
        ' cells print nothing, so term-1 rows have two fewer cells. TBCHT_L1 rounds to one
        ' decimal, so 7.26 prints as 7.3, and Nhom prints before So_hoc_trinh.
        CollectionAssert.AreEqual({"Học kỳ 1",
                                   "1|TO101|Giải tích 1|N1|3|30/70|8.0|7.0|7.3|7.3|3.0",
                                   "2|TO102|Đại số|N1|3|30/70|9.0|8.0|8.3|8.3|3.5",
                                   "TB học kỳ 1: 7.6",
                                   "Học kỳ 2",
                                   "1|TO201|Giải tích 2|N2|4|30/70|6.0|3.0|3.9|6.0|6.6|6.6|2.5",
                                   "TB học kỳ 2: 6.6"}, printed.Select(Function(line) line.Replace(vbTab, "|")))
    End Sub

    Private Shared Function Students(count As Integer) As DataView
        ' Anh is always Nothing, so its column is typed String and holds DBNull.
        Return Table({"Ho_ten", "Ngay_sinh", "Ten_lop", "Khoa_hoc", "Dia_chi_tt", "Ten_khoa", "Ma_sv", "Anh", "Ten_nganh"},
            Enumerable.Range(1, count).Select(Function(i) New Object() {"SV-" & i, #1/1/2005#, "L-" & i, "2023-2027", "Bình Định", "Khoa Toán", "M" & i, Nothing, "Sư phạm Toán"}).ToArray()).DefaultView
    End Function

    ''' <summary>Per printed line, the cards in it, left to right, by the texts that start with prefix.</summary>
    Private Shared Function Columns(printed As String(), prefix As String) As String
        ' Each line adds one segment, even an empty one, so the expected strings also fix how many
        ' lines print.
        Return String.Join("|", printed.Select(Function(line) String.Join(" ", Cells(line).Where(Function(text) text.StartsWith(prefix)))))
    End Function

    ''' <summary>
    ''' The left column takes the first half of the cards, rounded up, and the right column the
    ''' rest. With 3 cards, SV-1 and SV-2 are on the left and SV-3 on the right.
    ''' </summary>
    <TestCase(4, "SV-1 SV-3|SV-2 SV-4")>
    <TestCase(3, "SV-1 SV-3|SV-2")>
    <TestCase(1, "SV-1")>
    <TestCase(0, "")>
    Public Sub TheKTXSplitsTheCardFrontsIntoTwoColumns(count As Integer, expected As String)
        Dim printed As String() = Lines(New rptTheKTX(Students(count), "THẺ SINH VIÊN"))

        Assert.AreEqual(expected, Columns(printed, "SV-"))
        ' Each card prints the birth date once, so the count of dates equals the count of cards.
        Assert.AreEqual(count, printed.Sum(Function(line) Cells(line).Count(Function(text) text = "01/01/2005")))
    End Sub

    ''' <summary>
    ''' The backs swap the columns: the right column holds the first half of the cards and the left
    ''' the rest. With 3 cards, L-1 and L-2 are on the right and L-3 on the left.
    ''' </summary>
    <TestCase(4, "L-3 L-1|L-4 L-2")>
    <TestCase(3, "L-3 L-1|L-2")>
    <TestCase(1, "L-1")>
    <TestCase(0, "")>
    Public Sub TheKTXMatSauMirrorsTheColumnsAndDatesEachCard(count As Integer, expected As String)
        Dim printed As String() = Lines(New rptTheKTX_MatSau(Students(count), "15/12/2026"))

        Assert.AreEqual(expected, Columns(printed, "L-"))
        ' The given date prints once on each card back.
        Assert.AreEqual(count, printed.Sum(Function(line) Cells(line).Count(Function(text) text = "15/12/2026")))
    End Sub

    <Test>
    Public Sub DonXinNghiPrintsTheRequestUnderItsTitle()
        Dim requests As DataTable = Table({"Ho_ten", "Ma_sv", "Ten_lop", "Ly_do", "Tu_ngay", "Den_ngay"},
            {"Đinh Thị Mai", "SV4710", "K47 Hóa", "Ốm", #12/14/2026#, #12/18/2026#})

        Dim titled As String() = Lines(New rptDonXinNghi(requests, "ĐƠN XIN NGHỈ PHÉP"))

        ' The title line prints both school headers, then the title.
        Assert.AreEqual("BỘ GIÁO DỤC VÀ ĐÀO TẠO|Trường Đại học Mẫu|ĐƠN XIN NGHỈ PHÉP", titled(0).Replace(vbTab, "|"))
        Assert.AreEqual("Họ và tên:|Đinh Thị Mai|Mã sinh viên:|SV4710|Lớp:|K47 Hóa|Lý do:|Ốm|Từ ngày:|14/12/2026|Đến ngày:|18/12/2026", titled(1).Replace(vbTab, "|"))
        ' Without a title argument, the report's first line ends with "ĐƠN XIN NGHỈ HỌC".
        StringAssert.EndsWith("ĐƠN XIN NGHỈ HỌC", Lines(New rptDonXinNghi(requests))(0))
    End Sub
End Class
