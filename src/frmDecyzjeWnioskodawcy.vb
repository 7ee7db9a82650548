''' <summary>
''' Loads tabDecyzjeWnioskodawcy rows using intIDWnioskodawca as the Fill parameter and titles the
''' form with strImieINazwisko, so callers must set both public fields before showing it.
''' </summary>
Public Class frmDecyzjeWnioskodawcy
    Public intIDWnioskodawca As Integer
    Public strImieINazwisko As String

    Private Sub btnZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZamknij.Click
        Me.Close()
    End Sub

    Private Sub frmDecyzjeWnioskodawcy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs only on Load, so later changes to intIDWnioskodawca do not refill the table.
        Me.TabDecyzjeWnioskodawcyTableAdapter.Fill(Me.TalsaVikDataSet.tabDecyzjeWnioskodawcy, Me.intIDWnioskodawca)
        Me.Text = "Decyzje " & Me.strImieINazwisko
    End Sub

End Class
