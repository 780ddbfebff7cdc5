<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptMARK_BangDiemSinhVien_Sub_KyNam_He4
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.TT = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ky_hieu = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ten_mon = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Nhom = New DevExpress.XtraReports.UI.XRTableCell()
        Me.So_hoc_trinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Ty_le = New DevExpress.XtraReports.UI.XRTableCell()
        Me.X = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Y1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Z1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Y2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Z2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Z = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Diem_so_max = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Header_ky = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Footer_ky = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Detail.HeightF = 20.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(1.73999!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(772.2722!, 20.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.TT, Me.Ky_hieu, Me.Ten_mon, Me.Nhom, Me.So_hoc_trinh, Me.Ty_le, Me.X, Me.Y1, Me.Z1, Me.Y2, Me.Z2, Me.Z, Me.Diem_so_max})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'TT
        '
        Me.TT.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.TT.Name = "TT"
        Me.TT.StylePriority.UseFont = False
        Me.TT.Text = "TT"
        Me.TT.Weight = 0.05376458208329609R
        '
        'Ky_hieu
        '
        Me.Ky_hieu.Name = "Ky_hieu"
        Me.Ky_hieu.Text = "Ky_hieu"
        Me.Ky_hieu.Weight = 0.13869030004660407R
        '
        'Ten_mon
        '
        Me.Ten_mon.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Ten_mon.Name = "Ten_mon"
        Me.Ten_mon.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Ten_mon.StylePriority.UseFont = False
        Me.Ten_mon.StylePriority.UsePadding = False
        Me.Ten_mon.StylePriority.UseTextAlignment = False
        Me.Ten_mon.Text = "Tên môn"
        Me.Ten_mon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Ten_mon.Weight = 0.6220446291740076R
        '
        'Nhom
        '
        Me.Nhom.Name = "Nhom"
        Me.Nhom.Text = "Nhom"
        Me.Nhom.Weight = 0.07910643250846017R
        '
        'So_hoc_trinh
        '
        Me.So_hoc_trinh.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.So_hoc_trinh.Name = "So_hoc_trinh"
        Me.So_hoc_trinh.StylePriority.UseFont = False
        Me.So_hoc_trinh.Text = "So_hoc_trinh"
        Me.So_hoc_trinh.Weight = 0.06839735409136319R
        '
        'Ty_le
        '
        Me.Ty_le.Name = "Ty_le"
        Me.Ty_le.Text = "Ty_le"
        Me.Ty_le.Weight = 0.06839735021214813R
        '
        'X
        '
        Me.X.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.X.Name = "X"
        Me.X.StylePriority.UseFont = False
        Me.X.Text = "X"
        Me.X.Weight = 0.06839735323539678R
        '
        'Y1
        '
        Me.Y1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Y1.Name = "Y1"
        Me.Y1.StylePriority.UseFont = False
        Me.Y1.Text = "Y1"
        Me.Y1.Weight = 0.06839735214712708R
        '
        'Z1
        '
        Me.Z1.Name = "Z1"
        Me.Z1.Text = "Z1"
        Me.Z1.Weight = 0.06839735408949316R
        '
        'Y2
        '
        Me.Y2.Name = "Y2"
        Me.Y2.Text = "Y2"
        Me.Y2.Weight = 0.06839735380843699R
        '
        'Z2
        '
        Me.Z2.Name = "Z2"
        Me.Z2.Text = "Z2"
        Me.Z2.Weight = 0.068397353808437R
        '
        'Z
        '
        Me.Z.Name = "Z"
        Me.Z.Text = "Z"
        Me.Z.Weight = 0.068397353808437R
        '
        'Diem_so_max
        '
        Me.Diem_so_max.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Diem_so_max.Name = "Diem_so_max"
        Me.Diem_so_max.StylePriority.UseFont = False
        Me.Diem_so_max.Text = "Diem_so_max"
        Me.Diem_so_max.Weight = 0.06839738362731894R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ThongTin_Ky")})
        Me.GroupHeader1.HeightF = 25.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable1
        '
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.73999!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(772.2722!, 25.0!)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Header_ky})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'Header_ky
        '
        Me.Header_ky.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Header_ky.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Header_ky.Name = "Header_ky"
        Me.Header_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.Header_ky.StylePriority.UseBorders = False
        Me.Header_ky.StylePriority.UseFont = False
        Me.Header_ky.StylePriority.UsePadding = False
        Me.Header_ky.StylePriority.UseTextAlignment = False
        Me.Header_ky.Text = "Header_ky"
        Me.Header_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Header_ky.Weight = 3.0R
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.GroupFooter1.HeightF = 25.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable2
        '
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(1.73999!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(772.2722!, 25.0!)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Footer_ky})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'Footer_ky
        '
        Me.Footer_ky.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Footer_ky.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Footer_ky.Multiline = True
        Me.Footer_ky.Name = "Footer_ky"
        Me.Footer_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.Footer_ky.StylePriority.UseBorders = False
        Me.Footer_ky.StylePriority.UseFont = False
        Me.Footer_ky.StylePriority.UsePadding = False
        Me.Footer_ky.StylePriority.UseTextAlignment = False
        Me.Footer_ky.Text = "Footer_ky"
        Me.Footer_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Footer_ky.Weight = 3.0R
        '
        'rptMARK_BangDiemSinhVien_Sub_KyNam_He4
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1})
        Me.Margins = New System.Drawing.Printing.Margins(15, 58, 0, 0)
        Me.Version = "10.1"
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents TT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ten_mon As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_hoc_trinh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents X As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Y1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Diem_so_max As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ky_hieu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Nhom As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ty_le As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Z1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Header_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents Footer_ky As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Y2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Z2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Z As DevExpress.XtraReports.UI.XRTableCell
End Class
