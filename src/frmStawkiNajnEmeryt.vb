''' <summary>
''' Edits the tabNajnEmerytura table: loading fills it into the dataset, and both the save button
''' and OK commit the current edit and write all dataset changes back through the table adapter
''' manager, with OK then closing the form.
''' </summary>
Public Class frmStawkiNajnEmeryt

    Private Sub TabNajnEmeryturaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabNajnEmeryturaBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit comes before UpdateAll so the row still being edited reaches the dataset and is
        ' saved.
        Me.TabNajnEmeryturaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)

    End Sub

    Private Sub frmStawkiNajnEmeryt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabNajnEmeryturaTableAdapter.Fill(Me.TalsaVikDataSet.tabNajnEmerytura)

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Pending edits are saved before closing.
        Me.Validate()
        Me.TabNajnEmeryturaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.TalsaVikDataSet)
        Close()
    End Sub

End Class
