' Displays a housing decision report for one record: Load fills ViewDodatkiDecyzja filtered by
' intIDDecyzja, then sends the twelve caller-supplied strings to the local report as named
' parameters before rendering. All fields are read only in Load, so the caller must set them
' before showing the form.
Imports Microsoft.Reporting.WinForms
Public Class frmReportDecyzjaMieszkaniowy
    Public intIDDecyzja As Integer
    Public strMiejscowosc As String
    Public strNumer As String
    Public strPodstawaprawna As String
    Public strOrzeczenie1 As String
    Public strUzasadnienie As String
    Public strOdwolanie As String
    ''' <summary>
    ''' These are three separate recipient lines, each mapped to its own parameter, Otrzymuja1 to
    ''' Otrzymuja3.
    ''' </summary>
    Public strOtrzymuja1 As String
    Public strOtrzymuja2 As String
    Public strOtrzymuja3 As String
    Public strZgoda As String
    Public strPouczenie As String
    Public strKlauzula As String


    Private Sub frmReportDecyzjaMieszkaniowy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ViewDodatkiDecyzjaTableAdapter.Fill(Me.TalsaVikDataSet.ViewDodatkiDecyzja, intIDDecyzja)
        Dim p12 As New ReportParameter("Miejscowosc", strMiejscowosc)
        Dim p13 As New ReportParameter("Numer", strNumer)
        Dim p14 As New ReportParameter("PodstawaPrawna", strPodstawaprawna)
        Dim p15 As New ReportParameter("Orzeczenie1", strOrzeczenie1)
        Dim p16 As New ReportParameter("Uzasadnienie", strUzasadnienie)
        Dim p17 As New ReportParameter("Odwolanie", strOdwolanie)
        Dim p18 As New ReportParameter("Otrzymuja1", strOtrzymuja1)
        Dim p19 As New ReportParameter("Otrzymuja2", strOtrzymuja2)
        Dim p20 As New ReportParameter("Otrzymuja3", strOtrzymuja3)
        Dim p21 As New ReportParameter("Zgoda", strZgoda)
        Dim p22 As New ReportParameter("Pouczenie", strPouczenie)
        Dim p23 As New ReportParameter("Klauzula", strKlauzula)
        ' All twelve parameters are sent in one SetParameters call, and each ReportParameter name
        ' must match a parameter defined in the report.
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23})
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
