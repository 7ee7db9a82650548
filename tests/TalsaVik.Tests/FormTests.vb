Imports TalsaVik.TalsaVikDataSetTableAdapters

''' <summary>
''' These tests share the BazaTestowa fixture with the other classes in the Baza collection, so rows
''' added here stay visible to them.
''' </summary>
<Collection("Baza")>
Public Class FormTests
    <Fact>
    Public Sub LogowanieOdrzucaZleHasloINieznanegoUzytkownika()
        Using frm As New frmUserLogin
            frm.Show()
            ' Two failures: a wrong password for an existing login, and an unknown login with the
            ' admin's password. Each must open exactly one window with that title and leave booOK
            ' False.
            For Each strLoginIHaslo In {"admin/zle", "nikt/admin"}
                frm.txtLogin.Text = strLoginIHaslo.Split("/"c)(0)
                frm.txtPassword.Text = strLoginIHaslo.Split("/"c)(1)
                Assert.Equal({"Spróbuj jeszcze raz"}, Odpowiadaj(Sub() frm.btnZaloguj.PerformClick()))
                Assert.False(frm.booOK)
            Next
            frm.txtLogin.Text = "admin"
            frm.txtPassword.Text = "admin"
            ' Pressed without Odpowiadaj, so nothing here answers a window: the test expects a
            ' correct login to open none.
            frm.btnZaloguj.PerformClick()
            Assert.True(frm.booOK)
            ' ID 1 is the same user that other tests put in CurrentLogUser.ID.
            Assert.Equal(1, frm.intIDUser)
        End Using
    End Sub

    <Fact>
    Public Sub AdministratorDodajeUzytkownikaINadajeMuHaslo()
        CurrentLogUser.ID = 1
        Using frm As New frmUserAdmin
            frm.Show()
            Odpowiadaj(Sub() frm.btnDodaj.PerformClick(),
                       Sub(okno)
                           Dim frmNowy = CType(okno, frmUserAddNew)
                           frmNowy.txtLogin.Text = "nowak"
                           frmNowy.txtImie.Text = "Jan"
                           frmNowy.txtNazwisko.Text = "Nowak"
                           frmNowy.btnOK.PerformClick()
                       End Sub)
            Dim user = New tabUserTableAdapter().GetData().First(Function(u) u.fldLogin = "nowak")
            ' A newly added user is expected to have a password of 0 until one is set.
            Assert.Equal(0, user.fldPassword)

            ' The row is found by comparing its first cell with the user's ID. Making it the
            ' current cell is what btnHaslo acts on.
            Dim wiersz = frm.TabUserDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(w) w.Cells(0).Value = user.ID)
            frm.TabUserDataGridView.CurrentCell = wiersz.Cells(0)
            ' Closing the password window without OK leaves the user without a password.
            Assert.Empty(Odpowiadaj(Sub() frm.btnHaslo.PerformClick(), Sub(okno) okno.Close()).Skip(1))
            Assert.Equal(0, New tabUserTableAdapter().GetData().FindByID(user.ID).fldPassword)
            ' Without a password the new user cannot log in.
            Using frmLogowanie As New frmUserLogin
                frmLogowanie.Show()
                frmLogowanie.txtLogin.Text = "nowak"
                frmLogowanie.txtPassword.Text = "cokolwiek"
                Assert.Equal({"Spróbuj jeszcze raz"}, Odpowiadaj(Sub() frmLogowanie.btnZaloguj.PerformClick()))
                Assert.False(frmLogowanie.booOK)
            End Using
            Dim tytuly = Odpowiadaj(Sub() frm.btnHaslo.PerformClick(),
                                    Sub(okno)
                                        ' Only the password window gets text. Any other window,
                                        ' like the success message, is just accepted with its
                                        ' default button.
                                        If TypeOf okno Is frmUserPassword Then CType(okno, frmUserPassword).txtHaslo.Text = "tajne"
                                    End Sub)
            Assert.Contains("Sukces", tytuly)
            ' The expected value is the string hash of ID, password and login joined together; for
            ' ID 7 that is the hash of "7tajnenowak".
            Assert.Equal((user.ID & "tajne" & "nowak").GetHashCode(),
                         New tabUserTableAdapter().GetData().FindByID(user.ID).fldPassword)
        End Using
    End Sub

    ''' <summary>
    ''' Adds a row as the navigator's Add does, fills it and presses the given Save or OK button.
    ''' </summary>
    Private Shared Sub ZapiszNowyWiersz(frm As Form, zrodlo As BindingSource, zapisz As Object,
                                        ParamArray pola() As Object)
        ' pola holds pairs: each even index is a column name and the next item its value. An odd
        ' count makes pola(i + 1) go past the end.
        frm.Show()
        Dim wiersz = CType(zrodlo.AddNew(), DataRowView)
        ' Mono's grid moves back to the first row: the user clicks the new one.
        zrodlo.Position = zrodlo.IndexOf(wiersz)
        For i As Integer = 0 To pola.Length - 1 Step 2
            wiersz(pola(i)) = pola(i + 1)
        Next
        ' zapisz is typed Object and called late-bound, so a navigator's ToolStripButton and a
        ' plain Button both work here.
        zapisz.PerformClick()
        ' Closing after the save hands the next call a fresh form.
        frm.Close()
    End Sub

    <Fact>
    Public Sub ListyZapisujaNowyWierszPrzyciskiemZapisz()
        Dim frmW As New frmWnioskodawcy
        ' With no row picked, Decyzje opens nothing.
        frmW.Show()
        frmW.TabWnioskodawcyDataGridView1.ClearSelection()
        frmW.btnDecyzje.PerformClick()
        ' Each list is saved through its navigator's Save item, and the row is then checked with
        ' its own DataContext.
        ZapiszNowyWiersz(frmW, frmW.TabWnioskodawcyBindingSource1, frmW.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem,
                         "fldNazwisko", "Listowy", "fldImie", "Adam", "fldPesel", "70010154321")
        Dim frmL As New frmLokalizacje
        ZapiszNowyWiersz(frmL, frmL.TabLokalizacjeBindingSource, frmL.TabLokalizacjeBindingNavigatorSaveItem,
                         "fldMiejscowosc", "Listowo", "fldUlica", "Krótka", "fldNrDom", "2", "fldNrMieszk", "4")
        Dim frmO As New frmOdbiorcyPrzelewow
        ZapiszNowyWiersz(frmO, frmO.TabOdbiorcyPrzelewowBindingSource, frmO.TabOdbiorcyPrzelewowBindingNavigatorSaveItem,
                         "fldNazwa", "Listowa Spółdzielnia", "fldKonto", "11112222333344445555666677")
        Using db As New TalsaVikClasses1DataContext
            ' Single expects exactly one row with each of these names.
            Assert.Equal("Adam", db.tabWnioskodawcies.Single(Function(r) r.fldNazwisko = "Listowy").fldImie)
            Assert.Equal("Krótka", db.tabLokalizacjes.Single(Function(r) r.fldMiejscowosc = "Listowo").fldUlica)
            Assert.Equal("11112222333344445555666677", db.tabOdbiorcyPrzelewows.Single(Function(r) r.fldNazwa = "Listowa Spółdzielnia").fldKonto)
        End Using
    End Sub

    <Fact>
    Public Sub KonfiguracjaZapisujeUstawieniaIStawki()
        Using frm As New frmKonfiguracja
            frm.Show()
            frm.txtOgraniczenieUchwala.Text = "75"
            frm.txtZgoda.Text = "Zgoda testowa"
            frm.btnZapisz.PerformClick()
        End Using
        ' The text "75" is expected back as the Decimal setting 75.
        Assert.Equal(75D, TalsaVik.My.MySettings.Default.ObnizenieUchalaProcent)
        Assert.Equal("Zgoda testowa", TalsaVik.My.MySettings.Default.Zgoda)

        Dim frmS As New frmStawkiEnergetyczny
        ' The ID is given explicitly, as the calculator test does with 65 for housing rates.
        ZapiszNowyWiersz(frmS, frmS.TabStawkiEnergetycznyBindingSource, frmS.TabStawkiEnergetycznyBindingNavigatorSaveItem,
                         "ID", 71, "fldIlOsobOd", 7, "fldIlOsobDo", 9, "fldStawka", 33.5D)
        Using db As New TalsaVikClasses1DataContext
            Assert.Equal(33.5D, db.tabStawkiEnergetycznies.Single(Function(r) r.ID = 71).fldStawka)
        End Using
        ' The lowest pension editor saves on OK.
        Dim frmN As New frmStawkiNajnEmeryt
        ZapiszNowyWiersz(frmN, frmN.TabNajnEmeryturaBindingSource, frmN.btnOK, "fldDataOd", #1/1/2070#, "fldKwota", 1700D)
        Using db As New TalsaVikClasses1DataContext
            Assert.Equal(1700D, db.tabNajnEmeryturas.Single(Function(r) r.fldDataOd = #1/1/2070#).fldKwota)
        End Using
    End Sub

    <Fact>
    Public Sub PierwszyZapisPolaczeniaZachowujeDomyslneUstawienia()
        Dim ustawienia = TalsaVik.My.MySettings.Default
        Dim strPolaczenie As String = ustawienia.TalsaVikConnectionString
        ' No user.config yet, as on a first start: Mono keeps it under the local application data.
        For Each strPlik In IO.Directory.EnumerateFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
                                                         "user.config", IO.SearchOption.AllDirectories)
            If strPlik.Contains("TalsaVik.Tests_") Then IO.File.Delete(strPlik)
        Next
        ' Reload drops the in-memory values BazaTestowa set, so the settings fall back to their
        ' defaults as on a first start.
        ustawienia.Reload()
        Try
            Using frm As New frmKonfiguracjaBazy
                frm.Show()
                frm.txtDatabase.Text = strPolaczenie
                frm.btnZapisz.PerformClick()
            End Using
            ustawienia.Reload()
            ' Saving the connection must keep the default company address and store the typed
            ' connection string.
            Assert.Equal("Twoja Firma", ustawienia.Adres)
            Assert.Equal(strPolaczenie, ustawienia.ConnectionString)
        Finally
            ' Both connection strings are set again because Reload discarded the test database
            ' strings that the other tests need.
            ustawienia("TalsaVikConnectionString") = strPolaczenie
            ustawienia("Talsavik2ConnectionString") = strPolaczenie
        End Try
    End Sub
End Class
