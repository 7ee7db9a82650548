''' <summary>
''' Edits a login and two name fields in a dialog: the caller sets the public fields before showing
''' it, Load copies them into the boxes, and each text change re-checks them. After closing, booOK
''' tells the caller whether OK wrote the edited text back into the fields.
''' </summary>
Public Class frmUserAddNew
    Public strLogin As String
    Public strImie As String
    Public strNazwisko As String
    Public booOK As Boolean
    Public booPopraw As Boolean

    Private Sub frmUserAddNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If booPopraw Then
            Me.Text = "Popraw użytkownika"
        Else
            Me.Text = "Dodaj użytkownika"
        End If

        txtLogin.Text = strLogin
        txtImie.Text = strImie
        txtNazwisko.Text = strNazwisko

        ' Sets OK's starting state from the preloaded values, so editing a complete user opens
        ' with OK enabled.
        TestOK()
    End Sub

    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click
        booOK = False
        ' Closing a dialog does not dispose it, so the caller can still read booOK and the
        ' string fields after the dialog returns.
        Me.Close()
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The fields are overwritten only here, so Cancel leaves the caller's values unchanged.
        strLogin = txtLogin.Text
        strImie = txtImie.Text
        strNazwisko = txtNazwisko.Text
        booOK = True
        Me.Close()
    End Sub
    Private Sub TestOK()
        ' Any blank box disables OK, but whitespace-only text counts as filled, since " " has
        ' length 1.
        If Len(txtLogin.Text) > 0 And Len(txtImie.Text) > 0 And Len(txtNazwisko.Text) > 0 Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If
    End Sub

    Private Sub txtLogin_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtLogin.TextChanged
        TestOK()
    End Sub
    Private Sub txtImie_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtImie.TextChanged
        TestOK()
    End Sub
    Private Sub txtNazwisko_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNazwisko.TextChanged
        TestOK()
    End Sub
End Class
