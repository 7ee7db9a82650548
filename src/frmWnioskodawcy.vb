''' <summary>
''' Lets the user browse, edit and save applicant rows, and pick one to hand back to whoever opened
''' the form. Load fills the dataset and, if intIDWnioskodawca holds an ID, highlights the matching
''' grid row. Select saves edits, sets booOK to -1 and stores the selected row's ID; Close sets
''' booOK to 0. A selected row can also open its decisions in a child dialog.
''' </summary>
Public Class frmWnioskodawcy
    ''' <summary>
    ''' Read on Load to preselect a row, then overwritten with the chosen ID when Select is clicked.
    ''' </summary>
    Public intIDWnioskodawca As Integer
    ''' <summary>
    ''' -1 after Select, 0 after Close; it keeps its prior value if the form closes another way.
    ''' </summary>
    Public booOK As Integer

    Private Sub frmWnioskodawcy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabWnioskodawcyTableAdapter1.Fill(Me.TalsaVikDataSet1.tabWnioskodawcy)
        ' Both 0, the default of an unset Integer, and -1 mean there is no row to preselect.
        If intIDWnioskodawca <> -1 And intIDWnioskodawca <> 0 Then
            ZaznaczWybranyWnioskodawca()
        End If
    End Sub

    Private Sub TabWnioskodawcyBindingSource1BindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.TabWnioskodawcyBindingSource1.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.TalsaVikDataSet1)

    End Sub
    ''' <summary>
    ''' Every row whose Cells(0) equals the ID is selected; if none match, nothing stays selected.
    ''' </summary>
    Private Sub ZaznaczWybranyWnioskodawca()
        'odznaczam 1 wiersz (domyslnie zaznaczony)
        TabWnioskodawcyDataGridView1.Rows.Item(0).Selected = False
        For i As Integer = 0 To TabWnioskodawcyDataGridView1.RowCount - 1
            If TabWnioskodawcyDataGridView1.Rows.Item(i).Cells(0).Value = intIDWnioskodawca Then
                TabWnioskodawcyDataGridView1.Rows.Item(i).Selected = True
            End If
        Next
    End Sub
    Private Sub btnZamknij_Click(sender As System.Object, e As System.EventArgs) Handles btnZamknij.Click
        booOK = 0
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        Me.Validate()
        Me.TabWnioskodawcyBindingSource1.EndEdit()
        ' Saving first means pending edits are written to the database before the choice is
        ' returned.
        Me.TableAdapterManager1.UpdateAll(Me.TalsaVikDataSet1)
        booOK = -1
        ' Cells(0) is the hidden ID column; closing the dialog leaves this form, with booOK and
        ' intIDWnioskodawca, for the caller to read.
        intIDWnioskodawca = TabWnioskodawcyDataGridView1.SelectedRows.Item(0).Cells(0).Value
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validate commits the control's pending value, EndEdit commits it to the row, and UpdateAll
    ''' writes all changed tables.
    ''' </summary>
    Private Sub TabWnioskodawcyBindingSource1BindingNavigatorSaveItem_Click_1(sender As System.Object, e As System.EventArgs) Handles TabWnioskodawcyBindingSource1BindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TabWnioskodawcyBindingSource1.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.TalsaVikDataSet1)

    End Sub

    Private Sub TabWnioskodawcyDataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TabWnioskodawcyDataGridView1.CellContentClick

    End Sub

    Private Sub TabWnioskodawcyDataGridView1_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles TabWnioskodawcyDataGridView1.SelectionChanged
        ' Keeping Select enabled only with a selected row keeps SelectedRows.Item(0) in
        ' btnSelect_Click valid.
        If TabWnioskodawcyDataGridView1.SelectedRows.Count >= 1 Then
            btnSelect.Enabled = True
        Else
            btnSelect.Enabled = False
        End If

    End Sub

    Private Sub btnDecyzje_Click(sender As System.Object, e As System.EventArgs) Handles btnDecyzje.Click
        If TabWnioskodawcyDataGridView1.SelectedRows.Count = 0 Then Exit Sub
        With New frmDecyzjeWnioskodawcy
            .intIDWnioskodawca = TabWnioskodawcyDataGridView1.SelectedRows.Item(0).Cells(0).Value
            ' Cells(2) comes before Cells(1) with a space between, so "X" and "Y" give "Y X".
            .strImieINazwisko = TabWnioskodawcyDataGridView1.SelectedRows.Item(0).Cells(2).Value & " " & TabWnioskodawcyDataGridView1.SelectedRows.Item(0).Cells(1).Value
            .ShowDialog()
        End With
    End Sub
End Class
