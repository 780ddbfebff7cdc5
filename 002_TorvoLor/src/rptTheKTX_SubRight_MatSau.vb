''' <summary>
''' Stores a signing date, then binds the date field through AddDataBinding and the class, course,
''' major and faculty labels to DataSource columns.
''' </summary>
Public Class rptTheKTX_SubRight_MatSau
    Private _ngayKy As String

    Public Sub setNgayKi(ByVal ngayKi As String)
        Me._ngayKy = ngayKi
    End Sub

    Public Sub Binding()
        ' Reads _ngayKy, so setNgayKi must be called before Binding.
        AddDataBinding(Me.Ngay_ky, Me.DataSource, Me._ngayKy, "Ngay_ky", "")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
    End Sub
End Class
