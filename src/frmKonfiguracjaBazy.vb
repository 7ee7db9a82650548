Public Class frmKonfiguracjaBazy

    Private Sub frmKonfiguracjaBazy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' WczytajKonfigurację
        Me.txtDatabase.Text = My.Settings.ConnectionString

    End Sub

    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All three connection settings get the same text, unvalidated, so empty text is saved too.
    ''' </summary>
    Private Sub btnZapisz_Click(sender As Object, e As EventArgs) Handles btnZapisz.Click
        My.Settings.Item("TalsaVikConnectionString") = Me.txtDatabase.Text
        My.Settings.Item("Talsavik2ConnectionString") = Me.txtDatabase.Text
        My.Settings.ConnectionString = Me.txtDatabase.Text
        ' Under Mono a setting still at its default is saved empty: give each its own value first.
        For Each prop As System.Configuration.SettingsProperty In My.Settings.Properties
            My.Settings.Item(prop.Name) = My.Settings.Item(prop.Name)
        Next
        ' Without Save, edits last only until the application exits.
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
