''' <summary>
''' Shows a login dialog that loads the user table, fills in the login saved after the last
''' successful sign-in, and checks the typed password against the stored value for that login. On
''' success it sets the public fields and hides the form so the caller can read them; cancel hides
''' it with booOK False. A timer closes the form after eleven ticks unless a key is pressed in
''' either text box.
''' </summary>
Public Class frmUserLogin
    Public booOK As Boolean = False
    Public intIDUser As Integer
    Public strLogin As String
    Public strImie As String
    Public strNazwisko As String
    ''' <summary>
    ''' Countdown that each tick lowers by one; starting at 11, the title shows 10 down to 0 and the
    ''' form closes on the eleventh tick.
    ''' </summary>
    Dim intAutoclose As Integer = 11

    Private Sub frmUserLogin_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If Not strLogin = "" Then
            txtPassword.Focus()
        Else
            txtLogin.Focus()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        intAutoclose -= 1
        Me.Text = "Logowanie pozostało " & intAutoclose.ToString & " s."
        If intAutoclose = 0 Then
            Me.Close()
        End If
    End Sub

    Private Sub frmUserLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Zaloguj queries this in-memory copy, so rows added elsewhere are only seen after the
        ' form loads again.
        Me.TabUserTableAdapter.Fill(Me.TalsaVikDataSet.tabUser)
        strLogin = GetSetting("TalsaVik", "User", "Name")
        txtLogin.Text = strLogin

    End Sub

    Private Sub btnAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnuluj.Click
        booOK = False
        ' Hiding rather than closing keeps the form alive so the caller can still read booOK.
        Me.Hide()
    End Sub

    Private Sub btnZaloguj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZaloguj.Click
        Zaloguj()
    End Sub

    Private Sub Zaloguj()
        Dim strPass As String = txtPassword.Text
        Dim valuesCust = From cust In TalsaVikDataSet.tabUser _
        Where cust.fldLogin = txtLogin.Text _
        Select cust.fldPassword
        If valuesCust.Any Then
            ' If a login appears more than once, only the first row is used.
            Dim passCust = valuesCust.First
            Dim valuesCust2 = From cust In TalsaVikDataSet.tabUser _
            Where cust.fldLogin = txtLogin.Text _
            Select cust.ID, cust.fldImie, cust.fldNazwisko
            Dim idCust = valuesCust2.First.ID
            strImie = valuesCust2.First.fldImie
            strNazwisko = valuesCust2.First.fldNazwisko
            ' The stored value is the hash code of ID, password and login joined as text, e.g. ID
            ' 7, password "abc" and login "jan" give "7abcjan".
            strPass = idCust & strPass & txtLogin.Text
            If passCust = strPass.GetHashCode Then
                intIDUser = idCust
                strLogin = txtLogin.Text
                booOK = True
                ' Load reads this setting back to prefill the login next time.
                SaveSetting("TalsaVik", "User", "Name", strLogin)
                Me.Hide()
            Else
                MsgBox("Błędne hasło", MsgBoxStyle.Critical, "Spróbuj jeszcze raz")
            End If
        Else
            MsgBox("Nieznany użytkownik", MsgBoxStyle.Critical, "Spróbuj jeszcze raz")
        End If

    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        ' Key code 13 is Enter.
        If e.KeyCode = 13 And btnZaloguj.Enabled = True Then
            Zaloguj()
        End If
        ' Any keystroke stops the auto-close countdown and restores the plain title.
        Timer1.Enabled = False
        Me.Text = "Logowanie"

    End Sub

    Private Sub TabUserBindingSource1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Pending edits are validated and committed to the binding source before the manager
        ' writes all dataset changes back.
        Me.Validate()
        Me.TabUserBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)
    End Sub

    Private Sub txtLogin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLogin.KeyDown
        Timer1.Enabled = False
        Me.Text = "Logowanie"

    End Sub

    Private Sub TabUserBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TabUserBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)

    End Sub
End Class
