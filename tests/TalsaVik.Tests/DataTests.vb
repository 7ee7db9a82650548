Imports System.Data.SqlClient
Imports TalsaVik.TalsaVikDataSetTableAdapters

''' <summary>
''' Joining the Baza collection makes BazaTestowa point both connection-string settings at the test
''' database before any of these tests run. Every test in the collection shares that one fixture and
''' its rows, and xUnit does not run the tests of one collection in parallel.
''' </summary>
<Collection("Baza")>
Public Class DataTests
    <Fact>
    Public Sub NumeryDecyzjiLiczaSieOdNowaWKazdymRoku()
        Dim intWnioskodawca As Integer = NowyWnioskodawca("Numerowy")
        Assert.True(intWnioskodawca > 0)
        ' The 2031 decision is inserted before the 2030 one. The asserts below therefore depend on
        ' the year of the decision, not on the order or size of its number.
        DodajDecyzje(#3/1/2031#, intWnioskodawca, 100D, 0D, 0D, intNumer:=4, intNumerEnergetyczny:=2)
        DodajDecyzje(#3/1/2030#, intWnioskodawca, 100D, 0D, 0D, intNumer:=9, intNumerEnergetyczny:=7)

        ' The next number in 2031 is expected to be one past that year's 4, giving 5, and the
        ' energy number one past 2, giving 3. The 9 and 7 from 2030 do not count, and 2032, which
        ' has no decisions, starts again at 1 for both.
        Assert.Equal(5, GetNumerDodatek(#12/31/2031#))
        Assert.Equal(3, GetNumerDodatekEnergetyczny(#1/1/2031#))
        Assert.Equal(1, GetNumerDodatek(#6/1/2032#))
        Assert.Equal(1, GetNumerDodatekEnergetyczny(#6/1/2032#))
    End Sub

    <Fact>
    Public Sub LogowanieIWylogowanieZostajaWTabLog()
        ' Login and LoginOff below write rows for this user, and the query filters on IDUser = 1
        ' to match.
        CurrentLogUser.ID = 1
        Dim intPrzed As Integer
        Using db As New TalsaVikClasses1DataContext
            ' Casting to Integer? lets an empty tabLog give Nothing, and so 0, instead of
            ' throwing. Rows up to this ID are older and are left out of the check.
            intPrzed = If(db.tabLogs.Max(Function(r) CType(r.ID, Integer?)), 0)
        End Using
        Login()
        LoginOff()
        Using db As New TalsaVikClasses1DataContext
            Dim opisy = (From r In db.tabLogs Where r.IDUser = 1 And r.ID > intPrzed Select r.fldIDOpis).ToList()
            Assert.Contains(CInt(enumOpisyLog.login), opisy)
            Assert.Contains(CInt(enumOpisyLog.loginOff), opisy)
        End Using
    End Sub

    <Fact>
    Public Sub TestConnectionToSQLOdrzucaZleHaslo()
        Dim strDobry As String = TalsaVik.My.MySettings.Default.TalsaVikConnectionString
        Assert.True(TestConnectionToSQL())
        ' This swaps only the exact text "Password=talsavik" that BazaTestowa put in. Finally
        ' restores the good string so later tests that share the fixture can still connect.
        TalsaVik.My.MySettings.Default("TalsaVikConnectionString") = strDobry.Replace("Password=talsavik", "Password=zle")
        Try
            Assert.False(TestConnectionToSQL())
        Finally
            TalsaVik.My.MySettings.Default("TalsaVikConnectionString") = strDobry
        End Try
    End Sub

    <Fact>
    Public Sub RyczaltPrzelewemIdzieNaWlasneKonto()
        Dim intZarzadca As Integer = NowyOdbiorca("Zarządca")
        Dim intSpoldzielnia As Integer = NowyOdbiorca("Spółdzielnia")
        ' The two optional accounts send the supplement of 120.5 to the manager and the lump sum
        ' of 30 to the cooperative. The -1 checks in DodajDecyzje turn both transfer flags on.
        DodajDecyzje(#1/1/2041#, NowyWnioskodawca("Przelewowy"), 120.5D, 30D, 0D, intZarzadca, intSpoldzielnia)
        Using frm As New frmDecyzje
            Wywolaj(frm, "CzyszczeniePrzelewow")
            Wywolaj(frm, "WpiszPrzelewy", #2/1/2041#)
        End Using
        ' Each ViewPrzelewy row is matched by its recipient's ID, so each recipient is expected to
        ' get one sum: the full amount paid to it.
        Dim przelewy = New ViewPrzelewyTableAdapter().GetData()
        Assert.Equal(120.5D, przelewy.First(Function(p) p.ID = intZarzadca).fldSumaPrzelewow)
        Assert.Equal(30D, przelewy.First(Function(p) p.ID = intSpoldzielnia).fldSumaPrzelewow)
    End Sub
End Class
