''' <summary>
''' These tests drive the decision list, the decision editor, the supplement calculator and the
''' transfer export through their own controls, against the test database. Rows are put in through
''' the Dane helpers, and any window a button opens is answered by Odpowiadaj, which presses that
''' window's default button. Each test keeps to its own year (2061, 2063, 2065, 2069). The counts
''' and sums it asserts hold only while no other test adds decisions active on the same day.
''' </summary>
<Collection("Baza")>
Public Class DecisionTests
    ''' <summary>
    ''' The form is shown before its date is set. It is returned still open, and callers dispose of
    ''' it with Using.
    ''' </summary>
    Private Shared Function PokazDzien(datData As Date) As frmDecyzje
        Dim frm As New frmDecyzje
        frm.Show()
        frm.dtpData.Value = datData
        Return frm
    End Function

    <Fact>
    Public Sub ListaDecyzjiPokazujeAktywneWDniuISumy()
        ' Each decision runs six months. On 3/15/2061 the 1/1 and 2/1 decisions are active, but
        ' the 4/1 one has not begun.
        DodajDecyzje(#1/1/2061#, NowyWnioskodawca("Aktywny"), 100.5D, 20D, 10D)
        DodajDecyzje(#2/1/2061#, NowyWnioskodawca("Aktywny"), 200D, 0D, 15.25D)
        DodajDecyzje(#4/1/2061#, NowyWnioskodawca("Późniejszy"), 300D, 30D, 0D)
        Using frm = PokazDzien(#3/15/2061#)
            Assert.Equal(2, frm.ViewDodatkiListaDataGridView.RowCount)
            ' Totals of the two active decisions: supplement 100.5 + 200 = 300.5, lump sum 20 + 0
            ' = 20, energy 10 + 15.25 = 25.25.
            Assert.Equal(300.5D, CDec(frm.txtSumaDodatek.Text))
            Assert.Equal(20D, CDec(frm.txtSumaDodatekRyczalt.Text))
            Assert.Equal(25.25D, CDec(frm.txtSumaEnergetyczny.Text))
            ' The expected 6 matches two active decisions, each inserted with the fixed 3 that
            ' DodajDecyzje passes to subDecyzje.
            Assert.Equal("6", frm.txtIloscOsob.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PoprawZapisujeKwoteAUsunKasujeDecyzje()
        Dim intWnioskodawca As Integer = NowyWnioskodawca("Poprawiany")
        DodajDecyzje(#1/1/2063#, intWnioskodawca, 100D, 0D, 0D)
        Using frm = PokazDzien(#2/1/2063#)
            ' The answer clicks OK itself, so Odpowiadaj then presses no default button, because
            ' the editor is no longer visible. ToString uses the current culture's decimal
            ' separator, as a user would type it.
            Odpowiadaj(Sub() frm.btnPopraw.PerformClick(),
                       Sub(okno)
                           Dim frmDecyzja = CType(okno, frmDecyzjeAdd)
                           frmDecyzja.txtDodatek.Text = (123.45D).ToString()
                           frmDecyzja.btnOK.PerformClick()
                       End Sub)
            Using db As New TalsaVikClasses1DataContext
                ' Single requires exactly one row for this applicant, so the edit must change the
                ' row in place and not add a second one.
                Assert.Equal(123.45D, db.tabDodatkis.Single(Function(r) r.fldIDWnioskodawca = intWnioskodawca).fldKwotaDodatku)
            End Using

            ' With no answer given, any confirmation window is accepted with its default button.
            ' The empty grid then depends on this being the only decision active on 2/1/2063.
            Odpowiadaj(Sub() frm.btnUsun.PerformClick())
            Assert.Equal(0, frm.ViewDodatkiListaDataGridView.RowCount)
            Using db As New TalsaVikClasses1DataContext
                Assert.False(db.tabDodatkis.Any(Function(r) r.fldIDWnioskodawca = intWnioskodawca))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub KalkulatorLiczyDodatekIZapisujeDane()
        Using db As New TalsaVikClasses1DataContext
            ' The calculator needs a rate row covering 3 persons and a lowest pension in force on
            ' the application date. The ID of the rate row is given explicitly.
            db.tabStawkiMieszkaniowies.InsertOnSubmit(New tabStawkiMieszkaniowy With {.ID = 65, .fldIlOsobOd = 3, .fldIlOsobDo = 3,
                                                                                      .fldStawka = 12D, .fldStawkaPodw = 15D})
            db.tabNajnEmeryturas.InsertOnSubmit(New tabNajnEmerytura With {.fldDataOd = #1/1/2065#, .fldKwota = 1600D})
            db.SubmitChanges()
        End Using
        ' 3 persons: norm 45 m2 (of 52), costs 900 * 45 / 52 = 778,85, hot water 20 * 0,80 * 3 = 48,
        ' own share 12 % of 4500 = 540: 778,85 + 48 - 540 = 286,85, of which 48 / 826,85 = 16,65.
        Using frm As New frmObliczanieDodatku With {.intIleOsob = 3, .datDataZlozeniaWniosku = #2/1/2065#}
            frm.Show()
            frm.txtPowiezchnia.Text = "52"
            frm.txtDochodGospodarstwa.Text = "4500"
            frm.txtKwotaWydatkow.Text = "900"
            frm.txtCenaKWH.Text = (0.8D).ToString()
            frm.chkBrakCW.Checked = True
            ' The amounts are read before OK is pressed, straight after the fields are filled.
            Assert.Equal(286.85D, frm.decKwotaDodatku)
            Assert.Equal(16.65D, frm.decWyplataRyczaltu)
            ' Amount paid to the manager: the supplement less the lump sum, 286.85 - 16.65 =
            ' 270.2.
            Assert.Equal(270.2D, frm.decWyplataZarzadcy)

            frm.btnOK.PerformClick()
            Using db As New TalsaVikClasses1DataContext
                ' intIDExtend is read after OK to find the extra row that OK wrote.
                Dim extend = db.tabDodatkiExtends.Single(Function(r) r.ID = frm.intIDExtend)
                Assert.Equal(52D, extend.fldPowierzchnia)
                Assert.True(extend.fldBrakCW)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub LokalizacjaDecyzjiPomijaBrakujacyNumerMieszkania()
        Dim bezMieszkania As New tabLokalizacje With {.fldMiejscowosc = "Wieliczka", .fldUlica = "", .fldNrDom = "17", .fldNrMieszk = ""}
        Dim zLitera As New tabLokalizacje With {.fldMiejscowosc = "Beltera", .fldUlica = "Polna", .fldNrDom = "5", .fldNrMieszk = "7a"}
        Using db As New TalsaVikClasses1DataContext
            ' SubmitChanges fills in each ID, which GetLokalizacja is then called with.
            db.tabLokalizacjes.InsertAllOnSubmit({bezMieszkania, zLitera})
            db.SubmitChanges()
        End Using
        Using frm As New frmDecyzjeAdd
            ' With an empty street and no flat number, neither the comma nor the slash appears.
            ' With both given, the result is "place, street house/flat".
            Assert.Equal("Wieliczka 17", Wywolaj(frm, "GetLokalizacja", bezMieszkania.ID))
            Assert.Equal("Beltera, Polna 5/7a", Wywolaj(frm, "GetLokalizacja", zLitera.ID))
        End Using
    End Sub

    <Fact>
    Public Sub PlikPrzelewowMaLinieElixir()
        ' The account set here comes out as the first quoted account in the export line below.
        TalsaVik.My.MySettings.Default.NrKonta = "99102010260000111122223333"
        Dim intOdbiorca As Integer = NowyOdbiorca("Eliksir")
        DodajDecyzje(#1/1/2069#, NowyWnioskodawca("Przelewowy"), 120.5D, 0D, 0D, intOdbiorca)
        Using frm As New frmDecyzje
            Wywolaj(frm, "CzyszczeniePrzelewow")
            Wywolaj(frm, "WpiszPrzelewy", #2/1/2069#)
        End Using
        Dim strPlik As String = IO.Path.Combine(IO.Path.GetTempPath(), "elixir-test.txt")
        ' The old file is removed first so that ReadAllLines sees only this export; File.Delete
        ' does nothing if the file is missing.
        IO.File.Delete(strPlik)
        ' The save dialog offers the window's title as the file name; Enter accepts it.
        Using frm As New frmPrzelewy With {.datData = #2/1/2069#, .Text = strPlik}
            frm.Show()
            Odpowiadaj(Sub() frm.btnExport.PerformClick())
        End Using
        Dim strLinia As String = IO.File.ReadAllLines(strPlik).Single()
        ' 20690201 is the payment date 2/1/2069 as year, month, day, and 12050 is 120.5 times 100.
        Assert.StartsWith("110,20690201,12050,0,0,""99102010260000111122223333"",""12345678901234567890123456"",", strLinia)
        ' The name and address lines are joined with "|", and fldAdres1 and fldAdres2 run together
        ' as "00-000Beltera". 10201026 and 34567890 are the third to tenth digits of the payer's
        ' and the recipient's accounts. The title carries the month and year of the payment.
        Assert.Contains("""Eliksir|ul. Długa 1|00-000Beltera|"",""10201026"",""34567890"",""Dodatek mieszkaniowy 2-2069|||""", strLinia)
    End Sub
End Class
