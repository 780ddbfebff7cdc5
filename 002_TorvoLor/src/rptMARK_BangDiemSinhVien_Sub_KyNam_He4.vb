''' <summary>
''' Report layout whose binding method attaches each detail, header and footer control's Text to a
''' same-named or mapped column of the report's DataSource. Bindings take Me.DataSource at call
''' time, so binding should run after the data source is assigned.
''' </summary>
Public Class rptMARK_BangDiemSinhVien_Sub_KyNam_He4
    Dim count As Int32 = 0
    Public Sub binding()
        TT.DataBindings.Add("Text", Me.DataSource, "TT")
        Ky_hieu.DataBindings.Add("Text", Me.DataSource, "Ky_hieu")
        Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        So_hoc_trinh.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh")
        Nhom.DataBindings.Add("Text", Me.DataSource, "Nhom")
        Ty_le.DataBindings.Add("Text", Me.DataSource, "Ty_le")
        ' Score columns use the numeric format with one decimal, so a value of 8 shows as "8.0".
        X.DataBindings.Add("Text", Me.DataSource, "Diem", "{0:n1}")
        Y1.DataBindings.Add("Text", Me.DataSource, "DiemThi_L1", "{0:n1}")
        Z1.DataBindings.Add("Text", Me.DataSource, "TBCHT_L1", "{0:n1}")
        Y2.DataBindings.Add("Text", Me.DataSource, "DiemThi_L2", "{0:n1}")
        Z2.DataBindings.Add("Text", Me.DataSource, "TBCHT_L2", "{0:n1}")
        Z.DataBindings.Add("Text", Me.DataSource, "TBCHT_Max", "{0:n1}")
        Diem_so_max.DataBindings.Add("Text", Me.DataSource, "Diem_so_max", "{0:n1}")
        ' The header and footer labels take their text from row columns too.
        Header_ky.DataBindings.Add("Text", Me.DataSource, "ThongTin_Ky")
        Footer_ky.DataBindings.Add("Text", Me.DataSource, "ThongTin_Diem")
    End Sub
End Class
