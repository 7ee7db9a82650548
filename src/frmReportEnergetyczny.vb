''' <summary>
''' Loads the energy view rows for datData, sets the Tytul and User report parameters, then
''' refreshes the viewer; datData and strTytul are read in Load, so set them before showing the
''' form.
''' </summary>
Public Class frmReportEnergetyczny

    Public datData As Date
    Public strTytul As String

    Private Sub frmReportEnergetyczny_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ViewDodatkiEnergetycznyTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiEnergetyczny, datData)


        Dim rp1 As New Microsoft.Reporting.WinForms.ReportParameter("Tytul", strTytul)
        Dim rp2 As New Microsoft.Reporting.WinForms.ReportParameter("User", "Sporządził(a) " + CurrentLogUser.Imie + " " + CurrentLogUser.Nazwisko)

        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rp1, rp2})

        ReportViewer1.RefreshReport()
    End Sub
End Class
