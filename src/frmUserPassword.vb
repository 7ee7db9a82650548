Public Class frmUserPassword
    Public booNoweHaslo As Boolean
    Public strStareHaslo As String
    Public strHaslo As String

    Private Sub frmUserPassword_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A user without a password has no old one to give.
        txtStareHaslo.Enabled = Not booNoweHaslo
        Label1.Enabled = Not booNoweHaslo
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        strStareHaslo = txtStareHaslo.Text
        strHaslo = txtHaslo.Text
        Me.Close()
    End Sub
End Class
