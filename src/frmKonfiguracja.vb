''' <summary>
''' A configuration form that copies application settings into text boxes when it loads and writes
''' them back when the save button is clicked, then persists them and closes, while the cancel
''' button closes without writing anything. The reduction percentage is the only numeric field: it
''' is shown with up to four decimals and parsed back through a lenient conversion that turns
''' unreadable text into zero. A live check marks that field when its value falls outside 50 to 90,
''' but this mark does not stop saving. The remaining buttons open modal sub-forms for the rate
''' tables, the minimum pension rates and the database settings.
''' </summary>
Public Class frmKonfiguracja

    Private Sub frmKonfiguracja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtKonto.Text = My.Settings.NrKonta
        txtNazwa.Text = My.Settings.Adres
        txtAdres.Text = My.Settings.Adres1
        txtAdres1.Text = My.Settings.Adres2
        txtMiejscowosc.Text = My.Settings.Miejscowosc
        txtFormatMieszkaniowy.Text = My.Settings.FormatMieszkaniowy
        txtFormatEnergetyczny.Text = My.Settings.FormatEnergetyczny
        txtPodstawaPrawna.Text = My.Settings.PodstawaPrawna
        txtUzasadnienie.Text = My.Settings.Uzasadnienie
        txtZgoda.Text = My.Settings.Zgoda
        txtOdwolanie.Text = My.Settings.Odwolanie
        txtKod.Text = My.Settings.Kod
        txtPodstawaEnergetyczny.Text = My.Settings.PodstawaEnergetyczny
        txtPouczenieEnergetyczny.Text = My.Settings.PouczenieEnergetyczny
        txtOrzeczenie.Text = My.Settings.OrzeczenieMieszkaniowy
        ' The "0.####" format drops trailing zeros and keeps at most four decimals, so 80 shows as
        ' "80" and 75.5 shows as "75.5".
        txtOgraniczenieUchwala.Text = My.Settings.ObnizenieUchalaProcent.ToString("0.####")
        txtPouczenie.Text = My.Settings.Pouczenie
        txtEnergetycznyUzasadnienie.Text = My.Settings.EnergetycznyUzasadnienie
        txtKlauzula.Text = My.Settings.Klauzula
    End Sub
    
    Private Sub btnAnuluj_Click(sender As System.Object, e As System.EventArgs) Handles btnAnuluj.Click
        ' Nothing is assigned to My.Settings here, so any edits in the text boxes are discarded.
        Me.Close()
    End Sub

    Private Sub btnZapisz_Click(sender As System.Object, e As System.EventArgs) Handles btnZapisz.Click
        My.Settings.NrKonta = txtKonto.Text
        My.Settings.Adres = txtNazwa.Text
        My.Settings.Adres1 = txtAdres.Text
        My.Settings.Adres2 = txtAdres1.Text
        My.Settings.Miejscowosc = txtMiejscowosc.Text
        My.Settings.FormatMieszkaniowy = txtFormatMieszkaniowy.Text
        My.Settings.FormatEnergetyczny = txtFormatEnergetyczny.Text
        My.Settings.PodstawaPrawna = txtPodstawaPrawna.Text
        My.Settings.Uzasadnienie = txtUzasadnienie.Text
        My.Settings.Zgoda = txtZgoda.Text
        My.Settings.Odwolanie = txtOdwolanie.Text
        My.Settings.Kod = txtKod.Text
        My.Settings.PodstawaEnergetyczny = txtPodstawaEnergetyczny.Text
        My.Settings.PouczenieEnergetyczny = txtPouczenieEnergetyczny.Text
        My.Settings.OrzeczenieMieszkaniowy = txtOrzeczenie.Text
        ' The value is stored even if the validator has flagged it, and text that cannot be
        ' converted is stored as 0.
        My.Settings.ObnizenieUchalaProcent = ConvertNaDecimal(txtOgraniczenieUchwala.Text)
        My.Settings.Pouczenie = txtPouczenie.Text
        My.Settings.EnergetycznyUzasadnienie = txtEnergetycznyUzasadnienie.Text
        My.Settings.Klauzula = txtKlauzula.Text
        ' Save writes the assigned values to the settings store before the form closes.
        My.Settings.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' CDec parses using the current culture, and any conversion error, including an empty string,
    ''' jumps to L0 and returns 0.
    ''' </summary>
    Private Function ConvertNaDecimal(ByVal strString As String) As Decimal
        On Error GoTo L0
        Dim intValue As Decimal
        intValue = CDec(strString)
        ' This disables the error handler so that later lines are not redirected to L0.
        On Error GoTo 0
        ConvertNaDecimal = intValue
        Exit Function

L0:
        ConvertNaDecimal = 0
    End Function

    Private Sub btnStawkiEnergetycznego_Click(sender As System.Object, e As System.EventArgs) Handles btnStawkiEnergetycznego.Click
        Dim frm As New frmStawkiEnergetyczny
        ' ShowDialog blocks until the sub-form is closed, and Close is then called on it.
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub btnStawkiMieszkaniowy_Click(sender As System.Object, e As System.EventArgs) Handles btnStawkiMieszkaniowy.Click
        Dim frm As New frmStawkiMieszkaniowy
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub txtOgraniczenieUchwala_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOgraniczenieUchwala.TextChanged
        Dim zmienna As Decimal
        zmienna = ConvertNaDecimal(txtOgraniczenieUchwala.Text)
        ' Empty or non-numeric text converts to 0 and is therefore flagged, 49.9 is flagged, and
        ' both 50 and 90 pass.
        If zmienna < 50 Or zmienna > 90 Then
            ErrorProvider1.SetError(txtOgraniczenieUchwala, "Procent ograniczenia powinien być >=50 oraz <=90")
        Else
            ' An empty message clears the error indicator next to the box.
            ErrorProvider1.SetError(txtOgraniczenieUchwala, "")
        End If
    End Sub

    Private Sub btnNajnizszaEmerytura_Click(sender As System.Object, e As System.EventArgs) Handles btnNajnizszaEmerytura.Click
        Dim frm As New frmStawkiNajnEmeryt
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub btnBaza_Click(sender As System.Object, e As System.EventArgs) Handles btnBaza.Click
        Dim frm As New frmKonfiguracjaBazy
        frm.ShowDialog()
        frm.Close()
    End Sub
End Class
