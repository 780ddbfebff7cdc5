' Binds the report's controls to same-named DataSource columns, except that the photo's Image
' comes from Anh and the title is bound through AddDataBinding.
Imports DevExpress.XtraReports.UI

Public Class rptTheKTX_SubLeft

    Public Sub Binding(Optional tieuDeBC As String = "123")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format string shows the birth date day first, so 5 March 2001 prints as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        image_SV.DataBindings.Add("Image", DataSource, "Anh")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Dia_chi_tt.DataBindings.Add("Text", DataSource, "Dia_chi_tt")
        AddDataBinding(Tieu_de_bao_cao, DataSource, tieuDeBC, "Tieu_de_bao_cao", "")

    End Sub

End Class
