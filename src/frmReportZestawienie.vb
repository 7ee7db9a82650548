''' <summary>
''' Load fills ViewDodatkiLista for datData and sets the Tytul and User parameters from strTytul and
''' the logged-in user, so both fields must be set before the form is shown.
''' </summary>
Public Class frmReportZestawienie

    Public datData As Date
    Public strTytul As String

    Private Sub frmReportZestawienie_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ViewDodatkiListaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiLista, datData)

        Dim rp1 As New Microsoft.Reporting.WinForms.ReportParameter("Tytul", strTytul)
        Dim rp2 As New Microsoft.Reporting.WinForms.ReportParameter("User", "Sporządził(a) " + CurrentLogUser.Imie + " " + CurrentLogUser.Nazwisko)

        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rp1, rp2})

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
