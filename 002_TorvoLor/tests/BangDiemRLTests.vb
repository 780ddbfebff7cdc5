Imports System.Configuration
Imports MySqlConnector
Imports TorvoLor

''' <summary>
''' R1 against the local MariaDB (002_TorvoLor/db/create-database), named by this test's config
''' file: one student of a class that spans three school years.
''' </summary>
Public Class BangDiemRLTests
    ''' <summary>
    ''' This id is the key in every table the test fills. Student + 1 is used for a second reward
    ''' row.
    ''' </summary>
    Private Const Student As Integer = 9001

    Private Shared Sub Execute(sql As String, ParamArray values As Object())
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("ESSConnect").ConnectionString),
              command As New MySqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    <SetUp>
    Public Sub StoreTheStudent()
        ' Besides the header texts, this switches the thread to the invariant culture.
        UseSchoolHeaders()
        ' This first clears any rows an earlier run left behind, so the inserts start with none
        ' for these ids.
        RemoveTheStudent()
        Execute("INSERT INTO galraro_lop VALUES (@p0, 'K37 Toán', '2015-2018', '2015-2018', 'Chính quy', 'Sư phạm Toán')", Student)
        Execute("INSERT INTO GALRARO_SinhVien VALUES (@p0, @p0, 'SV3701', 'Trần Thị Lan', '1997-05-04', 'Phù Cát')", Student)
        ' Two semesters of marks are stored for each of the first two years, and none for
        ' 2017-2018. The year marks follow from them: (95 + 85) / 2 = 90 and (75 + 55) / 2 = 65.
        Execute("INSERT INTO MARK_DiemRenLuyen VALUES (@p0, '2015-2016', 1, 95), (@p0, '2015-2016', 2, 85), (@p0, '2016-2017', 1, 75), (@p0, '2016-2017', 2, 55)", Student)
        Execute("INSERT INTO GALRARO_HanhVi VALUES (@p0, 'Vi phạm nội quy')", Student)
        Execute("INSERT INTO GALRARO_KyLuat VALUES (@p0, @p0, '2016-2017')", Student)
        Execute("INSERT INTO GALRARO_KyLuatSinhVien VALUES (@p0, @p0)", Student)
        ' Both rewards are linked to the same student below: one in 2016-2017 and one in
        ' 2017-2018.
        Execute("INSERT INTO GALRARO_KhenThuong VALUES (@p0, '2016-2017', 'Hiến máu nhân đạo'), (@p1, '2017-2018', 'Sinh viên 5 tốt')", Student, Student + 1)
        Execute("INSERT INTO GALRARO_KhenThuongSinhVien VALUES (@p0, @p0), (@p0, @p1)", Student, Student + 1)
    End Sub

    <TearDown>
    Public Sub RemoveTheStudent()
        ' Each string holds a table and its key column. Appending " = @p0" gives one DELETE per
        ' table.
        For Each table As String In {"galraro_lop WHERE ID_lop", "GALRARO_SinhVien WHERE ID_sv", "MARK_DiemRenLuyen WHERE ID_sv", "GALRARO_HanhVi WHERE ID_hanh_vi", "GALRARO_KyLuat WHERE ID_ky_luat", "GALRARO_KyLuatSinhVien WHERE ID_sv", "GALRARO_KhenThuong WHERE ID_khen_thuong", "GALRARO_KhenThuongSinhVien WHERE ID_sv"}
            Execute("DELETE FROM " & table & " = @p0", Student)
        Next
        ' The second reward row has its own id, which the loop above does not match.
        Execute("DELETE FROM GALRARO_KhenThuong WHERE ID_khen_thuong = @p0", Student + 1)
    End Sub

    <Test>
    Public Sub BangDiemRLRanksEachYearOfTheClassAndCountsTheSemesterRanks()
        ' Tabs are swapped for "|" so that the expected rows read as plain strings.
        Dim printed As String() = Lines(New rptBangDiemRL(Student, Student.ToString())).Select(Function(line) line.Replace(vbTab, "|")).ToArray()

        StringAssert.Contains("Họ tên: |Trần Thị Lan|Lớp học: |K37 Toán|Mã số HSSV: |SV3701", printed(0))
        Assert.AreEqual("2015-2016|95|Xuất sắc|85|Tốt|90|Tốt", printed(1))
        Assert.AreEqual("2016-2017|75|Khá|55|Trung bình|65|TB. Khá|Vi phạm nội quy Hiến máu nhân đạo", printed(2))
        ' A year without marks prints 0 for each column and is ranked Kém.
        Assert.AreEqual("2017-2018|0|Kém|0|Kém|0|Kém|Sinh viên 5 tốt", printed(3))
        ' The semester ranks counted; the year without marks counts twice as Kém.
        StringAssert.StartsWith("Toàn khóa|- Số kỳ đạt loại Xuất sắc: |1|- Số kỳ đạt loại TB-Khá: |0|- Số kỳ đạt loại Tốt: |1|- Số kỳ đạt loại Trung bình: |1|- Số kỳ đạt loại Khá: |1|- Số kỳ đạt loại Yếu: |0|- Số kỳ đạt loại Kém: |2", printed(4))
    End Sub
End Class
