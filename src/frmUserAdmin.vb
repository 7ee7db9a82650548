''' <summary>
''' Lets an administrator list, add, edit and delete user accounts, and lets any user change their
''' own password. The form loads the user table into TalsaVikDataSet when it opens. Each button
''' handler finds or creates a row in that in-memory table and then writes the changes back through
''' the table adapters. Add and edit go through the frmUserAddNew dialog, and password changes go
''' through frmUserPassword. The stored password is a hash built from the user's ID, the password
''' and the login.
''' </summary>
Public Class frmUserAdmin
    Private Sub frmUserAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every handler below reads and changes this loaded copy of tabUser, so it must be filled
        ' before any button is used.
        Me.TabUserTableAdapter.Fill(Me.TalsaVikDataSet.tabUser)

    End Sub

    Private Sub btnDodaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDodaj.Click
        Dim frmDodNowy As New frmUserAddNew
        If modUserControl.testUprawnien("ADM") Then
            With frmDodNowy
                ' booPopraw False opens the dialog in add mode, and its fields are read back only
                ' when booOK is set.
                .booPopraw = False
                .ShowDialog()
                Me.Select()
                If .booOK Then
                    Dim TabelaDanych As DataTable = TalsaVikDataSet.Tables("tabUser")
                    Dim wierszUzytkownika As DataRow = TabelaDanych.NewRow
                    wierszUzytkownika.Item("fldLogin") = .strLogin
                    ' A stored password of 0 marks an account with no password yet, so
                    ' btnHaslo_Click skips the old-password check for it.
                    wierszUzytkownika.Item("fldPassword") = 0
                    wierszUzytkownika.Item("fldImie") = .strImie
                    wierszUzytkownika.Item("fldNazwisko") = .strNazwisko
                    wierszUzytkownika.Item("fldDataHasla") = Now
                    TabelaDanych.Rows.Add(wierszUzytkownika)

                    Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)
                End If
            End With
        End If
    End Sub

    Private Sub btnPopraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPopraw.Click
        If modUserControl.testUprawnien("ADM") Then
            ' The first selected cell is taken as the user's ID, which FindByID looks up in the
            ' loaded table.
            Dim User As TalsaVikDataSet.tabUserRow = _
               Me.TalsaVikDataSet.tabUser.FindByID(CInt(Me.TabUserDataGridView.SelectedCells.Item(0).Value))
            Dim frmDodNowy As New frmUserAddNew
            With frmDodNowy
                .booPopraw = True
                ' The login is passed in but never copied back, so editing can change only the
                ' first and last name.
                .strLogin = User.fldLogin
                .strImie = User.fldImie
                .strNazwisko = User.fldNazwisko
                .ShowDialog()
                Me.Select()
                If .booOK Then
                    User.Item("fldImie") = .strImie
                    User.Item("fldNazwisko") = .strNazwisko
                    Me.TableAdapterManager.UpdateAll(TalsaVikDataSet)
                End If
            End With
        End If
    End Sub

    Private Sub btnHaslo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaslo.Click
        Dim User As TalsaVikDataSet.tabUserRow = _
           Me.TalsaVikDataSet.tabUser.FindByID(CInt(Me.TabUserDataGridView.SelectedCells.Item(0).Value))
        ' Users may change their own password, and anyone else needs the ADM right; if both checks
        ' fail, the message in the Else branch is shown.
        If (User.ID = Main.CurrentLogUser.ID) Or modUserControl.testUprawnienNoMessage("ADM") Then
            Dim xHaslo As Integer = User.fldPassword
            Dim frmDodNowy As New frmUserPassword
            With frmDodNowy
                ' booNoweHaslo tells the dialog whether an existing password has to be confirmed.
                If xHaslo = 0 Then
                    .booNoweHaslo = True
                Else
                    .booNoweHaslo = False
                End If
                Dim wynikDialogu As System.Windows.Forms.DialogResult = .ShowDialog()
                Me.Select()
                ' Cancelling leaves the row unchanged.
                If wynikDialogu <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                ' The check value is the ID, old password and login joined and passed to
                ' String.GetHashCode; for example, ID 7, password "abc" and login "jan" hash
                ' "7abcjan", which must equal fldPassword.
                Dim strStaraID As String = Convert.ToString(User.ID) & .strStareHaslo & User.fldLogin

                If xHaslo = 0 Or xHaslo = strStaraID.GetHashCode Then
                    Dim strNowaID As String = Convert.ToString(User.ID) & .strHaslo & User.fldLogin
                    ' Only the hash is stored, and because the ID is part of the hashed string,
                    ' the same password gives a different stored value for each user.
                    User.Item("fldPassword") = strNowaID.GetHashCode
                    Me.TableAdapterManager.UpdateAll(TalsaVikDataSet)
                    MsgBox("Hasło dostępu użytkownika " & User.fldImie & " " & User.fldNazwisko & " zostało zmienione.", MsgBoxStyle.Information, "Sukces")
                Else
                    MsgBox("Podano niewłaściwe dotychczasowe hasło.", MsgBoxStyle.Critical, "Spróbuj jeszcze raz")
                End If

            End With
        Else
            MsgBox("Brak uprawnień do zmiany hasła użytkownika " & User.fldImie & " " & User.fldNazwisko, MsgBoxStyle.Critical, "Spróbuj jeszcze raz")
        End If

    End Sub

    Private Sub btnUsun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsun.Click
        If modUserControl.testUprawnien("ADM") Then
            Dim User As TalsaVikDataSet.tabUserRow = _
               Me.TalsaVikDataSet.tabUser.FindByID(CInt(Me.TabUserDataGridView.SelectedCells.Item(0).Value))
            ' The second selected cell is shown as the user's name in the confirmation prompt.
            If MsgBox("Czy na pewno usunąć użytkownika: " & Me.TabUserDataGridView.SelectedCells.Item(1).FormattedValue, _
                      MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Application.ProductName & " " & _
                      Application.ProductVersion) = MsgBoxResult.Yes Then
                ' Delete only marks the row, and the adapter's Update then sends the delete to the
                ' database.
                User.Delete()
                Me.TabUserTableAdapter.Update(Me.TalsaVikDataSet.tabUser)
            End If
        End If

    End Sub


    Private Sub TabUserDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabUserDataGridView.SelectionChanged
        If Me.TabUserDataGridView.SelectedRows.Count > 0 Then
            Me.btnPopraw.Enabled = True
        Else
            Me.btnPopraw.Enabled = False
        End If
        ' The Delete button is enabled only while the grid holds more than one row.
        If Me.TabUserDataGridView.RowCount > 1 Then
            Me.btnUsun.Enabled = True
        Else
            Me.btnUsun.Enabled = False
        End If
    End Sub

    Private Sub btnZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZamknij.Click
        Me.Close()
    End Sub
End Class
