' Computes an allowance amount for a dwelling from its area, household income, housing expenses
' and flat-rate additions, and stores the inputs as a record. Every text-box and check-box change
' handler parses its control into a field and re-runs Obliczenia, which recomputes every derived
' value, fills the read-only result boxes and sets error markers. Obliczenia reads four lookup
' functions that each open their own data context: qualified area by household size, lowest
' pension by date, and the normal or raised own-share percentage. The caller sets intIleOsob,
' datDataZlozeniaWniosku, intIDExtend and the two flag fields before showing the form, and reads
' booOK and the public amounts after it closes.
Imports System.Data.Linq.SqlClient

Public Class frmObliczanieDodatku


    ''' <summary>
    ''' Zero means a new record, inserted on OK. Any other value names an existing row, which is
    ''' loaded on Load and updated on OK. After a successful insert it holds the new row's ID.
    ''' </summary>
    Public intIDExtend As Integer
    ''' <summary>
    ''' True after OK and False after Cancel.
    ''' </summary>
    Public booOK As Boolean
    Public intIleOsob As Integer                        'ilość osób w wyliczaniu dodatku
    Public booNiepelnosprawnosc As Boolean              'niepełnosprawność
    Public booUdzialPokKuchDo60 As Boolean              'udziel pokoi i kuchni w powierzchni użytkowej tego mieszkania nie przekracza 60%

    ''' <summary>
    ''' First holds the table value for the household size (plus 15 with the disability flag), then
    ''' is lowered to the entered area if that is smaller.
    ''' </summary>
    Private decPowKwalifikowana As Decimal              'powierzchnia kwalifikowana
    Private decPowMaksymalna As Decimal                 'powierzchnia maksymalna
    Public decPowierzchnia As Decimal                   'powierzchnia podana jako wprowadzona przez użytkownika
    Public decDochodGospodarstwa As Decimal
    Public decDochodNaOsobe As Decimal
    Public decKwotaWydatkow As Decimal
    Public decKwotaWydNaPowNormat As Decimal
    Public booBrakCO As Boolean                             'brak CO
    Public booBrakCW As Boolean                             'brak CW
    Public booBrakGAZ As Boolean                         'brak gazu przewodowego
    Public decRyczaltBrakCO As Decimal
    Public decRyczaltBrakCW As Decimal
    Public decRyczaltBrakGAZ As Decimal
    Public decCenaKWH As Decimal                           'cena za kW h
    Public decProcentUdzialWlasny As Decimal              'procent udaziału własnego
    Public decUdzialWlasny As Decimal                      'udział własny
    Public decKwotaDodatku As Decimal
    Public decKwotaNadwyzki As Decimal                  'kwota nadwyżki wynikającej z przekroczenia dochodu na osobę
    ''' <summary>
    ''' Per-person income up to this limit selects the normal percentage, and above it the raised
    ''' one.
    ''' </summary>
    Private decLimitDochoduNaWyzszyUdzialWlasny As Decimal  'limit dochodu na osobę przy podniesionym udziale własnym
    Public decWyplataZarzadcy As Decimal
    Public decWyplataRyczaltu As Decimal
    Public decKwotaWydNaPowNormatPlusRyczalt As Decimal
    Public datDataZlozeniaWniosku As Date
    Private decNajnizszaEmerytura As Decimal

    ''' <summary>
    ''' Recalculates everything from the current fields, in order: areas, per-person income and its
    ''' limit, expenses on the normative area, own share, flat-rate additions, the capped allowance,
    ''' and the split between the two payments. bError collects the conditions that block OK.
    ''' </summary>
    Private Sub Obliczenia()
        Dim bError As Boolean       'procedura obliczająca ustawia ten parametr jeżeli wystąpi bład uniemożliwiającz wyliczenie dodatku
        Dim decLimitDochoduNaOs As Decimal
        Dim decPodlega As Decimal
        Dim decProcentPowUzyt As Decimal

        decPowKwalifikowana = GetPowiezchniaKwalifikowana(intIleOsob)
        If booNiepelnosprawnosc = True Then
            ' Example: a table value of 35 becomes 50 with the disability flag.
            decPowKwalifikowana = decPowKwalifikowana + 15
        End If
        If booUdzialPokKuchDo60 = False Then
            decPowMaksymalna = decPowKwalifikowana * 1.3
            decPowMaksymalna = Math.Round(decPowMaksymalna, 2, MidpointRounding.AwayFromZero)
        Else
            decPowMaksymalna = decPowKwalifikowana * 1.5
            decPowMaksymalna = Math.Round(decPowMaksymalna, 2, MidpointRounding.AwayFromZero)
        End If
        txtPowierzchniaMaksymalna.Text = decPowMaksymalna.ToString("0.00")

        If decPowierzchnia < decPowKwalifikowana Then
            decPowKwalifikowana = decPowierzchnia
        End If
        txtPowierzchniaNormatywna.Text = decPowKwalifikowana.ToString("0.00")

        If decPowierzchnia > decPowMaksymalna Then
            ErrorProvider1.SetError(txtPowiezchnia, "Powierzchnia mieszkania przekracza ustawową normę")
            bError = True
        Else
            ErrorProvider1.SetError(txtPowiezchnia, "")
        End If
        ' This check runs after the maximum-area check, so for zero or negative area its message
        ' replaces the earlier one.
        If decPowierzchnia <= 0 Then
            ErrorProvider1.SetError(txtPowiezchnia, "Powierzchnia mieszkania powinna zostać wprowadzona")
            bError = True
        End If

        ' intIleOsob must be nonzero here. Example: 3000 over 3 persons gives 1000.00.
        decDochodNaOsobe = Math.Round(decDochodGospodarstwa / intIleOsob, 2, MidpointRounding.AwayFromZero)
        txtDochodNaOsobe.Text = decDochodNaOsobe.ToString("# ##0.00")

        decNajnizszaEmerytura = GetNajnizszaEmerytura(datDataZlozeniaWniosku)
        txtNajnizszaEmerytura.Text = decNajnizszaEmerytura.ToString("0.00")

        If intIleOsob = 1 Then
            ' A single person gets a limit of 1.75 times the lowest pension, and larger households
            ' get 1.25 times. If no pension row matches the date, the limit is 0.
            decLimitDochoduNaOs = Math.Round(1.75 * decNajnizszaEmerytura, 2, MidpointRounding.AwayFromZero)
        Else
            decLimitDochoduNaOs = Math.Round(1.25 * decNajnizszaEmerytura, 2, MidpointRounding.AwayFromZero)
        End If
        txtLimitDochoduNaOs.Text = decLimitDochoduNaOs.ToString("0.00")

        If decDochodNaOsobe > decLimitDochoduNaOs Then
            ErrorProvider1.SetError(txtDochodNaOsobe, "Dochód na osobę większy niż limit: " & decLimitDochoduNaOs.ToString("0.00"))

            labKwotaNadwyzki.Visible = True
            txtKwotaNadwyzki.Visible = True
            labKwotaNadwyzkiZl.Visible = True

            ' Example: 3 persons at 1100 each against a limit of 1000 gives a surplus of 300.
            decKwotaNadwyzki = intIleOsob * (decDochodNaOsobe - decLimitDochoduNaOs)

        Else
            ErrorProvider1.SetError(txtDochodNaOsobe, "")

            labKwotaNadwyzki.Visible = False
            txtKwotaNadwyzki.Visible = False
            labKwotaNadwyzkiZl.Visible = False

            decKwotaNadwyzki = 0

        End If
        txtKwotaNadwyzki.Text = decKwotaNadwyzki.ToString("0.00")

        If decPowierzchnia <> 0 Then
            ' Expenses are prorated to the normative area. Example: 48 of 60 m² with expenses of
            ' 600 gives 480.00. Zero area yields 0 so the division is never made.
            decKwotaWydNaPowNormat = Math.Round(decPowKwalifikowana * decKwotaWydatkow / decPowierzchnia, 2, MidpointRounding.AwayFromZero)
        Else
            decKwotaWydNaPowNormat = 0
        End If
        txtKwotaWynNaPowNormat.Text = decKwotaWydNaPowNormat.ToString("0.00")

        If intIleOsob = 1 Then
            decLimitDochoduNaWyzszyUdzialWlasny = 1.5 * decNajnizszaEmerytura
        Else
            decLimitDochoduNaWyzszyUdzialWlasny = decNajnizszaEmerytura
        End If
        If decDochodNaOsobe <= decLimitDochoduNaWyzszyUdzialWlasny Then
            decProcentUdzialWlasny = GetProcent(intIleOsob)
        Else
            decProcentUdzialWlasny = GetProcentPodwyzszony(intIleOsob)
        End If
        txtProcentUdzialWlasny.Text = decProcentUdzialWlasny.ToString("0.00")

        ' Example: an income of 3000 at 12.50% gives an own share of 375.00.
        decUdzialWlasny = Math.Round(decDochodGospodarstwa * decProcentUdzialWlasny / 100, 2, MidpointRounding.AwayFromZero)
        txtUdzialWlasny.Text = decUdzialWlasny.ToString("0.00")

        If booBrakCO = True Then
            ' Flat rate for a missing CO: 5 times the kWh price times the normative area. Example:
            ' 5 × 0.50 × 48 = 120.00.
            decRyczaltBrakCO = Math.Round(5 * decCenaKWH * decPowKwalifikowana, 2, MidpointRounding.AwayFromZero)
        Else
            decRyczaltBrakCO = 0
        End If
        txtRyczaltBrakCO.Text = decRyczaltBrakCO.ToString("0.00")

        If booBrakCW = True Then
            ' Flat rate for a missing CW: 20 times the kWh price per person. Example: 20 × 0.50 ×
            ' 3 = 30.00.
            decRyczaltBrakCW = Math.Round(20 * decCenaKWH * intIleOsob, 2, MidpointRounding.AwayFromZero)
        Else
            decRyczaltBrakCW = 0
        End If
        txtRyczaltBrakCW.Text = decRyczaltBrakCW.ToString("0.00")

        If booBrakGAZ = True Then
            ' Gas flat rate: 10 times the price for the first person plus 2 times the price for
            ' each further person. Example: 3 persons at 0.50 give 5 + 2 = 7.00.
            decRyczaltBrakGAZ = Math.Round(10 * decCenaKWH + (intIleOsob - 1) * 2 * decCenaKWH, 2, MidpointRounding.AwayFromZero)
        Else
            decRyczaltBrakGAZ = 0
        End If
        txtRyczaltBrakGAZ.Text = decRyczaltBrakGAZ.ToString("0.00")

        decPodlega = decRyczaltBrakCO + decRyczaltBrakCW + decRyczaltBrakGAZ
        decKwotaWydNaPowNormatPlusRyczalt = decKwotaWydNaPowNormat + decPodlega
        txtKwotaWydNaNormatPlusRyczalty.Text = decKwotaWydNaPowNormatPlusRyczalt.ToString("0.00")

        decKwotaDodatku = decKwotaWydNaPowNormatPlusRyczalt - decUdzialWlasny - decKwotaNadwyzki
        ' The setting is turned into a fraction rounded to two places, so 70 becomes 0.70, while
        ' 72.5 becomes 0.73.
        decProcentPowUzyt = Math.Round(My.Settings.ObnizenieUchalaProcent / 100, 2, MidpointRounding.AwayFromZero)
        ' Caps the allowance at that fraction of the total costs and marks the box when the cap
        ' applies. Example: a total of 630 at 0.70 caps it at 441.00.
        If decKwotaDodatku > Math.Round(decKwotaWydNaPowNormatPlusRyczalt * decProcentPowUzyt, 2, MidpointRounding.AwayFromZero) Then
            decKwotaDodatku = Math.Round(decKwotaWydNaPowNormatPlusRyczalt * decProcentPowUzyt, 2, MidpointRounding.AwayFromZero)
            ErrorProvider1.SetError(txtKwotaDodatku, "Zastosowano ograniczenie do " & My.Settings.ObnizenieUchalaProcent & "% kosztów")
        Else
            ErrorProvider1.SetError(txtKwotaDodatku, "")
        End If
        ' An allowance below 2% of the lowest pension is set to 0 and blocks OK.
        If decKwotaDodatku < Math.Round(0.02 * decNajnizszaEmerytura, 2, MidpointRounding.AwayFromZero) Then
            decKwotaDodatku = 0
            bError = True
        End If
        txtKwotaDodatku.Text = decKwotaDodatku.ToString("0.00")

        If decKwotaWydNaPowNormatPlusRyczalt <> 0 Then
            ' The flat-rate part is paid in proportion to its share of the costs. Example: flat
            ' rates of 150 in a total of 630 with an allowance of 300 give 71.43.
            decWyplataRyczaltu = Math.Round((decPodlega / decKwotaWydNaPowNormatPlusRyczalt) * decKwotaDodatku, 2, MidpointRounding.AwayFromZero)
        Else
            decWyplataRyczaltu = 0
        End If
        txtWyplataWnioskodawcy.Text = decWyplataRyczaltu.ToString("0.00")

        ' The manager gets the remainder, so the two payments always add up to the allowance.
        decWyplataZarzadcy = decKwotaDodatku - decWyplataRyczaltu
        txtWyplataZarzadcy.Text = decWyplataZarzadcy.ToString("0.00")

        ' OK is enabled only when none of the area checks or the minimum-allowance check failed.
        If bError = False Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Picks the row with the latest start date on or before the given date. Returns 0 when no row
    ''' has started yet.
    ''' </summary>
    Private Function GetNajnizszaEmerytura(ByVal datData As Date) As Decimal

        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProcent In db.tabNajnEmeryturas
                Where rowProcent.fldDataOd <= datData
                Order By rowProcent.fldDataOd Descending
                Select rowProcent

        If q.Any Then
            GetNajnizszaEmerytura = q.First.fldKwota
        Else
            GetNajnizszaEmerytura = 0
        End If

    End Function

    ''' <summary>
    ''' Returns the raised rate of the first row whose person range contains the count, or 0 when
    ''' none matches. The query has no ordering.
    ''' </summary>
    Public Function GetProcentPodwyzszony(ByVal intIlOsob As Integer) As Decimal

        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProcent In db.tabStawkiMieszkaniowies
                Where rowProcent.fldIlOsobOd <= intIlOsob And rowProcent.fldIlOsobDo >= intIlOsob
                Select rowProcent

        If q.Any Then
            GetProcentPodwyzszony = q.First.fldStawkaPodw
        Else
            GetProcentPodwyzszony = 0
        End If

    End Function

    ''' <summary>
    ''' Uses the same range lookup as GetProcentPodwyzszony but returns the normal rate.
    ''' </summary>
    Public Function GetProcent(ByVal intIlOsob As Integer) As Decimal

        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProcent In db.tabStawkiMieszkaniowies
                Where rowProcent.fldIlOsobOd <= intIlOsob And rowProcent.fldIlOsobDo >= intIlOsob
                Select rowProcent

        If q.Any Then
            GetProcent = q.First.fldStawka
        Else
            GetProcent = 0
        End If

    End Function

    ''' <summary>
    ''' The table row ID is the person count itself. Returns 0 when there is no such row, which also
    ''' makes the maximum area 0.
    ''' </summary>
    Private Function GetPowiezchniaKwalifikowana(ByVal intIleOsob As Integer) As Decimal

        Dim db As New TalsaVikClasses1DataContext
        Dim q = From rowProdukty In db.tabPowiezchnies
                Where rowProdukty.ID = intIleOsob
                Select rowProdukty

        If q.Any Then
            GetPowiezchniaKwalifikowana = q.First.fldPowNorm
        Else
            GetPowiezchniaKwalifikowana = 0
        End If

    End Function

    Private Sub frmObliczanieDodatku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loading a record sets the text boxes, and their TextChanged handlers parse the values
        ' and recalculate. The final call still runs for new records, where no handler has fired.
        If intIDExtend <> 0 Then
            WprowadzExtend(intIDExtend)
        End If
        Obliczenia()

    End Sub
    ''' <summary>
    ''' The row with this ID must exist, since First throws on an empty result. The person count,
    ''' disability and 60% flags are not stored in the row, so they keep the values the caller set.
    ''' </summary>
    Public Sub WprowadzExtend(ByVal inttmpIDExtend As Integer)

        Dim db As New TalsaVikClasses1DataContext
        Dim rowExtend As tabDodatkiExtend = (From c In db.tabDodatkiExtends Where c.ID = inttmpIDExtend).First

        txtPowiezchnia.Text = rowExtend.fldPowierzchnia.ToString("0.00")
        txtDochodGospodarstwa.Text = rowExtend.fldDochod.ToString("0.00")
        txtKwotaWydatkow.Text = rowExtend.fldKoszt.ToString("0.00")
        txtCenaKWH.Text = rowExtend.fldCenaKWH.ToString("0.0000")
        ' Setting Checked raises CheckedChanged only when the value actually changes. An unchanged
        ' box leaves its field as it was.
        If rowExtend.fldBrakCO = True Then chkBrakCO.Checked = True Else chkBrakCO.Checked = False
        If rowExtend.fldBrakCW = True Then chkBrakCW.Checked = True Else chkBrakCW.Checked = False
        If rowExtend.fldBrakGAZ = True Then chkBrakGazuPrzew.Checked = True Else chkBrakGazuPrzew.Checked = False

    End Sub

    Private Sub chkNiepelnosprawnosc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNiepelnosprawnosc.CheckedChanged

        If chkNiepelnosprawnosc.Checked = True Then
            booNiepelnosprawnosc = True
        Else
            booNiepelnosprawnosc = False
        End If
        Obliczenia()

    End Sub

    Private Sub chkUdzialDo60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUdzialDo60.CheckedChanged

        If chkUdzialDo60.Checked = True Then
            booUdzialPokKuchDo60 = True
        Else
            booUdzialPokKuchDo60 = False
        End If
        Obliczenia()

    End Sub

    Private Sub txtPowiezchnia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPowiezchnia.TextChanged

        ' Text that CDec cannot parse, including an empty box, jumps to L0. The area then becomes
        ' 0 and the form still recalculates. Parsing follows the current culture.
        On Error GoTo L0
        decPowierzchnia = CDec(txtPowiezchnia.Text)
        On Error GoTo 0

        Obliczenia()
        Exit Sub

L0:
        decPowierzchnia = 0

        Obliczenia()

    End Sub

    Private Sub txtDochodGospodarstwa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDochodGospodarstwa.TextChanged

        ' Same pattern as the area box: unparseable income becomes 0 before recalculating.
        On Error GoTo L0
        decDochodGospodarstwa = CDec(txtDochodGospodarstwa.Text)
        On Error GoTo 0

        Obliczenia()
        Exit Sub

L0:
        decDochodGospodarstwa = 0

        Obliczenia()


    End Sub

    Private Sub txtKwotaWydatkow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKwotaWydatkow.TextChanged

        ' Unparseable expenses become 0 before recalculating.
        On Error GoTo L0
        decKwotaWydatkow = CDec(txtKwotaWydatkow.Text)
        On Error GoTo 0

        Obliczenia()
        Exit Sub

L0:
        decKwotaWydatkow = 0

        Obliczenia()


    End Sub

    Private Sub chkBrakCO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBrakCO.CheckedChanged

        If chkBrakCO.Checked = True Then
            booBrakCO = True
        Else
            booBrakCO = False
        End If
        Obliczenia()

    End Sub

    Private Sub chkBrakCW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBrakCW.CheckedChanged

        If chkBrakCW.Checked = True Then
            booBrakCW = True
        Else
            booBrakCW = False
        End If
        Obliczenia()

    End Sub

    Private Sub chkBrakGazuPrzew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBrakGazuPrzew.CheckedChanged

        If chkBrakGazuPrzew.Checked = True Then
            booBrakGAZ = True
        Else
            booBrakGAZ = False
        End If
        Obliczenia()

    End Sub

    Private Sub txtCenaKWH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCenaKWH.TextChanged

        ' Unparseable price becomes 0, which zeroes all three flat rates.
        On Error GoTo L0
        decCenaKWH = CDec(txtCenaKWH.Text)
        On Error GoTo 0

        Obliczenia()
        Exit Sub

L0:
        decCenaKWH = 0

        Obliczenia()

    End Sub

    Private Sub btnAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnuluj.Click

        booOK = False
        ' Closing a dialog does not dispose it, so the caller can still read booOK and the public
        ' fields.
        Me.Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        booOK = True

        ' Inserts when there is no ID yet and updates otherwise. booOK is set to True before the
        ' save, whatever its outcome.
        If intIDExtend = 0 Then
            DodajExtend()
        Else
            ZapisanieExtend()
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes back only the stored inputs, not the computed amounts. Like WprowadzExtend, it needs
    ''' an existing row with intIDExtend.
    ''' </summary>
    Public Sub ZapisanieExtend()


        Dim db As New TalsaVikClasses1DataContext
        Dim rowExtend As tabDodatkiExtend = (From c In db.tabDodatkiExtends Where c.ID = intIDExtend).First

        rowExtend.fldDochod = decDochodGospodarstwa
        rowExtend.fldPowierzchnia = decPowierzchnia
        rowExtend.fldKoszt = decKwotaWydatkow
        rowExtend.fldCenaKWH = decCenaKWH
        rowExtend.fldBrakCO = booBrakCO
        rowExtend.fldBrakCW = booBrakCW
        rowExtend.fldBrakGAZ = booBrakGAZ

        db.SubmitChanges()

    End Sub

    ''' <summary>
    ''' Inserts a row built from the current input fields. On a failed save it shows the message and
    ''' leaves intIDExtend at 0.
    ''' </summary>
    Public Sub DodajExtend()

        Dim db As New TalsaVikClasses1DataContext

        Dim newExtend As New tabDodatkiExtend

        With newExtend
            .fldDochod = decDochodGospodarstwa
            .fldPowierzchnia = decPowierzchnia
            .fldKoszt = decKwotaWydatkow
            .fldCenaKWH = decCenaKWH
            .fldBrakCO = booBrakCO
            .fldBrakCW = booBrakCW
            .fldBrakGAZ = booBrakGAZ
        End With

        db.tabDodatkiExtends.InsertOnSubmit(newExtend)
        Try
            db.SubmitChanges()
            ' The ID is read after SubmitChanges, since the new row only has it once it has been
            ' saved.
            intIDExtend = newExtend.ID
        Catch tmpException As Exception
            MsgBox("Wystąpił błąd przy dodawaniu decyzji. " & tmpException.Message, MsgBoxStyle.Critical)
        End Try

        db.Dispose()


    End Sub
End Class
