Imports System.Globalization
Imports System.Threading

''' <summary>Test helpers: small tables in, and the lines a report prints out.</summary>
Public Module Printed
    ''' <summary>Each column takes the type of its first value that is not Nothing, else String.</summary>
    Public Function Table(columns As String(), ParamArray rows As Object()()) As DataTable
        Dim result As New DataTable()
        For i As Integer = 0 To columns.Length - 1
            Dim value As Object = rows.Select(Function(row) row(i)).FirstOrDefault(Function(v) v IsNot Nothing)
            result.Columns.Add(columns(i), If(value Is Nothing, GetType(String), value.GetType()))
        Next
        For Each row As Object() In rows
            result.Rows.Add(row.Select(Function(v) If(v, DBNull.Value)).ToArray())
        Next
        Return result
    End Function

    Public Function Lines(report As XtraReport) As String()
        Dim path As String = IO.Path.GetTempFileName()
        Try
            report.ExportToText(path)
            Return File.ReadAllLines(path, Text.Encoding.UTF8)
        Finally
            File.Delete(path)
        End Try
    End Function

    ''' <summary>The texts of a printed line.</summary>
    Public Function Cells(line As String) As String()
        Return line.Split(ControlChars.Tab)
    End Function

    Public Sub UseSchoolHeaders()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        ReportModel2.Tieu_de_ten_bo = "BỘ GIÁO DỤC VÀ ĐÀO TẠO"
        ReportModel2.Tieu_de_ten_truong = "Trường Đại học Mẫu"
        ReportModel2.Tieu_de_noi_ki = "Bình Định"
        ReportModel2.Tieu_de_nguoi_ki1 = "Nguyễn Văn An"
        ReportModel2.Tieu_de_nguoi_ki3 = "Trần Thị Bình"
        ReportModel2.Tieu_de_chuc_danh1 = "HIỆU TRƯỞNG"
    End Sub
End Module
