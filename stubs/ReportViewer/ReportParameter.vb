' Plain stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), written for TalsaVik.
' It has only the members TalsaVik's report forms use.

Namespace Microsoft.Reporting.WinForms

    ''' <summary>A named text value for one of the report's declared parameters.</summary>
    Public NotInheritable Class ReportParameter

        Friend ReadOnly Name As String
        Friend ReadOnly Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub

    End Class

End Namespace
