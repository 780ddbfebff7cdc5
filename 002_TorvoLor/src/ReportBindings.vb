Imports DevExpress.XtraReports.UI

Namespace Global.ESS.Objects
    Public Module ReportBindings
        ''' <summary>
        ''' Binds the control's Text to column fieldName of dataSource (a DataView or a DataTable).
        ''' Where the source lacks that column, it is added with value in every row.
        ''' </summary>
        Public Sub AddDataBinding(control As XRControl, dataSource As Object, value As Object, fieldName As String, format As String)
            Dim table As DataTable = If(TypeOf dataSource Is DataView, CType(dataSource, DataView).Table, CType(dataSource, DataTable))
            If Not table.Columns.Contains(fieldName) Then
                table.Columns.Add(New DataColumn(fieldName) With {.DefaultValue = If(value, DBNull.Value)})
            End If
            control.DataBindings.Add("Text", dataSource, fieldName, format)
        End Sub
    End Module
End Namespace
