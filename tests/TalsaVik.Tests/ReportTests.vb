''' <summary>
''' Integration tests that seed applicants and decisions into the shared database, open report forms
''' and check the text rendered by their report viewer. Each test adds data through NowyWnioskodawca
''' and DodajDecyzje, then opens a form whose properties choose the period, decision or title. The
''' Baza collection keeps xUnit from running these database tests in parallel. Each test seeds under
''' its own year, and the reports filter by date.
''' </summary>
<Collection("Baza")>
Public Class ReportTests
    ''' <summary>
    ''' Shows the form, so its Load fills the view and refreshes the report, and returns what the
    ''' report shows.
    ''' </summary>
    Private Shared Function Pokaz(frm As Form) As String
        ' The report's "Sporządził(a)" line is built from the logged user, so it must be set
        ' before the form loads.
        CurrentLogUser.Imie = "Ewa"
        CurrentLogUser.Nazwisko = "Raportowa"
        Try
            frm.Show()
            ' The viewer is looked up by name; a renamed control makes this throw, and Finally
            ' still closes the form.
            Return frm.Controls("ReportViewer1").Controls(0).Text
        Finally
            frm.Close()
        End Try
    End Function

    Private Shared Function IdDecyzji(intWnioskodawca As Integer) As Integer
        Using db As New TalsaVikClasses1DataContext
            ' First throws if the applicant has no row, so DodajDecyzje must run before this.
            Return (From r In db.tabDodatkis Where r.fldIDWnioskodawca = intWnioskodawca Select r.ID).First()
        End Using
    End Function

    <Fact>
    Public Sub ZestawieniaMiesiacaPokazujaTytulIDecyzje()
        DodajDecyzje(#1/1/2051#, NowyWnioskodawca("Zestawiony"), 120.5D, 30D, 45.25D)

        Dim strTekst As String = Pokaz(New frmReportZestawienie With {.datData = #2/1/2051#, .strTytul = "Zestawienie luty"})
        Assert.Contains("Tytul: Zestawienie luty", strTekst)
        Assert.Contains("User: Sporządził(a) Ewa Raportowa", strTekst)
        Assert.Contains("Zestawiony", strTekst)

        strTekst = Pokaz(New frmReportEnergetyczny With {.datData = #2/1/2051#, .strTytul = "Energia luty"})
        Assert.Contains("Tytul: Energia luty", strTekst)
        ' The energy report shows the third seeded amount, 45.25, formatted with a dot.
        Assert.Contains("45.25", strTekst)
        ' A report dated a year later must not pick up the 2051 decision.
        Assert.DoesNotContain("Zestawiony", Pokaz(New frmReportZestawienie With {.datData = #2/1/2052#, .strTytul = "Pusto"}))
    End Sub

    <Fact>
    Public Sub DecyzjePokazujaSwojeParametryIDecyzje()
        Dim intWnioskodawca As Integer = NowyWnioskodawca("Decyzyjny")
        DodajDecyzje(#1/1/2053#, intWnioskodawca, 120.5D, 30D, 45.25D)
        Dim intID As Integer = IdDecyzji(intWnioskodawca)

        Dim strTekst As String = Pokaz(New frmReportDecyzjaMieszkaniowy With {.intIDDecyzja = intID, .strNumer = "Nr 7/53",
                                                                             .strOrzeczenie1 = naSlowo(150.5D, "zł")})
        Assert.Contains("Numer: Nr 7/53", strTekst)
        ' The spelled amount is passed in ready-made and printed verbatim, double space included.
        Assert.Contains("Orzeczenie1: sto pięćdziesiąt  50/100 zł", strTekst)
        Assert.Contains("Decyzyjny", strTekst)

        strTekst = Pokaz(New frmRaportDecyzjaEnergetyczny With {.intIDDecyzja = intID, .strUlica = "Polna 5/3"})
        Assert.Contains("Ulica: Polna 5/3", strTekst)
        Assert.Contains("Decyzyjny", strTekst)
    End Sub

    <Fact>
    Public Sub ListaWyplatGotowkowychLaczyDodatekIRyczalt()
        DodajDecyzje(#1/1/2055#, NowyWnioskodawca("Gotówkowy"), 120.5D, 30D, 0D)
        Using frm As New frmDecyzje
            ' The list is cleared before it is filled for March 2055, so only freshly written
            ' payments reach the report.
            Wywolaj(frm, "CzyszczenieListyWyplatGotowkowych")
            Wywolaj(frm, "WpiszWplatyGotowkoweMieszkaniowy", #3/1/2055#)
        End Using

        Dim strTekst As String = Pokaz(New frmRaportWyplatyGotowkowe With {.strTytul = "Wypłaty marzec"})
        Assert.Contains("Tytul: Wypłaty marzec", strTekst)
        ' 150.5 is the decision's first two amounts added, 120.5 + 30.
        Assert.Contains("Gotówkowy | Jan | 80010112345 | 150.5", strTekst)
    End Sub
End Class
