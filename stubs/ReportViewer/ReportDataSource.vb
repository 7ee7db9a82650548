' Plain stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), written for TalsaVik.
' It has only the members TalsaVik's report forms use.

Namespace Microsoft.Reporting.WinForms

    ''' <summary>
    ''' Rows for the report's DataSet of the same Name. Value is a BindingSource, a DataTable or
    ''' DataView, or any list of objects whose properties are named as the report's fields.
    ''' </summary>
    Public NotInheritable Class ReportDataSource

        Public Property Name As String

        Public Property Value As Object

    End Class

End Namespace
