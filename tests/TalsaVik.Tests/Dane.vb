Imports System.Reflection

''' <summary>
''' Puts test rows in through the program's own LINQ classes and frmDecyzje's own methods.
''' </summary>
Friend Module Dane
    ''' <summary>
    ''' Runs krok and answers each window it opens as a user would: odpowiedz fills it in, then its
    ''' default button (Enter) is pressed. Returns the titles of the windows answered.
    ''' </summary>
    Function Odpowiadaj(krok As Action, Optional odpowiedz As Action(Of Form) = Nothing) As List(Of String)
        Dim tytuly As New List(Of String)
        Dim otwarte As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Using zegar As New Timer With {.Interval = 50}
            AddHandler zegar.Tick,
                Sub()
                    For Each okno In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Except(otwarte).ToList()
                        otwarte.Add(okno)
                        tytuly.Add(okno.Text)
                        If odpowiedz IsNot Nothing Then odpowiedz(okno)
                        If okno.Visible AndAlso okno.AcceptButton IsNot Nothing Then okno.AcceptButton.PerformClick()
                    Next
                End Sub
            zegar.Start()
            krok()
        End Using
        Return tytuly
    End Function

    Function Wywolaj(obiekt As Object, strMetoda As String, ParamArray args() As Object) As Object
        Return obiekt.GetType().GetMethod(strMetoda, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(obiekt, args)
    End Function

    Function NowyWnioskodawca(strNazwisko As String) As Integer
        Using db As New TalsaVikClasses1DataContext
            Dim r As New tabWnioskodawcy With {.fldNazwisko = strNazwisko, .fldImie = "Jan", .fldPesel = "80010112345"}
            db.tabWnioskodawcies.InsertOnSubmit(r)
            db.SubmitChanges()
            Return r.ID
        End Using
    End Function

    Function NowaLokalizacja() As Integer
        Using db As New TalsaVikClasses1DataContext
            Dim r As New tabLokalizacje With {.fldMiejscowosc = "Beltera", .fldUlica = "Polna", .fldNrDom = "5", .fldNrMieszk = "3"}
            db.tabLokalizacjes.InsertOnSubmit(r)
            db.SubmitChanges()
            Return r.ID
        End Using
    End Function

    Function NowyOdbiorca(strNazwa As String) As Integer
        Using db As New TalsaVikClasses1DataContext
            Dim r As New tabOdbiorcyPrzelewow With {.fldNazwa = strNazwa, .fldAdres = "ul. Długa 1", .fldAdres1 = "00-000",
                                                    .fldAdres2 = "Beltera", .fldKonto = "12345678901234567890123456"}
            db.tabOdbiorcyPrzelewows.InsertOnSubmit(r)
            db.SubmitChanges()
            Return r.ID
        End Using
    End Function

    ''' <summary>
    ''' A six-month decision from datOd, inserted by frmDecyzje.subDecyzje as the Dodaj button does.
    ''' </summary>
    Sub DodajDecyzje(datOd As Date, intWnioskodawca As Integer, decDodatek As Decimal, decRyczalt As Decimal,
                     decEnergetyczny As Decimal, Optional intKontoDodatek As Integer = -1,
                     Optional intKontoRyczalt As Integer = -1, Optional intNumer As Integer = 1,
                     Optional intNumerEnergetyczny As Integer = 0)
        Using frm As New frmDecyzje
            Wywolaj(frm, "subDecyzje", "M/" & intNumer, datOd, datOd.AddMonths(6).AddDays(-1), intWnioskodawca,
                    NowaLokalizacja(), decDodatek, intKontoDodatek <> -1, intKontoDodatek, decEnergetyczny, False, -1,
                    datOd, intKontoRyczalt <> -1, intKontoRyczalt, 3, decRyczalt, intNumer, intNumerEnergetyczny,
                    "E/" & intNumerEnergetyczny, 0D, 0, datOd)
        End Using
    End Sub
End Module

''' <summary>
''' Points the program at the test database, as Main does with the configured connection string.
''' </summary>
Public Class BazaTestowa
    Public Sub New()
        Dim strPolaczenie As String = "Data Source=127.0.0.1,1433;Initial Catalog=dbTalsavik2_test;User ID=talsavik;Password=talsavik"
        TalsaVik.My.MySettings.Default("TalsaVikConnectionString") = strPolaczenie
        TalsaVik.My.MySettings.Default("Talsavik2ConnectionString") = strPolaczenie
    End Sub
End Class

<CollectionDefinition("Baza")>
Public Class BazaKolekcja
    Implements ICollectionFixture(Of BazaTestowa)
End Class
