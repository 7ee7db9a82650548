' Shows a cash payout report: Load fills ViewWyplatyGotowka with no filter, then passes the
' caller's title and the preparer's name as report parameters.
Imports Microsoft.Reporting.WinForms

Public Class frmRaportWyplatyGotowkowe

    Public strTytul As String

    Private Sub frmRaportWyplatyGotowkowe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ViewWyplatyGotowkaTableAdapter.Fill(Me.TalsaVikDataSet.ViewWyplatyGotowka)
        Dim p1 As New ReportParameter("Tytul", strTytul)
        ' The name is read from Main.CurrentLogUser at load time and placed after a fixed prefix,
        ' with a space between Imie and Nazwisko.
        Dim p2 As New ReportParameter("User", "Sporządził(a) " + Main.CurrentLogUser.Imie + " " + Main.CurrentLogUser.Nazwisko)
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1, p2})
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
