Namespace Global.ESS.Bussines
    ''' <summary>
    ''' The header texts that every report shares, set once by the host program, and the date
    ''' line that follows the place name where a report is signed.
    ''' </summary>
    Public Module ReportModel2
        Public Tieu_de_ten_bo As String = ""
        Public Tieu_de_ten_truong As String = ""
        Public Tieu_de_noi_ki As String = ""
        Public Tieu_de_nguoi_ki1 As String = ""
        Public Tieu_de_nguoi_ki3 As String = ""
        Public Tieu_de_chuc_danh1 As String = ""

        ''' <summary>Today as ", ngày dd tháng MM năm yyyy", to follow Tieu_de_noi_ki.</summary>
        Public Function GetReportDate() As String
            Return ", ngày " & Date.Now.ToString("dd") & " tháng " & Date.Now.ToString("MM") & " năm " & Date.Now.Year
        End Function
    End Module
End Namespace
