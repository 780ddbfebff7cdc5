' Prints the records of one DataView in two columns by splitting the view at a midpoint and giving
' each half to a subreport. The constructor stores the view, a signing-date string and two
' offsets. The top offset sets the margin at once, and the left offset positions the subreports
' when they print. Each BeforePrint handler recomputes the same midpoint, copies its half into a
' new DataTable, and passes that table and the date string to its subreport. Rows before the
' midpoint go to XrSubreport2 and the rest go to XrSubreport1.
Imports DevExpress.XtraReports.UI

Public Class rptTheKTX_MatSau
    ''' <summary>
    ''' Both handlers read this view, so the two halves only stay complementary while its row count
    ''' and order don't change between the two prints.
    ''' </summary>
    Dim dvSub As DataView
    Dim ngayKy As String
    Dim LS As Double = 0
    Dim HS As Double = 0

    Public Sub New(ByVal dv As DataView, ByVal ngayKy As String, Optional ByVal mLS As Double = 0, Optional ByVal mHS As Double = 0)

        ' This call is required by the designer.
        InitializeComponent()
        dvSub = dv

        Me.DataSource = dv
        LS = mLS
        HS = mHS
        ' HS is applied only here, while LS is applied later in each BeforePrint handler.
        Me.TopMargin.HeightF = HS
        Me.ngayKy = ngayKy
    End Sub

    Private Sub XrSubreport1_BeforePrint_1(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Me.XrSubreport1.LeftF = LS
        Dim report_trai As rptTheKTX_SubLeft_MatSau
        ' The subreport source set in the designer is used as this type, so it must actually be an
        ' rptTheKTX_SubLeft_MatSau.
        report_trai = Me.XrSubreport1.ReportSource

        Dim dt As New DataTable
        dt.Columns.Add("Ho_ten", GetType(String))
        dt.Columns.Add("Ngay_sinh", GetType(String))
        dt.Columns.Add("Ten_lop", GetType(String))
        dt.Columns.Add("Dia_chi_tt", GetType(String))
        dt.Columns.Add("Ten_nganh", GetType(String))
        dt.Columns.Add("Ten_khoa", GetType(String))
        ' Anh is typed Object so the image value passes through without conversion.
        dt.Columns.Add("Anh", GetType(Object))
        dt.Columns.Add("Khoa_hoc", GetType(String))
        dt.Columns.Add("Ma_sv", GetType(String))
        Dim vitri As Integer = 0
        Dim dem As Integer = dvSub.Count
        If dem Mod 2 = 0 Then
            ' The tiny addend makes a .5 result round up instead of to even. For example, 5 rows
            ' give 2.50000001, which rounds to 3, while 4 rows give 2. With 0 rows the result is
            ' 0.
            vitri = Math.Round(dem / 2 + 0.00000001, 0)
        Else
            vitri = Math.Round(dem / 2 + 0.00000001, 0)
        End If

        If dvSub.Count > 0 Then
            ' This subreport gets the second half: indices 3 and 4 of 5 rows, or 2 and 3 of 4
            ' rows.
            For i As Integer = vitri To dem - 1
                Dim dr As DataRow
                dr = dt.NewRow
                dr("Ho_ten") = dvSub(i)("Ho_ten").ToString
                ' Empty source values are skipped, so those columns stay DBNull rather than
                ' holding an empty string. Ho_ten is the exception and is always copied as text.
                If dvSub(i)("Ngay_sinh").ToString <> "" Then
                    dr("Ngay_sinh") = Format(dvSub(i)("Ngay_sinh"), "dd/MM/yyyy")
                End If
                If dvSub(i)("Ten_lop").ToString <> "" Then
                    dr("Ten_lop") = dvSub(i)("Ten_lop").ToString
                End If
                If dvSub(i)("Khoa_hoc").ToString <> "" Then
                    dr("Khoa_hoc") = dvSub(i)("Khoa_hoc")
                End If
                If dvSub(i)("Dia_chi_tt").ToString <> "" Then
                    dr("Dia_chi_tt") = dvSub(i)("Dia_chi_tt")
                End If
                If dvSub(i)("Ten_khoa").ToString <> "" Then
                    dr("Ten_khoa") = dvSub(i)("Ten_khoa")
                End If
                If dvSub(i)("Ma_sv").ToString <> "" Then
                    dr("Ma_sv") = dvSub(i)("Ma_sv")
                End If

                dr("Anh") = dvSub(i)("Anh")
                If dvSub(i)("Ten_nganh").ToString <> "" Then
                    dr("Ten_nganh") = dvSub(i)("Ten_nganh")
                End If
                dt.Rows.Add(dr)
            Next i
        End If


        ' The data source and the date are set before Binding is called on the subreport.
        report_trai.DataSource = dt.DefaultView
        report_trai.setNgayKi(Me.ngayKy)
        report_trai.Binding()
    End Sub

    Private Sub XrSubreport2_BeforePrint_1(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim report_phai As rptTheKTX_SubRight_MatSau
        ' The right column is placed 400 units from the left column's LS, whichever handler runs
        ' first.
        Me.XrSubreport2.LeftF = LS + 400
        report_phai = Me.XrSubreport2.ReportSource

        Dim dt As New DataTable
        dt.Columns.Add("Ho_ten", GetType(String))
        dt.Columns.Add("Ngay_sinh", GetType(String))
        dt.Columns.Add("Ten_lop", GetType(String))
        dt.Columns.Add("Dia_chi_tt", GetType(String))
        dt.Columns.Add("Ten_nganh", GetType(String))
        dt.Columns.Add("Ten_khoa", GetType(String))
        dt.Columns.Add("Anh", GetType(Object))
        dt.Columns.Add("Khoa_hoc", GetType(String))
        dt.Columns.Add("Ma_sv", GetType(String))

        Dim vitri As Integer = 0
        Dim dem As Integer = dvSub.Count
        If dem Mod 2 = 0 Then
            vitri = Math.Round(dem / 2 + 0.00000001, 0)
        Else
            vitri = Math.Round(dem / 2 + 0.00000001, 0)
        End If

        If dvSub.Count > 0 Then
            ' This subreport gets the first half: indices 0 to 2 of 5 rows, so it holds one row
            ' more than the left when the count is odd.
            For i As Integer = 0 To vitri - 1
                Dim dr As DataRow
                dr = dt.NewRow
                dr("Ho_ten") = dvSub(i)("Ho_ten").ToString
                If dvSub(i)("Ngay_sinh").ToString <> "" Then
                    dr("Ngay_sinh") = Format(dvSub(i)("Ngay_sinh"), "dd/MM/yyyy")
                End If
                If dvSub(i)("Ten_lop").ToString <> "" Then
                    dr("Ten_lop") = dvSub(i)("Ten_lop").ToString
                End If
                If dvSub(i)("Khoa_hoc").ToString <> "" Then
                    dr("Khoa_hoc") = dvSub(i)("Khoa_hoc")
                End If
                If dvSub(i)("Dia_chi_tt").ToString <> "" Then
                    dr("Dia_chi_tt") = dvSub(i)("Dia_chi_tt")
                End If
                If dvSub(i)("Ten_khoa").ToString <> "" Then
                    dr("Ten_khoa") = dvSub(i)("Ten_khoa")
                End If
                If dvSub(i)("Ma_sv").ToString <> "" Then
                    dr("Ma_sv") = dvSub(i)("Ma_sv")
                End If

                dr("Anh") = dvSub(i)("Anh")
                If dvSub(i)("Ten_nganh").ToString <> "" Then
                    dr("Ten_nganh") = dvSub(i)("Ten_nganh")
                End If
                dt.Rows.Add(dr)
            Next i
        End If


        report_phai.DataSource = dt.DefaultView
        report_phai.setNgayKi(Me.ngayKy)
        report_phai.Binding()
    End Sub
End Class
