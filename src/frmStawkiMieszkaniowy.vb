''' <summary>
''' Loads the tabStawkiMieszkaniowy table into the dataset for editing, and saves it from either the
''' navigator save button or OK, which then closes the form; Anuluj closes without saving.
''' </summary>
Public Class frmStawkiMieszkaniowy

    Private Sub TabStawkiMieszkaniowyBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabStawkiMieszkaniowyBindingNavigatorSaveItem.Click
        ' Validating, then EndEdit, commits the edit still pending in a bound control, so
        ' UpdateAll also writes it.
        Me.Validate()
        Me.TabStawkiMieszkaniowyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)

    End Sub

    Private Sub frmStawkiMieszkaniowy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabStawkiMieszkaniowyTableAdapter.Fill(Me.TalsaVikDataSet.tabStawkiMieszkaniowy)

    End Sub

    Private Sub btnAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnuluj.Click
        Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Validate()
        Me.TabStawkiMieszkaniowyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)

        ' Runs only after UpdateAll returns, so a failed save leaves the form open.
        Close()

    End Sub
End Class
