''' <summary>
''' Loads the tabStawkiEnergetyczny rows into the dataset when the form opens, lets the user edit
''' them, and writes all dataset changes through the TableAdapterManager on Save or OK; Anuluj
''' closes without writing.
''' </summary>
Public Class frmStawkiEnergetyczny

    Private Sub TabStawkiEnergetycznyBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles TabStawkiEnergetycznyBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TabStawkiEnergetycznyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)

    End Sub

    Private Sub frmStawkiEnergetyczny_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TabStawkiEnergetycznyTableAdapter.Fill(Me.TalsaVikDataSet.tabStawkiEnergetyczny)

    End Sub

    Private Sub btnAnuluj_Click(sender As System.Object, e As System.EventArgs) Handles btnAnuluj.Click
        ' Edits not yet saved are not written to the database.
        Me.Close()
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        ' Validate and then EndEdit push the focused control's value and the open row edit into
        ' the dataset, so UpdateAll also sends the last edit.
        Me.Validate()
        Me.TabStawkiEnergetycznyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)
        Me.Close()
    End Sub
End Class
