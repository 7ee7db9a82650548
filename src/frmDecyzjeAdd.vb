' Edits one decision record in a dialog: the caller fills the public fields, shows the form and
' then reads the fields back, treating them as accepted only when booOK is True. Load copies the
' fields into the controls and turns applicant, location and transfer-account IDs into display
' text through LINQ queries on TalsaVikClasses1DataContext. Each edit handler writes the control
' value back into its field and calls TestOK, which sets ErrorProvider messages and enables btnOK.
' Applicants, locations, transfer recipients, decision numbers and allowance amounts are picked in
' modal child forms whose booOK decides whether their result is taken. An ID of -1 means nothing
' is selected.
Imports System.ComponentModel

Public Class frmDecyzjeAdd

    ''' <summary>
    ''' Number behind strDecyzjaNumer; it is handed to frmDecyzjeNumer and replaced by that dialog's
    ''' result.
    ''' </summary>
    Public intNumerDecyzji As Integer
    Public strDecyzjaNumer As String
    ''' <summary>
    ''' Zero together with an empty strDecyzjaNumerEnergetyczny whenever the energy amount is not
    ''' positive; set from GetNumerDodatekEnergetyczny or frmDecyzjeNumer otherwise.
    ''' </summary>
    Public intNumerDecyzjiEnergetyczny As Integer
    Public strDecyzjaNumerEnergetyczny As String
    Public datDataDecyzji As Date

    Public datDataOd As Date
    Public datDataDo As Date
    ''' <summary>
    ''' The applicant, location and three account IDs use -1 for no selection; TestOK reports an
    ''' error for -1 where a value is required.
    ''' </summary>
    Public intIDWnioskodawca As Integer
    Public intIDLokalizacja As Integer
    Public intIloscOsob As Integer
    Public decDodatek As Decimal
    Public decDodatekRyczalt As Decimal
    Public decEnergetyczny As Decimal
    Public booPrzelewDodatek As Boolean
    Public booPrzelewDodatekRyczalt As Boolean
    Public booPrzelewEnergetyczny As Boolean
    Public intIDKontoDodatek As Integer
    Public intIDKontoDodatekRyczalt As Integer
    Public intIDKontoEnergetyczny As Integer
    Public decProcent As Decimal
    ''' <summary>
    ''' Passed into frmObliczanieDodatku and replaced by its value when that dialog is confirmed.
    ''' </summary>
    Public intIDExtend As Integer
    Public datDataZlozeniaWniosku As Date

    ''' <summary>
    ''' Result for the caller: set True only by btnOK and False by btnAnuluj. TestOK declares its
    ''' own local booOK, so validation never writes this field.
    ''' </summary>
    Public booOK As Boolean

    Private Sub frmDecyzjeAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtDecyzjaNumer.Text = strDecyzjaNumer
        txtDecyzjaEnergetycznyNumer.Text = strDecyzjaNumerEnergetyczny
        ' Loaded dates are shown as given; they are snapped to month boundaries only when a picker
        ' is validated.
        dtpDataOd.Value = datDataOd
        dtpDataDo.Value = datDataDo
        dtpDataDecyzji.Value = datDataDecyzji
        dtpDataZlozeniaWniosku.Value = datDataZlozeniaWniosku
        If intIDWnioskodawca <> -1 Then
            txtWnioskodawca.Text = GetWnioskadawca(intIDWnioskodawca)
        Else txtWnioskodawca.Text = ""
        End If
        If intIDLokalizacja <> -1 Then
            txtLokalizacja.Text = GetLokalizacja(intIDLokalizacja)
        Else txtLokalizacja.Text = ""
        End If
        ' Setting the text raises txtIloscOsob_TextChanged, which parses it back and enables
        ' btnAutoEnergetyczny for a non-zero count.
        txtIloscOsob.Text = intIloscOsob

        chkDodatekPrzelew.Checked = booPrzelewDodatek
        ' The handler is called directly because assigning Checked its current value raises no
        ' CheckedChanged, and the panel visibility and boolean flag must still match. When the
        ' flag is False the handler resets the account ID to -1, so an account loaded for an
        ' unticked transfer is dropped before its name is looked up below.
        chkDodatekPrzelew_CheckedChanged(0, e)
        chkPrzelewEnergetyczny.Checked = booPrzelewEnergetyczny
        chkPrzelewEnergetyczny_CheckedChanged(0, e)
        chkDodatekRyczaltPrzelew.Checked = booPrzelewDodatekRyczalt
        chkDodatekRyczaltPrzelew_CheckedChanged(0, e)

        ' Runs after the checkbox handlers, so an unticked transfer has ID -1 here and normally
        ' shows an empty box.
        txtPrzelewDodatek.Text = GetPrzelew(intIDKontoDodatek)
        txtPrzelewEnergetyczny.Text = GetPrzelew(intIDKontoEnergetyczny)
        txtPrzelewDodatekRyczalt.Text = GetPrzelew(intIDKontoDodatekRyczalt)

        ' These assignments raise the TextChanged handlers, which parse the text back into the
        ' fields. For a positive energy amount with the number panel hidden, that handler
        ' generates a fresh energy decision number, replacing the one shown in
        ' txtDecyzjaEnergetycznyNumer.
        txtDodatek.Text = decDodatek.ToString("0.00")
        txtDodatekRyczalt.Text = decDodatekRyczalt.ToString("0.00")
        txtEnergetyczny.Text = decEnergetyczny.ToString("0.00")
        txtProcent.Text = decProcent.ToString("0.00")
        ' Final pass so the error icons and btnOK reflect the fully loaded state.
        TestOK()
    End Sub
    ''' <summary>
    ''' Returns "name (account)" for a transfer recipient, or an empty string when no row has that
    ''' ID, including -1. A new data context is created per call, and Any and First each run the
    ''' query.
    ''' </summary>
    Private Function GetPrzelew(intID As Integer) As String
        Dim dc As New TalsaVikClasses1DataContext
        Dim rowPrzelew = From rowProdukty In dc.tabOdbiorcyPrzelewows
                                       Where rowProdukty.ID = intID
                                       Select rowProdukty
        If rowPrzelew.Any Then
            Return rowPrzelew.First.fldNazwa & " (" & rowPrzelew.First.fldKonto & ")"
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Builds first and last name of an applicant; only the middle branch appends " PESEL:" and the
    ''' PESEL. An unknown ID gives an empty string.
    ''' </summary>
    Private Function GetWnioskadawca(intID As Integer) As String
        Dim dc As New TalsaVikClasses1DataContext
        Dim rowWnioskodawcy = From rowProdukty In dc.tabWnioskodawcies
                                       Where rowProdukty.ID = intID
                                       Select rowProdukty
        If rowWnioskodawcy.Any Then
            If rowWnioskodawcy.First.fldPesel <> 1 And rowWnioskodawcy.First.fldPesel <> "" Then
                Return rowWnioskodawcy.First.fldImie & " " & rowWnioskodawcy.First.fldNazwisko
            ElseIf rowWnioskodawcy.First.fldPesel <> "" Then
                Return rowWnioskodawcy.First.fldImie & " " & rowWnioskodawcy.First.fldNazwisko & " PESEL:" & rowWnioskodawcy.First.fldPesel
            Else
                Return rowWnioskodawcy.First.fldImie & " " & rowWnioskodawcy.First.fldNazwisko
            End If
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Formats an address: with a street, "town, street house" such as "A, B 5"; without one, "town
    ''' house" such as "A 5". A flat number is appended after a slash, giving "A, B 5/3". An unknown
    ''' ID gives an empty string.
    ''' </summary>
    Private Function GetLokalizacja(intID As Integer) As String
        Dim dc As New TalsaVikClasses1DataContext
        Dim rowLokalizacje = From rowProdukty In dc.tabLokalizacjes
                                       Where rowProdukty.ID = intID
                                       Select rowProdukty
        If rowLokalizacje.Any Then
            If rowLokalizacje.First.fldUlica <> "" Then
                Dim strWynik As String
                strWynik = rowLokalizacje.First.fldMiejscowosc & ", " & rowLokalizacje.First.fldUlica & " " & rowLokalizacje.First.fldNrDom
                If rowLokalizacje.First.fldNrMieszk <> "" Then strWynik = strWynik & "/" & rowLokalizacje.First.fldNrMieszk
                Return strWynik
            Else
                Dim strWynik As String
                strWynik = rowLokalizacje.First.fldMiejscowosc & " " & rowLokalizacje.First.fldNrDom
                If rowLokalizacje.First.fldNrMieszk <> "" Then strWynik = strWynik & "/" & rowLokalizacje.First.fldNrMieszk
                Return strWynik
            End If
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Validates the fields, not the controls, so every handler must store its value before calling
    ''' here. Each check sets or clears one control's error text and clears the local flag on
    ''' failure; btnOK is enabled only if all blocking checks pass.
    ''' </summary>
    Private Sub TestOK()
        Dim booOK As Boolean = True
        Dim decStawkaEnergetyczny As Decimal
        If strDecyzjaNumer <> "" Then
            ErrorProvider1.SetError(txtDecyzjaNumer, "")
        Else
            ErrorProvider1.SetError(txtDecyzjaNumer, "Brak numeru decyzji")
            booOK = False
        End If

        ' With the start snapped to the 1st and the end to the month's last day, DateDiff counts
        ' month boundaries crossed: start 1 January and end 30 June gives 5 and passes, while an
        ' end of 31 July gives 6 and is rejected, so at most six calendar months fit.
        If datDataOd >= datDataDo Then
            ErrorProvider1.SetError(dtpDataOd, "Data powinna być wcześniejsza od daty końcowej")
            ErrorProvider1.SetError(dtpDataDo, "Data powinna być późniejsza od daty początkowej")

        ElseIf DateDiff(DateInterval.Month, datDataOd, datDataDo) > 5 Then
            ErrorProvider1.SetError(dtpDataOd, "Różnica dat większa niż 6 miesięcy")
            ErrorProvider1.SetError(dtpDataDo, "Różnica dat większa niż 6 miesięcy")
            booOK = False
        Else
            ErrorProvider1.SetError(dtpDataOd, "")
            ErrorProvider1.SetError(dtpDataDo, "")
        End If

        If intIDWnioskodawca = -1 Then
            ErrorProvider1.SetError(txtWnioskodawca, "Bark wybranego wnioskodawcy")
            booOK = False
        Else
            ErrorProvider1.SetError(txtWnioskodawca, "")
        End If

        If intIloscOsob <= 0 Then
            ErrorProvider1.SetError(txtIloscOsob, "Liczba osób powinna być większa od 0")
            booOK = False
        Else
            ErrorProvider1.SetError(txtIloscOsob, "")
        End If

        If intIDLokalizacja = -1 Then
            ErrorProvider1.SetError(txtLokalizacja, "Brak wybranej lokalizacji")
            booOK = False
        Else
            ErrorProvider1.SetError(txtLokalizacja, "")
        End If

        ' A transfer account is required only while its transfer box is ticked.
        If booPrzelewDodatek = True Then
            If intIDKontoDodatek = -1 Then
                ErrorProvider1.SetError(txtPrzelewDodatek, "Brak wybranego konta do przelewu dodatku")
                booOK = False
            Else
                ErrorProvider1.SetError(txtPrzelewDodatek, "")
            End If
        End If

        If booPrzelewDodatekRyczalt = True Then
            If intIDKontoDodatekRyczalt = -1 Then
                ErrorProvider1.SetError(txtPrzelewDodatekRyczalt, "Brak wybranego konta do przelewu ryczałtu")
                booOK = False
            Else
                ErrorProvider1.SetError(txtPrzelewDodatekRyczalt, "")
            End If
        End If

        If booPrzelewEnergetyczny = True Then
            If intIDKontoEnergetyczny = -1 Then
                ErrorProvider1.SetError(txtPrzelewEnergetyczny, "Brak wybranego konta do przelewu dodatku energetycznego")
                booOK = False
            Else
                ErrorProvider1.SetError(txtPrzelewEnergetyczny, "")
            End If
        End If


        If decDodatek <= 0 Then
            ErrorProvider1.SetError(txtDodatek, "Kwota dodatku powinna być większa od 0")
            booOK = False
        Else
            ErrorProvider1.SetError(txtDodatek, "")
        End If

        If booPrzelewDodatek = True Then
            If intIDKontoDodatek = -1 Then
                ErrorProvider1.SetError(txtPrzelewDodatek, "Należy wybrać odbiorcę przelewu dodatku mieszkaniowego")
                booOK = False
            End If
        End If

        If booPrzelewEnergetyczny = True Then
            If intIDKontoEnergetyczny = -1 Then
                ErrorProvider1.SetError(txtPrzelewEnergetyczny, "Należy wybrać odbiorcę przelewu dodatku energetycznego")
                booOK = False
            End If
        End If

        ' A positive energy amount is compared with the rate stored for the household size; a
        ' mismatch only shows a message with the expected rate and does not change the local flag.
        If decEnergetyczny > 0 Then
            decStawkaEnergetyczny = GetStawkaEnergetycznego(intIloscOsob)
            If decStawkaEnergetyczny <> decEnergetyczny Then
                ErrorProvider1.SetError(txtEnergetyczny, "Nieprawidłowa stawka dodatku energetycznego powinno być " & decStawkaEnergetyczny.ToString("0.00"))
            Else
                ErrorProvider1.SetError(txtEnergetyczny, "")
            End If
        Else
            ErrorProvider1.SetError(txtEnergetyczny, "")
        End If

        ' Shows a message for a zero percentage without changing the local flag.
        If decProcent = 0 Then
            ErrorProvider1.SetError(txtProcent, "Procent udziału powinien być większy od 0")
        Else
            ErrorProvider1.SetError(txtProcent, "")
        End If

        btnOK.Enabled = booOK
    End Sub
    ''' <summary>
    ''' Returns the rate of the first row whose inclusive range fldIlOsobOd..fldIlOsobDo contains
    ''' the count, or 0 when no range matches. For example, with rows 1..1 and 2..3, a count of 2
    ''' selects the second row.
    ''' </summary>
    Private Function GetStawkaEnergetycznego(intIleOsob As Integer) As Double

        Dim dc As New TalsaVikClasses1DataContext
        Dim rowStawkiWynik = From rowStawki In dc.tabStawkiEnergetycznies
                                        Where rowStawki.fldIlOsobOd <= intIleOsob And rowStawki.fldIlOsobDo >= intIleOsob
                                        Select rowStawki
        If rowStawkiWynik.Any Then
            Return rowStawkiWynik.First.fldStawka
        Else
            Return 0

        End If

    End Function

    ''' <summary>
    ''' Selecting all on focus lets a typed value replace the old amount.
    ''' </summary>
    Private Sub txtDodatek_GotFocus(sender As Object, e As EventArgs) Handles txtDodatek.GotFocus
        txtDodatek.SelectAll()
    End Sub

    Private Sub txtDodatek_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDodatek.KeyPress
        ' TrapKeyWithDecimal decides from the key code and current text whether the keystroke is
        ' swallowed.
        e.Handled = TrapKeyWithDecimal(Asc(e.KeyChar), txtDodatek.Text)
    End Sub

    Private Sub txtDodatek_LostFocus(sender As Object, e As EventArgs) Handles txtDodatek.LostFocus
        ' The text is converted implicitly to Decimal; TextChanged has usually stored the same
        ' value already.
        decDodatek = txtDodatek.Text
        TestOK()
    End Sub
    Private Sub txtEnergetyczny_GotFocus(sender As Object, e As EventArgs) Handles txtEnergetyczny.GotFocus
        txtEnergetyczny.SelectAll()
    End Sub

    Private Sub txtEnergetyczny_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEnergetyczny.KeyPress
        e.Handled = TrapKeyWithDecimal(Asc(e.KeyChar), txtEnergetyczny.Text)
    End Sub

    Private Sub txtEnergetyczny_LostFocus(sender As Object, e As EventArgs) Handles txtEnergetyczny.LostFocus
        decEnergetyczny = txtEnergetyczny.Text
        TestOK()
    End Sub

    ''' <summary>
    ''' Shows or hides the recipient label, box and button with the checkbox and keeps
    ''' booPrzelewDodatek in step; unticking also clears the chosen account to -1.
    ''' </summary>
    Private Sub chkDodatekPrzelew_CheckedChanged(sender As Object, e As EventArgs) Handles chkDodatekPrzelew.CheckedChanged
        If chkDodatekPrzelew.Checked Then
            labPrzelewDodatek.Visible = True
            txtPrzelewDodatek.Visible = True
            btnPrzelewDodatek.Visible = True
        Else
            labPrzelewDodatek.Visible = False
            txtPrzelewDodatek.Visible = False
            btnPrzelewDodatek.Visible = False
            intIDKontoDodatek = -1
        End If
        If chkDodatekPrzelew.Checked Then
            booPrzelewDodatek = True
        Else
            booPrzelewDodatek = False
        End If
        TestOK()
    End Sub


    Private Sub chkPrzelewEnergetyczny_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrzelewEnergetyczny.CheckedChanged
        If chkPrzelewEnergetyczny.Checked Then
            labPrzelewEnergetyczny.Visible = True
            txtPrzelewEnergetyczny.Visible = True
            btnPrzelewEnergetyczny.Visible = True
        Else
            labPrzelewEnergetyczny.Visible = False
            txtPrzelewEnergetyczny.Visible = False
            btnPrzelewEnergetyczny.Visible = False
            intIDKontoEnergetyczny = -1
        End If
        If chkPrzelewEnergetyczny.Checked Then
            booPrzelewEnergetyczny = True
        Else
            booPrzelewEnergetyczny = False
        End If
        TestOK()
    End Sub

    ''' <summary>
    ''' Snaps the start to the first day of its month, e.g. 15 March becomes 1 March, and writes it
    ''' back to the picker.
    ''' </summary>
    Private Sub dtpDataOd_Validating(sender As Object, e As CancelEventArgs) Handles dtpDataOd.Validating
        Dim datData As Date
        datData = dtpDataOd.Value
        datDataOd = DateSerial(Year(datData), Month(datData), 1)
        dtpDataOd.Value = datDataOd
        TestOK()
    End Sub

    ''' <summary>
    ''' Snaps the end to the last day of its month: 10 April goes to 1 April, plus one month is 1
    ''' May, minus one day is 30 April. This also handles month lengths and leap years.
    ''' </summary>
    Private Sub dtpDataDo_Validating(sender As Object, e As CancelEventArgs) Handles dtpDataDo.Validating
        Dim datData As Date
        datData = dtpDataDo.Value
        datData = DateSerial(Year(datData), Month(datData), 1)
        Dim datDataDoOut As Date
        datDataDoOut = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, datData))
        dtpDataDo.Value = datDataDoOut
        datDataDo = datDataDoOut
        TestOK()
    End Sub

    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click
        booOK = False
        Me.Close()
    End Sub
    ''' <summary>
    ''' The current account ID is handed in so the picker can start from it; the result is taken
    ''' only when the dialog reports booOK.
    ''' </summary>
    Private Sub btnPrzelewDodatek_Click(sender As Object, e As EventArgs) Handles btnPrzelewDodatek.Click
        Dim OutForm As New frmOdbiorcyPrzelewow
        With OutForm
            .intIDPrzelew = intIDKontoDodatek
            .ShowDialog()
            If .booOK Then
                intIDKontoDodatek = .intIDPrzelew
                txtPrzelewDodatek.Text = GetPrzelew(intIDKontoDodatek)
            End If
        End With
        ' Only drops the reference; the form itself is not disposed here.
        OutForm = Nothing
        TestOK()
    End Sub
    Private Sub btnPrzelewEnergetyczny_Click(sender As Object, e As EventArgs) Handles btnPrzelewEnergetyczny.Click
        Dim OutForm As New frmOdbiorcyPrzelewow
        With OutForm
            .intIDPrzelew = intIDKontoEnergetyczny
            .ShowDialog()
            If .booOK Then
                intIDKontoEnergetyczny = .intIDPrzelew
                txtPrzelewEnergetyczny.Text = GetPrzelew(intIDKontoEnergetyczny)
            End If
        End With
        OutForm = Nothing
        TestOK()
    End Sub

    ''' <summary>
    ''' Same pattern as the transfer pickers, for the applicant; a cancelled dialog leaves the ID
    ''' and text unchanged.
    ''' </summary>
    Private Sub btnAddWnioskodawca_Click(sender As Object, e As EventArgs) Handles btnAddWnioskodawca.Click
        Dim OutForm As New frmWnioskodawcy
        With OutForm
            .intIDWnioskodawca = intIDWnioskodawca
            .ShowDialog()
            If .booOK Then
                intIDWnioskodawca = .intIDWnioskodawca
                txtWnioskodawca.Text = GetWnioskadawca(intIDWnioskodawca)
            End If
        End With
        OutForm = Nothing
        TestOK()
    End Sub

    Private Sub btnAddLokalizacja_Click(sender As Object, e As EventArgs) Handles btnAddLokalizacja.Click
        Dim OutForm As New frmLokalizacje
        With OutForm
            .intIDLokalizacja = intIDLokalizacja
            .ShowDialog()
            If .booOK Then
                intIDLokalizacja = .intIDLokalizacja
                txtLokalizacja.Text = GetLokalizacja(intIDLokalizacja)
            End If
        End With
        OutForm = Nothing
        TestOK()
    End Sub

    Private Sub txtDecyzjaNumer_GotFocus(sender As Object, e As EventArgs) Handles txtDecyzjaNumer.GotFocus
        txtDecyzjaNumer.SelectAll()
    End Sub

    ''' <summary>
    ''' Editing the number by hand updates strDecyzjaNumer; an empty text makes TestOK block OK.
    ''' </summary>
    Private Sub txtDecyzjaNumer_TextChanged(sender As Object, e As EventArgs) Handles txtDecyzjaNumer.TextChanged
        strDecyzjaNumer = txtDecyzjaNumer.Text
        TestOK()
    End Sub

    ''' <summary>
    ''' The conversion is guarded by On Error: text that is not a Decimal, such as an empty box,
    ''' jumps to L0, which sets the amount to 0 and returns without calling TestOK.
    ''' </summary>
    Private Sub txtDodatek_TextChanged(sender As Object, e As EventArgs) Handles txtDodatek.TextChanged
        Dim decOutPut As Decimal
        On Error GoTo L0
        decOutPut = txtDodatek.Text
        On Error GoTo 0
        decDodatek = decOutPut
        TestOK()
        Exit Sub
L0:
        decDodatek = 0
    End Sub

    Private Sub txtEnergetyczny_TextChanged(sender As Object, e As EventArgs) Handles txtEnergetyczny.TextChanged
        Dim decOutPut As Decimal
        On Error GoTo L0
        decOutPut = txtEnergetyczny.Text
        On Error GoTo 0
        decEnergetyczny = decOutPut
        If decEnergetyczny > 0 Then
            ' The hidden number panel marks that no energy number has been assigned yet, so a
            ' number is generated only when the amount first becomes positive, not on each
            ' keystroke. The number and year come from the decision date.
            If labNumerDecyzjiEnergetyczny.Visible = False Then
                intNumerDecyzjiEnergetyczny = GetNumerDodatekEnergetyczny(dtpDataDecyzji.Value)
                strDecyzjaNumerEnergetyczny = MakeNumer(My.Settings.FormatEnergetyczny, intNumerDecyzjiEnergetyczny, Year(dtpDataDecyzji.Value))
                txtDecyzjaEnergetycznyNumer.Text = strDecyzjaNumerEnergetyczny
            End If
            labNumerDecyzjiEnergetyczny.Visible = True
            txtDecyzjaEnergetycznyNumer.Visible = True
            btnNumerDecyzjiEnergetyczny.Visible = True
        Else
            ' A zero or negative amount hides the number panel and clears the number, so the next
            ' positive amount generates a new one.
            labNumerDecyzjiEnergetyczny.Visible = False
            txtDecyzjaEnergetycznyNumer.Visible = False
            btnNumerDecyzjiEnergetyczny.Visible = False
            intNumerDecyzjiEnergetyczny = 0
            strDecyzjaNumerEnergetyczny = ""
        End If
        TestOK()
        Exit Sub
L0:
        decEnergetyczny = 0
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        booOK = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' Same pattern as the other transfer checkboxes, for the lump-sum payment.
    ''' </summary>
    Private Sub chkDodatekRyczaltPrzelew_CheckedChanged(sender As Object, e As EventArgs) Handles chkDodatekRyczaltPrzelew.CheckedChanged
        If chkDodatekRyczaltPrzelew.Checked Then
            labPrzelewDodatekRyczalt.Visible = True
            txtPrzelewDodatekRyczalt.Visible = True
            btnPrzelewDodatekRyczalt.Visible = True
        Else
            labPrzelewDodatekRyczalt.Visible = False
            txtPrzelewDodatekRyczalt.Visible = False
            btnPrzelewDodatekRyczalt.Visible = False
            intIDKontoDodatekRyczalt = -1
        End If
        If chkDodatekRyczaltPrzelew.Checked Then
            booPrzelewDodatekRyczalt = True
        Else
            booPrzelewDodatekRyczalt = False
        End If

        TestOK()
    End Sub

    Private Sub btnPrzelewDodatekRyczalt_Click(sender As Object, e As EventArgs) Handles btnPrzelewDodatekRyczalt.Click
        Dim OutForm As New frmOdbiorcyPrzelewow
        With OutForm
            .intIDPrzelew = intIDKontoDodatekRyczalt
            .ShowDialog()
            If .booOK Then
                intIDKontoDodatekRyczalt = .intIDPrzelew
                txtPrzelewDodatekRyczalt.Text = GetPrzelew(intIDKontoDodatekRyczalt)
            End If
        End With
        OutForm = Nothing
        TestOK()
    End Sub

    ''' <summary>
    ''' Stores the date and runs TestOK; ValueChanged already keeps the field current, without
    ''' validation.
    ''' </summary>
    Private Sub dtpDataDecyzji_Validating(sender As Object, e As CancelEventArgs) Handles dtpDataDecyzji.Validating
        datDataDecyzji = dtpDataDecyzji.Value
        TestOK()
    End Sub
    ''' <summary>
    ''' No explicit TestOK call is needed: setting txtDecyzjaNumer.Text raises its TextChanged
    ''' handler, which stores the number and validates. The decision year is passed so the number
    ''' can be formatted with it.
    ''' </summary>
    Private Sub btnNumerDecyzjiMieszkaniowy_Click(sender As Object, e As EventArgs) Handles btnNumerDecyzjiMieszkaniowy.Click

        Dim OutForm As New frmDecyzjeNumer
        With OutForm
            .strFormat = My.Settings.FormatMieszkaniowy
            .intRok = Year(dtpDataDecyzji.Value)
            .intNumer = intNumerDecyzji
            .ShowDialog()
            If .booOK Then
                intNumerDecyzji = .intNumer
                strDecyzjaNumer = .strNumer
                txtDecyzjaNumer.Text = strDecyzjaNumer
            End If
        End With
        OutForm = Nothing
    End Sub
    Private Sub txtDecyzjaEnergetycznyNumer_TextChanged(sender As Object, e As EventArgs) Handles txtDecyzjaEnergetycznyNumer.TextChanged
        strDecyzjaNumerEnergetyczny = txtDecyzjaEnergetycznyNumer.Text
        TestOK()
    End Sub
    Private Sub txtIloscOsob_GotFocus(sender As Object, e As EventArgs) Handles txtIloscOsob.GotFocus
        txtIloscOsob.SelectAll()
    End Sub

    Private Sub txtIloscOsob_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIloscOsob.KeyPress
        ' Unlike the amount boxes, this box uses TrapKeyNotDecimal to filter keystrokes.
        e.Handled = TrapKeyNotDecimal(Asc(e.KeyChar), txtIloscOsob.Text)
    End Sub

    ''' <summary>
    ''' Parses the person count; invalid or empty text falls to L0, which sets the count to 0,
    ''' disables automatic rate filling and still runs TestOK, so OK is blocked.
    ''' </summary>
    Private Sub txtIloscOsob_TextChanged(sender As Object, e As EventArgs) Handles txtIloscOsob.TextChanged
        Dim intOutPut As Integer

        On Error GoTo L0
        intOutPut = txtIloscOsob.Text
        On Error GoTo 0
        intIloscOsob = intOutPut
        If intIloscOsob <> 0 Then
            btnAutoEnergetyczny.Enabled = True
        Else
            btnAutoEnergetyczny.Enabled = False
        End If
        TestOK()
        Exit Sub
L0:
        intIloscOsob = 0
        btnAutoEnergetyczny.Enabled = False
        TestOK()
    End Sub

    ''' <summary>
    ''' Same guarded conversion as txtDodatek; a failed conversion sets the lump sum to 0 without
    ''' calling TestOK.
    ''' </summary>
    Private Sub txtDodatekRyczalt_TextChanged(sender As Object, e As EventArgs) Handles txtDodatekRyczalt.TextChanged
        Dim decOutPut As Decimal
        On Error GoTo L0
        decOutPut = txtDodatekRyczalt.Text
        On Error GoTo 0
        decDodatekRyczalt = decOutPut
        TestOK()
        Exit Sub
L0:
        decDodatekRyczalt = 0
    End Sub

    ''' <summary>
    ''' Writing the text lets txtEnergetyczny_TextChanged parse the amount, assign an energy number
    ''' if needed and validate. A count with no matching range writes 0.00, which hides the number
    ''' panel.
    ''' </summary>
    Private Sub btnAutoEnergetyczny_Click(sender As Object, e As EventArgs) Handles btnAutoEnergetyczny.Click
        txtEnergetyczny.Text = GetStawkaEnergetycznego(intIloscOsob).ToString("0.00")
    End Sub

    ''' <summary>
    ''' Same as the housing number button, but using the energy format setting and
    ''' intNumerDecyzjiEnergetyczny.
    ''' </summary>
    Private Sub btnNumerDecyzjiEnergetyczny_Click(sender As Object, e As EventArgs) Handles btnNumerDecyzjiEnergetyczny.Click

        Dim OutForm As New frmDecyzjeNumer
        With OutForm
            .strFormat = My.Settings.FormatEnergetyczny
            .intRok = Year(dtpDataDecyzji.Value)
            .intNumer = intNumerDecyzjiEnergetyczny
            .ShowDialog()
            If .booOK Then
                intNumerDecyzjiEnergetyczny = .intNumer
                strDecyzjaNumerEnergetyczny = .strNumer
                txtDecyzjaEnergetycznyNumer.Text = strDecyzjaNumerEnergetyczny
            End If
        End With
        OutForm = Nothing
    End Sub

    ''' <summary>
    ''' The calculation needs a person count, so the dialog opens only for a positive count and
    ''' otherwise a message is shown.
    ''' </summary>
    Private Sub btnObliczanieDodatku_Click(sender As Object, e As EventArgs) Handles btnObliczanieDodatku.Click
        Dim OutForm As New frmObliczanieDodatku
        With OutForm
            If intIloscOsob > 0 Then
                .intIDExtend = intIDExtend
                .intIleOsob = intIloscOsob
                .datDataZlozeniaWniosku = datDataZlozeniaWniosku
                .ShowDialog()
                If .booOK Then
                    ' The two amounts are set through the text boxes so their TextChanged handlers
                    ' update decDodatek and decDodatekRyczalt; the percentage is stored in the
                    ' field directly because its box has no handler here.
                    txtDodatek.Text = .decWyplataZarzadcy.ToString("0.00")
                    txtDodatekRyczalt.Text = .decWyplataRyczaltu.ToString("0.00")
                    decProcent = .decProcentUdzialWlasny
                    txtProcent.Text = decProcent.ToString("0.00")
                    intIDExtend = .intIDExtend
                    TestOK()
                End If
            Else
                MsgBox("Wprowadź najpierw ilość osób", MsgBoxStyle.Information, "QUARITRO Dodatki")
            End If
        End With
        OutForm = Nothing
    End Sub

    ''' <summary>
    ''' Keeps the field current on each change; number generation reads dtpDataDecyzji.Value
    ''' directly.
    ''' </summary>
    Private Sub dtpDataDecyzji_ValueChanged(sender As Object, e As EventArgs) Handles dtpDataDecyzji.ValueChanged
        datDataDecyzji = dtpDataDecyzji.Value
    End Sub

    ''' <summary>
    ''' The filing date has no validation and is only passed on to frmObliczanieDodatku.
    ''' </summary>
    Private Sub dtpDataZlozeniaWniosku_ValueChanged(sender As Object, e As EventArgs) Handles dtpDataZlozeniaWniosku.ValueChanged
        datDataZlozeniaWniosku = dtpDataZlozeniaWniosku.Value
    End Sub
End Class
