<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptDonXinNghi
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Tieu_de_ten_bo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_ten_truong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_bao_cao = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ho_ten = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ma_sv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ten_lop = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Ly_do = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tu_ngay = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Den_ngay = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 100.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_ten_bo, Me.Tieu_de_ten_truong, Me.Tieu_de_bao_cao})
        Me.ReportHeader.HeightF = 110.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.Ho_ten, Me.XrLabel2, Me.Ma_sv, Me.XrLabel3, Me.Ten_lop, Me.XrLabel4, Me.Ly_do, Me.XrLabel5, Me.Tu_ngay, Me.XrLabel6, Me.Den_ngay})
        Me.Detail.HeightF = 135.0!
        Me.Detail.Name = "Detail"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Tieu_de_ten_bo
        '
        Me.Tieu_de_ten_bo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Tieu_de_ten_bo.Name = "Tieu_de_ten_bo"
        Me.Tieu_de_ten_bo.SizeF = New System.Drawing.SizeF(350.0!, 25.0!)
        '
        'Tieu_de_ten_truong
        '
        Me.Tieu_de_ten_truong.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.Tieu_de_ten_truong.Name = "Tieu_de_ten_truong"
        Me.Tieu_de_ten_truong.SizeF = New System.Drawing.SizeF(350.0!, 25.0!)
        '
        'Tieu_de_bao_cao
        '
        Me.Tieu_de_bao_cao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 70.0!)
        Me.Tieu_de_bao_cao.Name = "Tieu_de_bao_cao"
        Me.Tieu_de_bao_cao.SizeF = New System.Drawing.SizeF(650.0!, 25.0!)
        Me.Tieu_de_bao_cao.Text = "ĐƠN XIN NGHỈ HỌC"
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(150.0!, 25.0!)
        Me.XrLabel1.Text = "Họ và tên:"
        '
        'Ho_ten
        '
        Me.Ho_ten.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 0.0!)
        Me.Ho_ten.Name = "Ho_ten"
        Me.Ho_ten.SizeF = New System.Drawing.SizeF(500.0!, 25.0!)
        '
        'XrLabel2
        '
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(150.0!, 25.0!)
        Me.XrLabel2.Text = "Mã sinh viên:"
        '
        'Ma_sv
        '
        Me.Ma_sv.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 25.0!)
        Me.Ma_sv.Name = "Ma_sv"
        Me.Ma_sv.SizeF = New System.Drawing.SizeF(500.0!, 25.0!)
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(150.0!, 25.0!)
        Me.XrLabel3.Text = "Lớp:"
        '
        'Ten_lop
        '
        Me.Ten_lop.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 50.0!)
        Me.Ten_lop.Name = "Ten_lop"
        Me.Ten_lop.SizeF = New System.Drawing.SizeF(500.0!, 25.0!)
        '
        'XrLabel4
        '
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(150.0!, 25.0!)
        Me.XrLabel4.Text = "Lý do:"
        '
        'Ly_do
        '
        Me.Ly_do.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 75.0!)
        Me.Ly_do.Name = "Ly_do"
        Me.Ly_do.SizeF = New System.Drawing.SizeF(500.0!, 25.0!)
        '
        'XrLabel5
        '
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(150.0!, 25.0!)
        Me.XrLabel5.Text = "Từ ngày:"
        '
        'Tu_ngay
        '
        Me.Tu_ngay.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 100.0!)
        Me.Tu_ngay.Name = "Tu_ngay"
        Me.Tu_ngay.SizeF = New System.Drawing.SizeF(175.0!, 25.0!)
        '
        'XrLabel6
        '
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(325.0!, 100.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(150.0!, 25.0!)
        Me.XrLabel6.Text = "Đến ngày:"
        '
        'Den_ngay
        '
        Me.Den_ngay.LocationFloat = New DevExpress.Utils.PointFloat(475.0!, 100.0!)
        Me.Den_ngay.Name = "Den_ngay"
        Me.Den_ngay.SizeF = New System.Drawing.SizeF(175.0!, 25.0!)
        '
        'rptDonXinNghi
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.Detail, Me.BottomMargin})
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.Margins = New System.Drawing.Printing.Margins(100, 77, 100, 100)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_bao_cao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ly_do As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tu_ngay As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Den_ngay As DevExpress.XtraReports.UI.XRLabel
End Class
