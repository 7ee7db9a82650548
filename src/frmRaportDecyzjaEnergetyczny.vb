' Displays a decision report: the caller assigns the public fields, then Load fills
' ViewDodatkiDecyzja for the intIDDecyzja key and hands the seven strings to the local report as
' named parameters. The fields are read only during Load, so they must be set before the form is
' shown.
Imports Microsoft.Reporting.WinForms
Public Class frmRaportDecyzjaEnergetyczny

    Public intIDDecyzja As Integer
    Public strMiejscowosc As String
    Public strUlica As String
    Public strKod As String
    Public strPodstawaPrawna As String
    Public strPostanowienie As String
    Public strUzasadnienie As String
    Public strPouczenie As String

    Private Sub frmRaportDecyzjaEnergetyczny_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data is loaded before the parameters are set and the report is rendered, so
        ' RefreshReport works with the filled table.
        Me.ViewDodatkiDecyzjaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiDecyzja, intIDDecyzja)

        Dim p1 As New ReportParameter("Miejscowosc", strMiejscowosc)
        Dim p2 As New ReportParameter("Ulica", strUlica)
        Dim p3 As New ReportParameter("Kod", strKod)
        Dim p4 As New ReportParameter("PodstawaPrawna", strPodstawaPrawna)
        Dim p5 As New ReportParameter("Postanowienie", strPostanowienie)
        Dim p6 As New ReportParameter("Uzasadnienie", strUzasadnienie)
        Dim p7 As New ReportParameter("Pouczenie", strPouczenie)

        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p1, p2, p3, p4, p5, p6, p7})

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
