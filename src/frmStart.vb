''' <summary>
''' Serves as the main menu after login: its title shows the logged-in user's first and last name,
''' each button opens one administration window as a modal dialog that is disposed when it closes,
''' and the close button ends the application.
''' </summary>
Public Class frmStart
    Private Sub btnUzytkownicy_Click(sender As Object, e As EventArgs) Handles btnUzytkownicy.Click
        ' Modal forms are not disposed automatically when closed, so the Using block frees each
        ' one once ShowDialog returns.
        Using frm As New frmUserAdmin
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub frmStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "QUARITRO Dodatki mieszkaniowe" & " zalogowano: " & CurrentLogUser.Imie & " " & CurrentLogUser.Nazwisko
    End Sub

    Private Sub btnDecyzje_Click(sender As Object, e As EventArgs) Handles btnDecyzje.Click
        Using frm As New frmDecyzje
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnWnioskodawcy_Click(sender As Object, e As EventArgs) Handles btnWnioskodawcy.Click
        Using frm As New frmWnioskodawcy
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnLokalizacje_Click(sender As Object, e As EventArgs) Handles btnLokalizacje.Click
        Using frm As New frmLokalizacje
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnZamknij_Click(sender As Object, e As EventArgs) Handles btnZamknij.Click
        ' End stops the process at once, so LoginOff has to run before it.
        LoginOff()
        End
    End Sub

    Private Sub btnKonfiguracja_Click(sender As Object, e As EventArgs) Handles btnKonfiguracja.Click
        Using frm As New frmKonfiguracja
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Dim url As String = "https://software-author.example/"
        System.Diagnostics.Process.Start(url)
    End Sub
End Class
