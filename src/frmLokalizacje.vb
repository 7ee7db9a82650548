''' <summary>
''' A location picker form. On load it fills the locations table, and highlights one row when the
''' caller has set intIDLokalizacja to anything other than 0 or -1. Choosing a row saves pending
''' edits, sets booOK and returns that row's ID through intIDLokalizacja. Cancelling clears booOK.
''' The choose button is enabled only while a row is selected.
''' </summary>
Public Class frmLokalizacje
    Public booOK As Boolean
    Public intIDLokalizacja As Integer
    Private Sub TabLokalizacjeBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles TabLokalizacjeBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TabLokalizacjeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)

    End Sub

    Private Sub frmLokalizacje_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TabLokalizacjeTableAdapter.Fill(Me.TalsaVikDataSet.tabLokalizacje)
        If intIDLokalizacja <> -1 And intIDLokalizacja <> 0 Then ZaznaczWybranaLokalizacja()

    End Sub
    Private Sub ZaznaczWybranaLokalizacja()
        Dim intI As Integer
        ' Unselects the grid's first row, so that only the row whose ID matches stays highlighted.
        TabLokalizacjeDataGridView.Rows(0).Selected = False
        For intI = 0 To TabLokalizacjeDataGridView.RowCount - 1
            ' Cell 0 holds the ID column, as in btnWybierz_Click.
            If TabLokalizacjeDataGridView.Rows(intI).Cells(0).Value = intIDLokalizacja Then
                TabLokalizacjeDataGridView.Rows(intI).Selected = True
            End If
        Next
    End Sub

    Private Sub btnAnuluj_Click(sender As System.Object, e As System.EventArgs) Handles btnAnuluj.Click
        booOK = False
        ' Closing a dialog does not dispose it, so the caller can still read booOK and
        ' intIDLokalizacja.
        Me.Close()
    End Sub
    Private Sub btnWybierz_Click(sender As System.Object, e As System.EventArgs) Handles btnWybierz.Click
        Me.Validate()
        Me.TabLokalizacjeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)
        booOK = True
        ' SelectedRows(0) has a row here because the selection handler disables this button
        ' whenever nothing is selected.
        intIDLokalizacja = CType(TabLokalizacjeDataGridView.SelectedRows(0).Cells(0).Value, Integer)   '0 - kolumna z ID
        Me.Close()
    End Sub
    Private Sub TabLokalizacjeDataGridView_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles TabLokalizacjeDataGridView.SelectionChanged
        If TabLokalizacjeDataGridView.SelectedRows.Count >= 1 Then
            btnWybierz.Enabled = True
        Else
            btnWybierz.Enabled = False

        End If
    End Sub

End Class
