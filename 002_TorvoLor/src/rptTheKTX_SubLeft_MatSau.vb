' Holds a date string set from outside and binds the report's text controls to the data source's
' class, course, major and faculty fields.
Imports ESS.Objects
Public Class rptTheKTX_SubLeft_MatSau
    Dim _ngayKy As String
    Public Sub setNgayKi(ngayKi As String)
        _ngayKy = ngayKi
    End Sub
    Public Sub Binding()
        ' Call setNgayKi before Binding, because _ngayKy is read here when the bindings are made.
        AddDataBinding(Ngay_ky, Me.DataSource, _ngayKy, "Ngay_ky", "")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
    End Sub
End Class
