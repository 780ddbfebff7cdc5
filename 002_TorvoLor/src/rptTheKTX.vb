' Lays out a report of cards in two columns from one DataView. The first half of the rows, rounded
' up, goes to a left subreport and the rest goes to a right subreport. The constructor stores the
' view and the offsets. Then each subreport's BeforePrint handler copies its own share of rows
' into a new DataTable and assigns it as that subreport's data source. The handlers share only the
' stored view and the left offset, so they can run in either order.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Public Class rptTheKTX

    ''' <summary>
    ''' Both handlers index into this view by position. They split it at the same boundary,
    ''' ceil(n/2), so no row lands in both columns.
    ''' </summary>
    Dim dvSub As DataView
    ''' <summary>
    ''' LT is read again on every print pass by both handlers. HT is used only once, for the top
    ''' margin.
    ''' </summary>
    Dim LT As Double = 0.0#
    Dim HT As Double = 0.0#
    ''' <summary>
    ''' mLT shifts both card columns sideways and mHT becomes the top margin height, both in the
    ''' report's units. The right column always stands 400 units right of the left one.
    ''' </summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de As String, Optional ByVal mLT As Double = 0.0#, Optional ByVal mHT As Double = 0.0#)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dvSub = dv
        LT = mLT
        HT = mHT
        ' This is set after InitializeComponent, so it replaces whatever height the designer gave
        ' the margin.
        TopMargin.HeightF = HT
        ' Add any initialization after the InitializeComponent() call.
        DataSource = dv
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        XrSubreport1.LeftF = LT
        Dim rp As rptTheKTX_SubLeft = CType(XrSubreport1.ReportSource, rptTheKTX_SubLeft)
        ' The columns are text, except Anh, which is an Object column so the photo passes through
        ' without conversion.
        Dim dt As New DataTable
        dt.Columns.Add("Ho_ten", GetType(System.String))
        dt.Columns.Add("Ngay_sinh", GetType(System.String))
        dt.Columns.Add("Ten_lop", GetType(System.String))
        dt.Columns.Add("Dia_chi_tt", GetType(String))
        dt.Columns.Add("Ten_nganh", GetType(String))
        dt.Columns.Add("Ten_khoa", GetType(String))
        dt.Columns.Add("Anh", GetType(Object))
        dt.Columns.Add("Khoa_hoc", GetType(String))
        dt.Columns.Add("Ma_sv", GetType(String))
        Dim lap_chan_ben_trai As Integer = 0
        Dim tong_dong As Integer = dvSub.Count
        If (tong_dong Mod 2 = 0) Then
            ' Both branches compute the same value. Adding 1e-8 lifts exact halves above .5, so
            ' Math.Round, which rounds halves to even by default, rounds them up. For example, 4
            ' rows give 2, 5 rows give 2.50000001 and round to 3, and 1 row gives 1. The Double
            ' result is converted to Integer on assignment.
            lap_chan_ben_trai = Math.Round(tong_dong / 2 + 0.00000001, 0)
        Else
            lap_chan_ben_trai = Math.Round(tong_dong / 2 + 0.00000001, 0)
        End If
        ' With no rows the loop is skipped and the subreport gets an empty table.
        If (dvSub.Count > 0) Then
            For i As Integer = 0 To lap_chan_ben_trai - 1
                Dim r As DataRow = dt.NewRow
                r("Ho_ten") = dvSub(i).Item("Ho_ten").ToString
                ' A field whose text is empty, DBNull included, is never assigned, so the new row
                ' keeps DBNull there. A present date is stored as dd/MM/yyyy text.
                If (dvSub(i).Item("Ngay_sinh").ToString <> "") Then
                    r("Ngay_sinh") = Format(dvSub(i).Item("Ngay_sinh"), "dd/MM/yyyy")
                End If
                If (dvSub(i).Item("Ten_lop").ToString <> "") Then
                    r("Ten_lop") = dvSub(i).Item("Ten_lop").ToString
                End If
                If (dvSub(i).Item("Khoa_hoc").ToString <> "") Then
                    r("Khoa_hoc") = dvSub(i).Item("Khoa_hoc")
                End If
                If (dvSub(i).Item("Dia_chi_tt").ToString <> "") Then
                    r("Dia_chi_tt") = dvSub(i).Item("Dia_chi_tt")
                End If
                If (dvSub(i).Item("Ten_khoa").ToString <> "") Then
                    r("Ten_khoa") = dvSub(i).Item("Ten_khoa")
                End If
                If (dvSub(i).Item("Ma_sv").ToString <> "") Then
                    r("Ma_sv") = dvSub(i).Item("Ma_sv")
                End If
                ' The photo is copied without the empty check, so a null value carries over as it
                ' is.
                r("Anh") = dvSub(i).Item("Anh")
                If (dvSub(i).Item("Ten_nganh").ToString <> "") Then
                    r("Ten_nganh") = dvSub(i).Item("Ten_nganh")
                End If
                dt.Rows.Add(r)
            Next
        End If
        ' A new table is built on every print pass, so rows never pile up across repeated renders.
        rp.DataSource = dt.DefaultView
        rp.Binding("123")
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        ' Offset from LT, the left column's place, whichever handler runs first, so LT moves both
        ' columns and 400 keeps the gap between them.
        XrSubreport2.LeftF = LT + 400
        Dim rp As rptTheKTX_SubRight = CType(XrSubreport2.ReportSource, rptTheKTX_SubRight)
        Dim dt As New DataTable
        dt.Columns.Add("Ho_ten", GetType(System.String))
        dt.Columns.Add("Ngay_sinh", GetType(System.String))
        dt.Columns.Add("Ten_lop", GetType(System.String))
        dt.Columns.Add("Dia_chi_tt", GetType(String))
        dt.Columns.Add("Ten_nganh", GetType(String))
        dt.Columns.Add("Ten_khoa", GetType(String))
        dt.Columns.Add("Anh", GetType(Object))
        dt.Columns.Add("Khoa_hoc", GetType(String))
        dt.Columns.Add("Ma_sv", GetType(String))
        Dim tong_dong As Integer = dvSub.Count

        Dim lap_chan_ben_phai As Integer = 0
        If (tong_dong Mod 2 = 0) Then
            ' Subtracting 1e-7 keeps exact halves below .5. With 4 rows this gives 2, so the right
            ' column takes indices 2 and 3. With 5 rows, 2.4999999 rounds to 2 and the +1 makes 3,
            ' so it takes indices 3 and 4, starting exactly where the left column stops.
            lap_chan_ben_phai = Math.Round(tong_dong / 2 - 0.0000001, 0)
        Else
            lap_chan_ben_phai = Math.Round(tong_dong / 2 - 0.0000001, 0) + 1
        End If
        If (dvSub.Count > 0) Then
            ' This covers floor(n/2) rows. With 1 row the range runs from 1 to 0 and the loop body
            ' never executes.
            For i As Integer = lap_chan_ben_phai To tong_dong - 1
                Dim r As DataRow = dt.NewRow
                r("Ho_ten") = dvSub(i).Item("Ho_ten").ToString
                If (dvSub(i).Item("Ngay_sinh").ToString <> "") Then
                    r("Ngay_sinh") = Format(dvSub(i).Item("Ngay_sinh"), "dd/MM/yyyy")
                End If
                If (dvSub(i).Item("Ten_lop").ToString <> "") Then
                    r("Ten_lop") = dvSub(i).Item("Ten_lop").ToString
                End If
                If (dvSub(i).Item("Khoa_hoc").ToString <> "") Then
                    r("Khoa_hoc") = dvSub(i).Item("Khoa_hoc")
                End If
                If (dvSub(i).Item("Dia_chi_tt").ToString <> "") Then
                    r("Dia_chi_tt") = dvSub(i).Item("Dia_chi_tt")
                End If
                If (dvSub(i).Item("Ten_khoa").ToString <> "") Then
                    r("Ten_khoa") = dvSub(i).Item("Ten_khoa")
                End If
                If (dvSub(i).Item("Ma_sv").ToString <> "") Then
                    r("Ma_sv") = dvSub(i).Item("Ma_sv")
                End If
                r("Anh") = dvSub(i).Item("Anh")
                If (dvSub(i).Item("Ten_nganh").ToString <> "") Then
                    r("Ten_nganh") = dvSub(i).Item("Ten_nganh")
                End If
                dt.Rows.Add(r)
            Next
        End If
        rp.DataSource = dt.DefaultView

        ' With a single row the right table is empty, so this subreport is hidden after binding
        ' and only the left card shows. Both branches bind, and only the visibility differs.
        If (tong_dong - 1 = 0) Then
            rp.Binding()
            rp.Visible = False
        Else
            rp.Binding()
        End If

    End Sub


End Class
