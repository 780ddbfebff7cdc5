<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL))
        Me.Noi_ky = New DevExpress.XtraReports.UI.XRLabel()
        Me.noi_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.Tieu_de_chuc_danh4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ten_sv = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.ngay_thang_nam = New DevExpress.XtraReports.UI.XRLabel()
        Me.label6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.line1 = New DevExpress.XtraReports.UI.XRLine()
        Me.ngay_sinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.label28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.label7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.line2 = New DevExpress.XtraReports.UI.XRLine()
        Me.label8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Tieu_de_nguoi_ky4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Noi_ky
        '
        Me.Noi_ky.Dpi = 254.0!
        Me.Noi_ky.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Italic)
        Me.Noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(939.2705!, 182.5625!)
        Me.Noi_ky.Name = "Noi_ky"
        Me.Noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Noi_ky.ProcessDuplicates = DevExpress.XtraReports.UI.ValueSuppressType.SuppressAndShrink
        Me.Noi_ky.SizeF = New System.Drawing.SizeF(227.5422!, 58.42!)
        Me.Noi_ky.StylePriority.UseFont = False
        Me.Noi_ky.StylePriority.UseTextAlignment = False
        Me.Noi_ky.Text = "Noi_ky"
        Me.Noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'noi_sinh
        '
        Me.noi_sinh.Dpi = 254.0!
        Me.noi_sinh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.noi_sinh.LocationFloat = New DevExpress.Utils.PointFloat(634.9998!, 888.8941!)
        Me.noi_sinh.Multiline = True
        Me.noi_sinh.Name = "noi_sinh"
        Me.noi_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.noi_sinh.SizeF = New System.Drawing.SizeF(944.5624!, 58.41998!)
        Me.noi_sinh.StylePriority.UseFont = False
        Me.noi_sinh.Text = "noi_sinh"
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 196.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'Tieu_de_chuc_danh4
        '
        Me.Tieu_de_chuc_danh4.Dpi = 254.0!
        Me.Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(1013.354!, 96.83743!)
        Me.Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Me.Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF(701.1459!, 58.41999!)
        Me.Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Me.Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_chuc_danh4.Text = "PHÓ GIÁM ĐỐC"
        Me.Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label3
        '
        Me.label3.Dpi = 254.0!
        Me.label3.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 58.41998!)
        Me.label3.Name = "label3"
        Me.label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label3.SizeF = New System.Drawing.SizeF(899.902!, 58.42001!)
        Me.label3.StylePriority.UseFont = False
        Me.label3.StylePriority.UseTextAlignment = False
        Me.label3.Text = "ĐƠN VỊ MẪU"
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label2
        '
        Me.label2.Dpi = 254.0!
        Me.label2.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(899.902!, 0.0!)
        Me.label2.Name = "label2"
        Me.label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label2.SizeF = New System.Drawing.SizeF(972.078!, 58.42!)
        Me.label2.StylePriority.UseFont = False
        Me.label2.StylePriority.UseTextAlignment = False
        Me.label2.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label10
        '
        Me.label10.Dpi = 254.0!
        Me.label10.LocationFloat = New DevExpress.Utils.PointFloat(126.9996!, 801.5816!)
        Me.label10.Name = "label10"
        Me.label10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label10.SizeF = New System.Drawing.SizeF(508.0!, 58.41998!)
        Me.label10.Text = "Sinh (ngày/tháng/năm):"
        '
        'label1
        '
        Me.label1.Dpi = 254.0!
        Me.label1.Font = New System.Drawing.Font("Times New Roman", 13.0!)
        Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.label1.Name = "label1"
        Me.label1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label1.SizeF = New System.Drawing.SizeF(899.902!, 58.42!)
        Me.label1.StylePriority.UseFont = False
        Me.label1.StylePriority.UseTextAlignment = False
        Me.label1.Text = "CƠ QUAN CHỦ QUẢN"
        Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ten_sv
        '
        Me.ten_sv.Dpi = 254.0!
        Me.ten_sv.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.ten_sv.LocationFloat = New DevExpress.Utils.PointFloat(634.9998!, 716.915!)
        Me.ten_sv.Name = "ten_sv"
        Me.ten_sv.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ten_sv.SizeF = New System.Drawing.SizeF(944.5624!, 58.42004!)
        Me.ten_sv.StylePriority.UseFont = False
        Me.ten_sv.Text = "ten_sv"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Tieu_de_nguoi_ky4, Me.Tieu_de_chuc_danh4, Me.label28})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 536.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ngay_thang_nam
        '
        Me.ngay_thang_nam.Dpi = 254.0!
        Me.ngay_thang_nam.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Italic)
        Me.ngay_thang_nam.LocationFloat = New DevExpress.Utils.PointFloat(1166.813!, 182.5625!)
        Me.ngay_thang_nam.Name = "ngay_thang_nam"
        Me.ngay_thang_nam.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ngay_thang_nam.SizeF = New System.Drawing.SizeF(705.1674!, 58.42!)
        Me.ngay_thang_nam.StylePriority.UseFont = False
        Me.ngay_thang_nam.Text = "ngay_thang_nam"
        '
        'label6
        '
        Me.label6.Dpi = 254.0!
        Me.label6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.label6.LocationFloat = New DevExpress.Utils.PointFloat(119.0625!, 571.3941!)
        Me.label6.Name = "label6"
        Me.label6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label6.SizeF = New System.Drawing.SizeF(1651.0!, 58.41992!)
        Me.label6.StylePriority.UseFont = False
        Me.label6.StylePriority.UseTextAlignment = False
        Me.label6.Text = "GIÁM ĐỐC TRƯỜNG MẪU"
        Me.label6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label12
        '
        Me.label12.Dpi = 254.0!
        Me.label12.LocationFloat = New DevExpress.Utils.PointFloat(126.9996!, 888.8941!)
        Me.label12.Name = "label12"
        Me.label12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label12.SizeF = New System.Drawing.SizeF(508.0!, 58.41998!)
        Me.label12.Text = "Tại:"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 444.0!
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 50, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 50, 25, 254.0!)
        Me.Detail.StylePriority.UsePadding = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.noi_sinh, Me.label12, Me.ngay_sinh, Me.label10, Me.ten_sv, Me.label7, Me.label6, Me.label8, Me.ngay_thang_nam, Me.Noi_ky, Me.line2, Me.line1, Me.label5, Me.label4, Me.label3, Me.label2, Me.label1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 947.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'line1
        '
        Me.line1.Dpi = 254.0!
        Me.line1.LineWidth = 3
        Me.line1.LocationFloat = New DevExpress.Utils.PointFloat(1121.833!, 116.8399!)
        Me.line1.Name = "line1"
        Me.line1.SizeF = New System.Drawing.SizeF(521.2291!, 5.080002!)
        '
        'ngay_sinh
        '
        Me.ngay_sinh.Dpi = 254.0!
        Me.ngay_sinh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.ngay_sinh.LocationFloat = New DevExpress.Utils.PointFloat(634.9998!, 801.5816!)
        Me.ngay_sinh.Name = "ngay_sinh"
        Me.ngay_sinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ngay_sinh.SizeF = New System.Drawing.SizeF(944.5624!, 58.41998!)
        Me.ngay_sinh.StylePriority.UseFont = False
        Me.ngay_sinh.Text = "ngay_sinh"
        '
        'label28
        '
        Me.label28.Dpi = 254.0!
        Me.label28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.label28.LocationFloat = New DevExpress.Utils.PointFloat(1010.708!, 25.39993!)
        Me.label28.Name = "label28"
        Me.label28.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label28.SizeF = New System.Drawing.SizeF(701.1459!, 58.42!)
        Me.label28.StylePriority.UseFont = False
        Me.label28.StylePriority.UseTextAlignment = False
        Me.label28.Text = "KT.GIÁM ĐỐC"
        Me.label28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 145.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'label7
        '
        Me.label7.Dpi = 254.0!
        Me.label7.LocationFloat = New DevExpress.Utils.PointFloat(126.9996!, 716.915!)
        Me.label7.Name = "label7"
        Me.label7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label7.SizeF = New System.Drawing.SizeF(508.0!, 58.42004!)
        Me.label7.Text = "Chứng nhận:"
        '
        'line2
        '
        Me.line2.Dpi = 254.0!
        Me.line2.LineWidth = 3
        Me.line2.LocationFloat = New DevExpress.Utils.PointFloat(193.1458!, 182.5625!)
        Me.line2.Name = "line2"
        Me.line2.SizeF = New System.Drawing.SizeF(568.854!, 5.080002!)
        '
        'label8
        '
        Me.label8.Dpi = 254.0!
        Me.label8.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold)
        Me.label8.LocationFloat = New DevExpress.Utils.PointFloat(119.0625!, 396.7693!)
        Me.label8.Name = "label8"
        Me.label8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label8.SizeF = New System.Drawing.SizeF(1651.0!, 106.045!)
        Me.label8.StylePriority.UseFont = False
        Me.label8.StylePriority.UseTextAlignment = False
        Me.label8.Text = "GIẤY CHỨNG NHẬN"
        Me.label8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Tieu_de_nguoi_ky4
        '
        Me.Tieu_de_nguoi_ky4.Dpi = 254.0!
        Me.Tieu_de_nguoi_ky4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Tieu_de_nguoi_ky4.LocationFloat = New DevExpress.Utils.PointFloat(1013.354!, 477.52!)
        Me.Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4"
        Me.Tieu_de_nguoi_ky4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Tieu_de_nguoi_ky4.SizeF = New System.Drawing.SizeF(701.1459!, 58.42001!)
        Me.Tieu_de_nguoi_ky4.StylePriority.UseFont = False
        Me.Tieu_de_nguoi_ky4.StylePriority.UseTextAlignment = False
        Me.Tieu_de_nguoi_ky4.Text = "Tieu_de_nguoi_ky4"
        Me.Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label5
        '
        Me.label5.Dpi = 254.0!
        Me.label5.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.label5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 116.8399!)
        Me.label5.Name = "label5"
        Me.label5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label5.SizeF = New System.Drawing.SizeF(921.2794!, 58.41997!)
        Me.label5.StylePriority.UseFont = False
        Me.label5.StylePriority.UseTextAlignment = False
        Me.label5.Text = "TRƯỜNG MẪU"
        Me.label5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label4
        '
        Me.label4.Dpi = 254.0!
        Me.label4.Font = New System.Drawing.Font("Times New Roman", 13.0!, System.Drawing.FontStyle.Bold)
        Me.label4.LocationFloat = New DevExpress.Utils.PointFloat(899.902!, 58.41998!)
        Me.label4.Name = "label4"
        Me.label4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label4.SizeF = New System.Drawing.SizeF(972.078!, 58.42001!)
        Me.label4.StylePriority.UseFont = False
        Me.label4.StylePriority.UseTextAlignment = False
        Me.label4.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.label4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 95.25!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1873.0!, 293.8992!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = resources.GetString("XrLabel1.Text")
        '
        'rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.Detail, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter})
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(142, 61, 196, 145)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "10.1"
        Me.Watermark.Image = CType(resources.GetObject("rpt_GALRARO_GiayChungNhanTaiChuc_ZALNEREL.Watermark.Image"), System.Drawing.Image)
        Me.Watermark.ImageTransparency = 121
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents noi_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ten_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Tieu_de_nguoi_ky4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ngay_thang_nam As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents line2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents line1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents label5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
End Class
