' Builds a report of one student's scores and rank text for each school year and semester, with
' the student's profile fields and a tally of semester ranks. The constructor loads the rank bands
' and the student row and stamps today's date. It then calls getDiemRL, which walks each school
' year of the class's span, reads that year's scores, ranks them through getXepLoai, and joins
' discipline and award text from getKyLuat and getKhenThuong. Each finished row goes to
' countXepLoai, which raises the seven counter fields, and the constructor copies those counters
' to their labels only after getDiemRL returns. Binding then ties the report controls to the
' student table and the built score table.
Imports System.Data.SqlClient
Imports ESSConnect

Public Class rptBangDiemRL
    Dim mID_lop As String = ""
    ''' <summary>
    ''' Rank bands read by getXepLoai, so they must be loaded before getDiemRL runs.
    ''' </summary>
    Dim mXepLoaiRenLuyen As DataTable = New DataTable
    Dim mdtSinhVien As DataTable

    ''' <summary>
    ''' These counters start at zero, and only countXepLoai raises them, by one for each semester
    ''' rank it recognises.
    ''' </summary>
    Dim mSL_SX As Integer = 0
    Dim mSL_Tot As Integer = 0
    Dim mSL_Kha As Integer = 0
    Dim mSL_TBK As Integer = 0
    Dim mTB As Integer = 0
    Dim mYeu As Integer = 0
    Dim mKem As Integer = 0

    Sub New(ByVal ID_Sv As Integer, ByVal ID_lop As String)

        ' This call is required by the designer.
        InitializeComponent()
        'Xep loai Ren luyen
        mXepLoaiRenLuyen = Connect.SelectTable("select * from GALRARO_XeploaiRenLuyen")

        'add any initialization after the InitializeComponent() call.
        mID_lop = ID_lop
        'Load SinhVien
        mdtSinhVien = Connect.SelectTableSP("GALRARO_LoadSV_ByID_sv", New SqlParameter("@ID_sv", ID_Sv))

        ' Pads day and month to two digits, so day 5 becomes "05" while 12 stays "12".
        Dim ngay As String = CStr(IIf(Date.Now.Day < 10, "0" & Date.Now.Day.ToString, Date.Now.Day.ToString))
        Dim thang As String = CStr(IIf(Date.Now.Month < 10, "0" & Date.Now.Month.ToString, Date.Now.Month.ToString))
        Tieu_de_noi_ky.Text = "Hà Nội, ngày " & ngay & " tháng " & thang & " năm " & Date.Now.Year
        ' DataSource must be set before Binding, because Binding binds the score controls to it.
        DataSource = getDiemRL(ID_Sv)
        Binding()
        ' The counters are final only after getDiemRL has run, and each Integer is converted to
        ' text on assignment.
        SL_XS.Text = mSL_SX
        Sl_Tot.Text = mSL_Tot
        SL_Kha.Text = mSL_Kha
        SL_TBK.Text = mSL_TBK
        SL_TB.Text = mTB
        SL_Yeu.Text = mYeu
        SL_Kem.Text = mKem
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", mdtSinhVien, "Ho_ten")
        ' Shows the birth date as day/month/year, for example 07/03/2001.
        Ngay_sinh.DataBindings.Add("Text", mdtSinhVien, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", mdtSinhVien, "Noi_sinh")
        Ten_lop.DataBindings.Add("Text", mdtSinhVien, "Ten_lop")
        Ma_sv.DataBindings.Add("Text", mdtSinhVien, "Ma_sv")
        Ten_he.DataBindings.Add("Text", mdtSinhVien, "Ten_he")
        Khoa_hoc.DataBindings.Add("Text", mdtSinhVien, "Khoa_hoc")
        Ten_nganh.DataBindings.Add("Text", mdtSinhVien, "Chuyen_nganh")
        Diem_HK1.DataBindings.Add("Text", DataSource, "Diem_HK1")
        Diem_HK2.DataBindings.Add("Text", DataSource, "Diem_HK2")
        Diem.DataBindings.Add("Text", DataSource, "Diem")
        XL.DataBindings.Add("Text", DataSource, "XL")
        XL_HK1.DataBindings.Add("Text", DataSource, "XL_HK1")
        XL_HK2.DataBindings.Add("Text", DataSource, "XL_HK2")
        Nam_hoc.DataBindings.Add("Text", DataSource, "Nam_hoc")
        Ky_luat.DataBindings.Add("Text", DataSource, "Khen_thuong_Ky_luat")
    End Sub

    Private Function getDiemRL(ByVal ID_sv As Integer) As DataTable
        Dim dtDiem As New DataTable
        dtDiem.Columns.Add("Nam_hoc", GetType(String))
        dtDiem.Columns.Add("Diem_HK1", GetType(Double))
        dtDiem.Columns.Add("Diem_HK2", GetType(Double))
        dtDiem.Columns.Add("Diem", GetType(Double))
        dtDiem.Columns.Add("XL_HK1", GetType(String))
        dtDiem.Columns.Add("XL_HK2", GetType(String))
        dtDiem.Columns.Add("XL", GetType(String))
        dtDiem.Columns.Add("Khen_thuong_Ky_luat", GetType(String))

        ' Reads the class's Nien_khoa. Rows(0) throws if no class row matches, and mID_lop must
        ' convert to a Long.
        Dim str As String = CStr(Connect.SelectTable("Select Nien_khoa from galraro_lop where ID_lop = " & CLng(mID_lop)).Rows(0)(0))
        ' Expects a four-digit start year at offset 0 and an end year at offset 5, so "2012-2016"
        ' gives 2012 and 2016.
        Dim nambatdau As Integer = CInt(str.Substring(0, 4))
        Dim namketthuc As Integer = CInt(str.Substring(5, 4)) '1 cua 2015-2016 
        Dim dvKyLuat As DataView = getKyLuat(ID_sv).DefaultView
        Dim dvKThuong As DataView = getKhenThuong(ID_sv).DefaultView

        'Load diem va xep loai theo nam hoc va ky
        Dim listNamHoc As List(Of String) = New List(Of String)
        ' Makes one row per school year and stops at the year before the end year. "2012-2016"
        ' gives 2012-2013, 2013-2014, 2014-2015 and 2015-2016, and equal start and end years give
        ' no rows.
        For i = nambatdau To namketthuc - 1
            Dim strNamHoc As String = i.ToString & "-" & (i + 1).ToString
            ' Fetches every semester row of the student for this one year. The view below filters
            ' it again by semester.
            Dim dtDiemHocKy As DataTable = Connect.SelectTable("select * from MARK_DiemRenLuyen where ID_sv = " & ID_sv & " AND Nam_hoc = '" & strNamHoc & "' Order by Nam_hoc, Hoc_ky")
            Dim dvDiemHocKy As DataView = dtDiemHocKy.DefaultView
            Dim drNewRow As DataRow = dtDiem.NewRow
            If dtDiemHocKy.Rows.Count > 0 Then
                Dim drDiemHocKy As DataRow = dtDiemHocKy.Rows(0)
                If Not listNamHoc.Contains(strNamHoc) Then
                    listNamHoc.Add(strNamHoc)
                    drNewRow("Nam_hoc") = strNamHoc
                    'Hoc ky 1
                    dvDiemHocKy.RowFilter = "Nam_hoc = '" & strNamHoc & "' AND Hoc_ky = 1"
                    ' A missing semester scores 0, and getXepLoai gives that score the rank of the
                    ' band table's last row.
                    If dvDiemHocKy.Count > 0 Then
                        drNewRow("Diem_HK1") = dvDiemHocKy(0)("Diem")
                    Else : drNewRow("Diem_HK1") = 0
                    End If
                    drNewRow("XL_HK1") = getXepLoai(drNewRow("Diem_HK1"))
                    'Hoc ky 2
                    dvDiemHocKy.RowFilter = "Nam_hoc = '" & strNamHoc & "' AND Hoc_ky = 2"
                    If dvDiemHocKy.Count > 0 Then
                        drNewRow("Diem_HK2") = dvDiemHocKy(0)("Diem")
                    Else : drNewRow("Diem_HK2") = 0
                    End If
                    drNewRow("XL_HK2") = getXepLoai(drNewRow("Diem_HK2"))
                    'Diem ca nam
                    drNewRow("Diem") = Math.Round((drNewRow("Diem_HK1") + drNewRow("Diem_HK2")) / 2, 2, MidpointRounding.AwayFromZero)
                    drNewRow("XL") = getXepLoai(drNewRow("Diem"))

                    'Khen thuong - ky luat
                    Dim kyluat As String = ""
                    ' The two views are reused across years, so both filters are reset for each
                    ' year before rows are read.
                    dvKyLuat.RowFilter = "Nam_hoc = '" & strNamHoc & "'"
                    dvKThuong.RowFilter = "Nam_hoc = '" & strNamHoc & "'"

                    'Load ky luat cua sv
                    For Each dr As DataRow In dvKyLuat.ToTable().Copy().Rows
                        ' Rows are joined with a line break and no leading break. The disciplines'
                        ' Hanh_vi values come first, then the awards' Noi_dung values.
                        kyluat = kyluat + IIf(kyluat.Equals(""), dr("Hanh_vi"), vbNewLine & dr("Hanh_vi"))
                    Next

                    ' Awards are appended after all discipline entries, still separated by line
                    ' breaks.
                    For Each dr As DataRow In dvKThuong.ToTable().Copy().Rows
                        kyluat = kyluat + IIf(kyluat.Equals(""), dr("Noi_dung"), vbNewLine & dr("Noi_dung"))
                    Next
                    drNewRow("Khen_thuong_Ky_luat") = kyluat
                    dtDiem.Rows.Add(drNewRow)
                    countXepLoai(drNewRow)
                End If
            Else
                ' A year with no score rows still gets a row of zeros and their ranks. Its
                ' discipline and award text is still gathered, and the row is still counted.
                drNewRow("Nam_hoc") = strNamHoc
                drNewRow("Diem_HK1") = 0
                drNewRow("XL_HK1") = getXepLoai(0)
                drNewRow("Diem_HK2") = 0
                drNewRow("XL_HK2") = getXepLoai(0)
                drNewRow("Diem") = 0
                drNewRow("XL") = getXepLoai(0)

                'Khen thuong - ky luat
                Dim kyluat As String = ""
                dvKyLuat.RowFilter = "Nam_hoc = '" & strNamHoc & "'"
                dvKThuong.RowFilter = "Nam_hoc = '" & strNamHoc & "'"

                'Load ky luat cua sv
                For Each dr As DataRow In dvKyLuat.ToTable().Copy().Rows
                    kyluat = kyluat + IIf(kyluat.Equals(""), dr("Hanh_vi"), vbNewLine & dr("Hanh_vi"))
                Next

                For Each dr As DataRow In dvKThuong.ToTable().Copy().Rows
                    kyluat = kyluat + IIf(kyluat.Equals(""), dr("Noi_dung"), vbNewLine & dr("Noi_dung"))
                Next
                drNewRow("Khen_thuong_Ky_luat") = kyluat
                dtDiem.Rows.Add(drNewRow)
                countXepLoai(drNewRow)
            End If
        Next
        Return dtDiem
    End Function

    ''' <summary>
    ''' Counts only the two semester ranks and never the yearly XL, so each year adds at most two to
    ''' the totals.
    ''' </summary>
    Public Sub countXepLoai(ByVal row As DataRow)
        ' An exception keeps the counts already raised and is not passed to the caller.
        Try
            ' Rank text outside these seven values adds nothing, including "" from getXepLoai when
            ' no band matches.
            Select Case row("XL_HK1")
                Case "Xuất sắc"
                    mSL_SX += 1
                Case "Tốt"
                    mSL_Tot += 1
                Case "Khá"
                    mSL_Kha += 1
                Case "TB. Khá"
                    mSL_TBK += 1
                Case "Trung bình"
                    mTB += 1
                Case "Yếu"
                    mYeu += 1
                Case "Kém"
                    mKem += 1
            End Select
            Select Case row("XL_HK2")
                Case "Xuất sắc"
                    mSL_SX += 1
                Case "Tốt"
                    mSL_Tot += 1
                Case "Khá"
                    mSL_Kha += 1
                Case "TB. Khá"
                    mSL_TBK += 1
                Case "Trung bình"
                    mTB += 1
                Case "Yếu"
                    mYeu += 1
                Case "Kém"
                    mKem += 1
            End Select
        Catch ex As Exception

        End Try


    End Sub



    ''' <summary>
    ''' Maps a score to its rank text using the bands in GALRARO_XeploaiRenLuyen.
    ''' </summary>
    Public Function getXepLoai(ByVal Diem As Double) As String
        ' A zero score takes the rank of the last row as the query returned it, so the row order
        ' of GALRARO_XeploaiRenLuyen decides this case.
        If Diem = 0 Then
            ' Returns the row's Xep_loai as it stands.
            Return mXepLoaiRenLuyen.Rows(mXepLoaiRenLuyen.Rows.Count - 1).Item("Xep_loai")
        Else
            ' Bands are checked in table order, and the first match wins.
            For Each dr As DataRow In mXepLoaiRenLuyen.Rows
                ' The lower bound is exclusive and the upper bound is inclusive. With a band from
                ' 80 to 90, a score of 80 fails and a score of 90 matches.
                If Diem <= dr.Item("Den_diem") And Diem > dr.Item("Tu_diem") Then
                    Return dr.Item("Xep_loai")
                End If
            Next
            ' A nonzero score that no band covers, such as a negative one, gets an empty rank.
            Return ""
        End If

    End Function

    Public Function getKyLuat(ByVal ID_sv As Integer) As DataTable
        ' Returns every column of the discipline and behaviour tables for the student. getDiemRL
        ' filters this table by Nam_hoc and reads Hanh_vi.
        Dim str As String = "select kl.*,hv.* from GALRARO_KyLuatSinhVien klsv " & _
                " JOIN GALRARO_KyLuat kl ON klsv.ID_ky_luat = kl.ID_ky_luat " & _
                " JOIN GALRARO_HanhVi hv ON hv.ID_hanh_vi = kl.ID_hanh_vi " & _
                " WHERE klsv.ID_sv = " & ID_sv
        Dim dt As DataTable = Connect.SelectTable(str)
        Return dt
    End Function

    Public Function getKhenThuong(ByVal ID_Sv As Integer) As DataTable
        ' Returns only the award table's columns for the student. getDiemRL filters them by
        ' Nam_hoc and reads Noi_dung.
        Dim dt As DataTable = Connect.SelectTable("select kl.* from GALRARO_KhenThuongSinhVien klsv " & _
                                                  " JOIN GALRARO_KhenThuong kl ON klsv.ID_khen_thuong = kl.ID_khen_thuong " & _
                                                  " WHERE klsv.ID_sv = " & ID_Sv)
        Return dt
    End Function


End Class
