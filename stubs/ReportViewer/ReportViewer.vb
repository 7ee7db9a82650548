' Plain stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), written for TalsaVik.
' It has only the members TalsaVik's report forms use.

Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    ''' <summary>
    ''' Shows its LocalReport as plain text in a read-only TextBox that fills the control
    ''' (Controls(0), named "ReportText"). RefreshReport fills it.
    ''' </summary>
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _text As New TextBox() With {
            .Name = "ReportText",
            .Multiline = True,
            .ReadOnly = True,
            .WordWrap = False,
            .ScrollBars = ScrollBars.Both,
            .Dock = DockStyle.Fill
        }

        Public Sub New()
            LocalReport = New LocalReport()
            Controls.Add(_text)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport

        ''' <summary>Renders the report into the TextBox; errors in the report are thrown.</summary>
        Public Sub RefreshReport()
            _text.Text = LocalReport.RenderText()
        End Sub

    End Class

End Namespace
