''' <summary>
''' A dialog for picking a transfer recipient. On load it fills the recipients table and highlights
''' the row whose first-column ID equals intIDPrzelew, so that field must be set before the form
''' loads. Choosing saves pending edits, stores the selected row's ID in intIDPrzelew and sets booOK
''' True, while cancelling sets booOK False.
''' </summary>
Public Class frmOdbiorcyPrzelewow

    Public intIDPrzelew As Integer
    Public booOK As Boolean


    Private Sub TabOdbiorcyPrzelewowBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles TabOdbiorcyPrzelewowBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TabOdbiorcyPrzelewowBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)

    End Sub

    Private Sub frmOdbiorcyPrzelewow_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TabOdbiorcyPrzelewowTableAdapter.Fill(Me.TalsaVikDataSet.tabOdbiorcyPrzelewow)
        Call ZaznaczWybraneKonto()

    End Sub

    Private Sub btnAnuluj_Click(sender As System.Object, e As System.EventArgs) Handles btnAnuluj.Click
        booOK = False
        ' Closing a dialog does not dispose it, so the caller can still read booOK and intIDPrzelew.
        Me.Close()
    End Sub


    Private Sub ZaznaczWybraneKonto()

        ' With no recipients yet there is no row to select (nor a placeholder new row).
        If TabOdbiorcyPrzelewowDataGridView.RowCount = 0 Then Exit Sub

        ' Clears the grid's default first-row selection, so only a row matching intIDPrzelew stays
        ' selected. If no row matches, nothing is selected and the choose button is disabled.
        TabOdbiorcyPrzelewowDataGridView.Rows(0).Selected = False

        For cI As Integer = 0 To TabOdbiorcyPrzelewowDataGridView.RowCount - 1
            If TabOdbiorcyPrzelewowDataGridView.Rows(cI).Cells(0).Value = intIDPrzelew Then
                TabOdbiorcyPrzelewowDataGridView.Rows(cI).Selected = True
            End If
        Next

    End Sub

    Private Sub btnWybierz_Click(sender As System.Object, e As System.EventArgs) Handles btnWybierz.Click


        ' Pending edits are saved first, so a recipient added or changed in the grid is stored
        ' before its ID is returned.
        Me.Validate()
        Me.TabOdbiorcyPrzelewowBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)


        intIDPrzelew = TabOdbiorcyPrzelewowDataGridView.SelectedRows(0).Cells(0).Value
        booOK = True

        Me.Close()

    End Sub

    ''' <summary>
    ''' Enables choosing only while a row is selected, which guarantees that SelectedRows(0) exists
    ''' in btnWybierz_Click.
    ''' </summary>
    Private Sub TabOdbiorcyPrzelewowDataGridView_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles TabOdbiorcyPrzelewowDataGridView.SelectionChanged

        If TabOdbiorcyPrzelewowDataGridView.SelectedRows.Count >= 1 Then
            btnWybierz.Enabled = True
        Else
            btnWybierz.Enabled = False
        End If

    End Sub
End Class
