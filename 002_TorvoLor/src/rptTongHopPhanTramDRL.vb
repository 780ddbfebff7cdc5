' Fills a DevExpress report from a DataTable whose rows carry Hoc_ky plus the SL_1 to SL_7 and
' XL_1 to XL_7 columns. The constructor writes a place-and-date line and copies the signer caption
' and name from ReportModel2. It then sets the two titles and the data source before binding each
' cell. The second title is upper-cased just before printing.
Imports DevExpress.XtraReports.UI
Public Class rptTongHopPhanTramDRL

    Sub New(ByVal dt As DataTable, ByVal tieuDe As String, ByVal tieuDe2 As String)
        InitializeComponent()
        ' Pads a single-digit day or month with a leading zero, so 5 March prints as 05 and 03.
        Dim ngay As String = IIf(DateTime.Now.Day < 10, "0" + DateTime.Now.Day.ToString, DateTime.Now.Day.ToString)
        Dim thang As String = IIf(DateTime.Now.Month < 10, "0" + DateTime.Now.Month.ToString, DateTime.Now.Month.ToString)
        Tieu_de_noi_ky.Text = "Bình Định, ngày " + ngay + " tháng " + thang + " năm " + CStr(DateTime.Now.Year)

        Tieu_de_chuc_danh1.Text = ReportModel2.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel2.Tieu_de_nguoi_ki1

        ' DataSource must be set before Binding runs, because every binding there is built on it.
        DataSource = dt
        Tieu_de.Text = tieuDe
        Tieu_de_2.Text = tieuDe2
        Binding()
    End Sub

    Private Sub Binding()

        Hoc_ky.DataBindings.Add("Text", DataSource, "Hoc_ky")

        SLSX.DataBindings.Add("Text", DataSource, "SL_1")
        SLKha.DataBindings.Add("Text", DataSource, "SL_3")
        SLTot.DataBindings.Add("Text", DataSource, "SL_2")
        SLKem.DataBindings.Add("Text", DataSource, "SL_7")
        SLTBK.DataBindings.Add("Text", DataSource, "SL_4")
        SLYeu.DataBindings.Add("Text", DataSource, "SL_6")
        SLTB.DataBindings.Add("Text", DataSource, "SL_5")

        TLXS.DataBindings.Add("Text", DataSource, "XL_1")
        TLTot.DataBindings.Add("Text", DataSource, "XL_2")
        TLKha.DataBindings.Add("Text", DataSource, "XL_3")
        TLTB.DataBindings.Add("Text", DataSource, "XL_5")
        TLTBK.DataBindings.Add("Text", DataSource, "XL_4")
        TLYeu.DataBindings.Add("Text", DataSource, "XL_6")
        TLKem.DataBindings.Add("Text", DataSource, "XL_7")
    End Sub
    ''' <summary>
    ''' Upper-cases the second title at print time, whatever case the caller passed in.
    ''' </summary>
    Private Sub Tieu_de_2_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Tieu_de_2.BeforePrint
        Try
            Tieu_de_2.Text = Tieu_de_2.Text.ToUpper

        Catch ex As Exception

        End Try
    End Sub
End Class
