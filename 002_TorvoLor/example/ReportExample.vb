Imports System.Configuration
Imports System.Reflection
Imports DevExpress.XtraReports.UI
Imports ESS.Bussines

''' <summary>
''' Does a host program's part for one report of TorvoLor: builds it from a data file and the
''' texts its constructor takes, and writes what it prints to a text file.
''' Usage: ReportExample ReportClass data.xml|- output.txt [text ...]
''' The data file is a DataSet XML file with its schema; its tables go, in order, to the
''' constructor's DataView and DataTable parameters, and the texts to the others. A report whose
''' constructor takes no table gets the first table as DataSource, then its binding().
''' </summary>
Module ReportExample
    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("Usage: ReportExample ReportClass data.xml|- output.txt [text ...]")
            Return 2
        End If
        Dim settings = ConfigurationManager.AppSettings
        ReportModel2.Tieu_de_ten_bo = settings("Tieu_de_ten_bo")
        ReportModel2.Tieu_de_ten_truong = settings("Tieu_de_ten_truong")
        ReportModel2.Tieu_de_noi_ki = settings("Tieu_de_noi_ki")
        ReportModel2.Tieu_de_nguoi_ki1 = settings("Tieu_de_nguoi_ki1")
        ReportModel2.Tieu_de_nguoi_ki3 = settings("Tieu_de_nguoi_ki3")
        ReportModel2.Tieu_de_chuc_danh1 = settings("Tieu_de_chuc_danh1")

        Dim data As New DataSet()
        If args(1) <> "-" Then data.ReadXml(args(1))
        Dim tables As New Queue(Of DataTable)(data.Tables.Cast(Of DataTable)())
        Dim texts As New Queue(Of String)(args.Skip(3))
        Dim reportType As Type = GetType(ESS.Objects.ReportBindings).Assembly.GetType("TorvoLor." & args(0), True)
        Dim constructor As ConstructorInfo = reportType.GetConstructors().First()
        Dim tookTable As Boolean = False
        Dim values As New List(Of Object)
        For Each parameter As ParameterInfo In constructor.GetParameters()
            If parameter.ParameterType Is GetType(DataTable) OrElse parameter.ParameterType Is GetType(DataView) Then
                Dim table As DataTable = If(tables.Count > 0, tables.Dequeue(), Nothing)
                tookTable = True
                values.Add(If(parameter.ParameterType Is GetType(DataView) AndAlso table IsNot Nothing, table.DefaultView, CObj(table)))
            ElseIf texts.Count > 0 Then
                values.Add(Convert.ChangeType(texts.Dequeue(), parameter.ParameterType))
            Else
                values.Add(If(parameter.IsOptional, parameter.DefaultValue, Nothing))
            End If
        Next
        Dim report As XtraReport = CType(constructor.Invoke(values.ToArray()), XtraReport)
        If Not tookTable AndAlso tables.Count > 0 Then
            report.DataSource = tables.Dequeue()
            reportType.GetMethod("binding", BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).Invoke(report, Nothing)
        End If
        report.ExportToText(args(2))
        Return 0
    End Function
End Module
