' Builds a DevExpress report from a DataView whose rows carry So_luong and seven rating counts
' (SX, Tot, Kha, TBK, TB, Yeu, Kem), with header text filled in by the constructor and every cell
' bound to a column by Binding. The percentage cells get their text from SummaryGetResult
' handlers, which divide a rating count by a running So_luong total. Two separate counter sets
' feed them. PK's row and reset events fill the first set for the P cells, and PKemTT's events
' fill the TT set for the PTT cells. The P and PTT percentages are right only when PK and PKemTT
' summarise the same rows as the cells that show them.
Imports System.Drawing.Printing

Public Class GALRARO_ThongKeDanhGiaRenLuyenTheoKhoa
    ''' <summary>
    ''' Running totals for the first percentage set: Tong sums So_luong and each m-field sums its
    ''' matching rating column. PK_SummaryRowChanged adds to them and PK_SummaryReset zeroes them.
    ''' </summary>
    Dim Tong As Integer = 0
    Dim mSX As Integer = 0
    Dim mTot As Integer = 0
    Dim mKha As Integer = 0
    Dim mTBK As Integer = 0
    Dim mTB As Integer = 0
    Dim mYeu As Integer = 0
    Dim mKem As Integer = 0

    ''' <summary>
    ''' Same layout as the fields above, but only PKemTT's row-changed and reset handlers touch
    ''' these, so the two sets never mix.
    ''' </summary>
    Dim TongTT As Integer = 0
    Dim mSXTT As Integer = 0
    Dim mTotTT As Integer = 0
    Dim mKhaTT As Integer = 0
    Dim mTBKTT As Integer = 0
    Dim mTBTT As Integer = 0
    Dim mYeuTT As Integer = 0
    Dim mKemTT As Integer = 0


    Public Sub New(ByVal dv As DataView, Optional ByVal mHocKyNamHoc As String = "")
        MyBase.New()
        InitializeComponent()

        ' DataSource has to be set before Binding runs, because every binding added there takes
        ' Me.DataSource as its source.
        Me.DataSource = dv
        Tieu_de_ten_bo.Text = ReportModel2.Tieu_de_ten_bo.ToUpper
        Tieu_de_ten_truong.Text = ReportModel2.Tieu_de_ten_truong.ToUpper
        ' DataView.Count counts only the rows visible through the view's current filter, not every
        ' row of the underlying table.
        XS.Text = "Tổng số: " & dv.Count
        ' The date is built from separate day, month and year numbers with no zero padding, so the
        ' 5th of March prints "ngày 5 tháng 3".
        tableCell2.Text = "Bình Định, ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        ' Chr(13) & Chr(10) breaks the label onto a second line. An empty mHocKyNamHoc leaves only
        ' the dash and spaces before the closing text.
        XrLabel3.Text = "− Căn cứ vào bảng tổng hợp rèn luyện từng Khoa." & Chr(13) & Chr(10) & "Phòng công tác HSSV tổng hợp kết quả rèn luyện HSSV theo từng khoa -  " & mHocKyNamHoc & " trình hội đồng xét rèn luyện như sau:"
        HocKy_NamHoc.Text = mHocKyNamHoc
        Binding()
    End Sub

    ''' <summary>
    ''' Binds each cell's Text to a column by name in five groups: detail cells, S cells, P cells,
    ''' STT cells and PTT cells. The P and PTT cells are bound so that a summary runs over them, but
    ''' their printed text comes from the SummaryGetResult handlers, which set e.Handled.
    ''' </summary>
    Sub Binding()
        Me.Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ma_lop")
        Me.So_luong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        Me.Tot.DataBindings.Add("Text", Me.DataSource, "Tot")
        Me.XS.DataBindings.Add("Text", Me.DataSource, "SX")
        Me.TBK.DataBindings.Add("Text", Me.DataSource, "TBK")
        Me.TB.DataBindings.Add("Text", Me.DataSource, "TB")
        Me.Kha.DataBindings.Add("Text", Me.DataSource, "Kha")
        Me.Kem.DataBindings.Add("Text", Me.DataSource, "Kem")
        Me.Yeu.DataBindings.Add("Text", Me.DataSource, "Yeu")

        Me.SSoluong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        Me.STot.DataBindings.Add("Text", Me.DataSource, "Tot")
        Me.SXS.DataBindings.Add("Text", Me.DataSource, "SX")
        Me.STBK.DataBindings.Add("Text", Me.DataSource, "TBK")
        Me.STB.DataBindings.Add("Text", Me.DataSource, "TB")
        Me.SKha.DataBindings.Add("Text", Me.DataSource, "Kha")
        Me.SK.DataBindings.Add("Text", Me.DataSource, "Kem")
        Me.SY.DataBindings.Add("Text", Me.DataSource, "Yeu")

        Me.PTot.DataBindings.Add("Text", Me.DataSource, "Tot")
        Me.PXS.DataBindings.Add("Text", Me.DataSource, "SX")
        Me.PTBK.DataBindings.Add("Text", Me.DataSource, "TBK")
        Me.PTB.DataBindings.Add("Text", Me.DataSource, "TB")
        Me.PKha.DataBindings.Add("Text", Me.DataSource, "Kha")
        Me.PK.DataBindings.Add("Text", Me.DataSource, "Kem")
        Me.PY.DataBindings.Add("Text", Me.DataSource, "Yeu")

        Me.STongTT.DataBindings.Add("Text", Me.DataSource, "So_luong")
        Me.STotTT.DataBindings.Add("Text", Me.DataSource, "Tot")
        Me.SXSTT.DataBindings.Add("Text", Me.DataSource, "SX")
        Me.STBKTT.DataBindings.Add("Text", Me.DataSource, "TBK")
        Me.STBTT.DataBindings.Add("Text", Me.DataSource, "TB")
        Me.SKhaTT.DataBindings.Add("Text", Me.DataSource, "Kha")
        Me.SKemTT.DataBindings.Add("Text", Me.DataSource, "Kem")
        Me.SYeuTT.DataBindings.Add("Text", Me.DataSource, "Yeu")

        Me.PTotTT.DataBindings.Add("Text", Me.DataSource, "Tot")
        Me.PXSTT.DataBindings.Add("Text", Me.DataSource, "SX")
        Me.PTBKTT.DataBindings.Add("Text", Me.DataSource, "TBK")
        Me.PTBTT.DataBindings.Add("Text", Me.DataSource, "TB")
        Me.PKhaTT.DataBindings.Add("Text", Me.DataSource, "Kha")
        Me.PKemTT.DataBindings.Add("Text", Me.DataSource, "Kem")
        Me.PYeuTT.DataBindings.Add("Text", Me.DataSource, "Yeu")
    End Sub

    ''' <summary>
    ''' Percentage of SX within the running total, rounded to two decimals. For example, mSX = 3 and
    ''' Tong = 8 give 3 / 8 * 100 = 37.5, printed as "37.5%".
    ''' </summary>
    Private Sub PXS_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PXS.SummaryGetResult

        Dim f As Double
        f = 0
        ' Both counts must be positive, otherwise f stays 0. This avoids the Infinity or NaN that
        ' Double division by a zero Tong would give, and turns negative counts into "0%".
        If mSX > 0 And Tong > 0 Then
            f = Math.Round(mSX / Tong * 100, 2)
        End If
        ' Double.ToString follows the current culture, so the decimal separator may print as a
        ' comma.
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PTot_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTot.SummaryGetResult

        Dim f As Double
        f = 0
        ' Same formula as PXS, with mTot over Tong.
        If mTot > 0 And Tong > 0 Then
            f = Math.Round(mTot / Tong * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PKha_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PKha.SummaryGetResult

        Dim f As Double
        f = 0
        If mKha > 0 And Tong > 0 Then
            f = Math.Round(mKha / Tong * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PTBK_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTBK.SummaryGetResult

        Dim f As Double
        f = 0
        ' For example, mTBK = 7 and Tong = 30 give 23.333…, which rounds to "23.33%".
        If mTBK > 0 And Tong > 0 Then
            f = Math.Round(mTBK / Tong * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PTB_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTB.SummaryGetResult

        Dim f As Double
        f = 0
        If mTB > 0 And Tong > 0 Then
            f = Math.Round(mTB / Tong * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PY_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PY.SummaryGetResult

        Dim f As Double
        f = 0
        If mYeu > 0 And Tong > 0 Then
            f = Math.Round(mYeu / Tong * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PK_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PK.SummaryGetResult

        Dim f As Double
        f = 0
        ' mKem and Tong are the same fields PK_SummaryRowChanged fills. For example, 1 of 20 gives
        ' "5%".
        If mKem > 0 And Tong > 0 Then
            f = Math.Round(mKem / Tong * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    ''' <summary>
    ''' This handler is the only one that feeds the first counter set, so the PXS, PTot, PKha, PTBK,
    ''' PTB and PY percentages all read values gathered here. Each call adds the current row's seven
    ''' rating counts and its So_luong.
    ''' </summary>
    Private Sub PK_SummaryRowChanged(sender As Object, e As EventArgs) Handles PK.SummaryRowChanged
        ' GetCurrentColumnValue returns an Object that is converted implicitly to Integer. A
        ' DBNull or non-numeric value throws instead of counting as zero.
        Dim nKem As Integer = Me.GetCurrentColumnValue("Kem")
        mKem += nKem

        Dim nYeu As Integer = Me.GetCurrentColumnValue("Yeu")
        mYeu += nYeu

        Dim nTB As Integer = Me.GetCurrentColumnValue("TB")
        mTB += nTB
        Dim nTBK As Integer = Me.GetCurrentColumnValue("TBK")
        mTBK += nTBK


        Dim nKha As Integer = Me.GetCurrentColumnValue("Kha")
        mKha += nKha

        Dim nTot As Integer = Me.GetCurrentColumnValue("Tot")
        mTot += nTot

        Dim nSX As Integer = Me.GetCurrentColumnValue("SX")
        mSX += nSX

        ' Tong is built from So_luong rather than from the sum of the seven ratings, so the
        ' percentages need not add up to 100.
        Dim nTong As Integer = Me.GetCurrentColumnValue("So_luong")
        Tong += nTong
    End Sub

    ''' <summary>
    ''' Zeroes all eight first-set counters whenever PK's summary restarts, so counts from one
    ''' summary range do not carry into the next. The TT counters are left untouched.
    ''' </summary>
    Private Sub PK_SummaryReset(sender As Object, e As EventArgs) Handles PK.SummaryReset
        Tong = 0
        mSX = 0
        mKha = 0
        mTBK = 0
        mTB = 0
        mYeu = 0
        mKem = 0
        mTot = 0
    End Sub

    ''' <summary>
    ''' Same formula as the handlers above, but over the TT counters. For example, mSXTT = 12 and
    ''' TongTT = 40 give "30%".
    ''' </summary>
    Private Sub PXSTT_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PXSTT.SummaryGetResult

        Dim f As Double
        f = 0
        If mSXTT > 0 And TongTT > 0 Then
            f = Math.Round(mSXTT / TongTT * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PTotTT_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTotTT.SummaryGetResult

        Dim f As Double
        f = 0
        If mTotTT > 0 And TongTT > 0 Then
            f = Math.Round(mTotTT / TongTT * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PKhaTT_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PKhaTT.SummaryGetResult

        Dim f As Double
        f = 0
        If mKhaTT > 0 And TongTT > 0 Then
            f = Math.Round(mKhaTT / TongTT * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PTBKTT_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTBKTT.SummaryGetResult

        Dim f As Double
        f = 0
        If mTBKTT > 0 And TongTT > 0 Then
            f = Math.Round(mTBKTT / TongTT * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PTBTT_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PTBTT.SummaryGetResult

        Dim f As Double
        f = 0
        If mTBTT > 0 And TongTT > 0 Then
            f = Math.Round(mTBTT / TongTT * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PYeuTT_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PYeuTT.SummaryGetResult

        Dim f As Double
        f = 0
        If mYeuTT > 0 And TongTT > 0 Then
            f = Math.Round(mYeuTT / TongTT * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    Private Sub PKemTT_SummaryGetResult(sender As Object, e As DevExpress.XtraReports.UI.SummaryGetResultEventArgs) Handles PKemTT.SummaryGetResult

        Dim f As Double
        f = 0
        If mKemTT > 0 And TongTT > 0 Then
            f = Math.Round(mKemTT / TongTT * 100, 2)
        End If
        e.Result = f.ToString & "%"
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Mirrors PK_SummaryRowChanged into the TT counters. The PTT cells depend on this handler
    ''' alone, and the same Integer conversion of each column value applies.
    ''' </summary>
    Private Sub PKemTT_SummaryRowChanged(sender As Object, e As EventArgs) Handles PKemTT.SummaryRowChanged
        Dim nKem As Integer = Me.GetCurrentColumnValue("Kem")
        mKemTT += nKem

        Dim nYeu As Integer = Me.GetCurrentColumnValue("Yeu")
        mYeuTT += nYeu

        Dim nTB As Integer = Me.GetCurrentColumnValue("TB")
        mTBTT += nTB
        Dim nTBK As Integer = Me.GetCurrentColumnValue("TBK")
        mTBKTT += nTBK


        Dim nKha As Integer = Me.GetCurrentColumnValue("Kha")
        mKhaTT += nKha

        Dim nTot As Integer = Me.GetCurrentColumnValue("Tot")
        mTotTT += nTot

        Dim nSX As Integer = Me.GetCurrentColumnValue("SX")
        mSXTT += nSX

        Dim nTong As Integer = Me.GetCurrentColumnValue("So_luong")
        TongTT += nTong
    End Sub

    ''' <summary>
    ''' PKemTT's summary runs over the whole report in the designer, so these counters start once
    ''' and total every row.
    ''' </summary>
    Private Sub PKemTT_SummaryReset(sender As Object, e As EventArgs) Handles PKemTT.SummaryReset
        ' Clears the total and all seven rating counters together, so a percentage never divides a
        ' fresh count by an old total.
        TongTT = 0
        mSXTT = 0
        mKhaTT = 0
        mTBKTT = 0
        mTBTT = 0
        mYeuTT = 0
        mKemTT = 0
        mTotTT = 0
    End Sub

End Class
