<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOdbiorcyPrzelewow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOdbiorcyPrzelewow))
        Me.TalsaVikDataSet = New TalsaVik.TalsaVikDataSet()
        Me.TabOdbiorcyPrzelewowBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabOdbiorcyPrzelewowTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.tabOdbiorcyPrzelewowTableAdapter()
        Me.TableAdapterManager = New TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.TabOdbiorcyPrzelewowBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabOdbiorcyPrzelewowBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabOdbiorcyPrzelewowDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnWybierz = New System.Windows.Forms.Button()
        Me.btnAnuluj = New System.Windows.Forms.Button()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabOdbiorcyPrzelewowBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabOdbiorcyPrzelewowBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabOdbiorcyPrzelewowBindingNavigator.SuspendLayout()
        CType(Me.TabOdbiorcyPrzelewowDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabOdbiorcyPrzelewowBindingSource
        '
        Me.TabOdbiorcyPrzelewowBindingSource.DataMember = "tabOdbiorcyPrzelewow"
        Me.TabOdbiorcyPrzelewowBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'TabOdbiorcyPrzelewowTableAdapter
        '
        Me.TabOdbiorcyPrzelewowTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tabDodatkiTableAdapter = Nothing
        Me.TableAdapterManager.tabLokalizacjeTableAdapter = Nothing
        Me.TableAdapterManager.tabOdbiorcyPrzelewowTableAdapter = Me.TabOdbiorcyPrzelewowTableAdapter
        Me.TableAdapterManager.tabStawkiEnergetycznyTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiMieszkaniowyTableAdapter = Nothing
        Me.TableAdapterManager.tabUserTableAdapter = Nothing
        Me.TableAdapterManager.tabWnioskodawcyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabOdbiorcyPrzelewowBindingNavigator
        '
        Me.TabOdbiorcyPrzelewowBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.BindingSource = Me.TabOdbiorcyPrzelewowBindingSource
        Me.TabOdbiorcyPrzelewowBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TabOdbiorcyPrzelewowBindingNavigatorSaveItem})
        Me.TabOdbiorcyPrzelewowBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TabOdbiorcyPrzelewowBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.Name = "TabOdbiorcyPrzelewowBindingNavigator"
        Me.TabOdbiorcyPrzelewowBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TabOdbiorcyPrzelewowBindingNavigator.Size = New System.Drawing.Size(1006, 25)
        Me.TabOdbiorcyPrzelewowBindingNavigator.TabIndex = 0
        Me.TabOdbiorcyPrzelewowBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TabOdbiorcyPrzelewowBindingNavigatorSaveItem
        '
        Me.TabOdbiorcyPrzelewowBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TabOdbiorcyPrzelewowBindingNavigatorSaveItem.Image = CType(resources.GetObject("TabOdbiorcyPrzelewowBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TabOdbiorcyPrzelewowBindingNavigatorSaveItem.Name = "TabOdbiorcyPrzelewowBindingNavigatorSaveItem"
        Me.TabOdbiorcyPrzelewowBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TabOdbiorcyPrzelewowBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabOdbiorcyPrzelewowDataGridView
        '
        Me.TabOdbiorcyPrzelewowDataGridView.AllowUserToAddRows = False
        Me.TabOdbiorcyPrzelewowDataGridView.AutoGenerateColumns = False
        Me.TabOdbiorcyPrzelewowDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabOdbiorcyPrzelewowDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TabOdbiorcyPrzelewowDataGridView.DataSource = Me.TabOdbiorcyPrzelewowBindingSource
        Me.TabOdbiorcyPrzelewowDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.TabOdbiorcyPrzelewowDataGridView.MultiSelect = False
        Me.TabOdbiorcyPrzelewowDataGridView.Name = "TabOdbiorcyPrzelewowDataGridView"
        Me.TabOdbiorcyPrzelewowDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabOdbiorcyPrzelewowDataGridView.Size = New System.Drawing.Size(932, 471)
        Me.TabOdbiorcyPrzelewowDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fldNazwa"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nazwa"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 35
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 250
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fldAdres"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Adres"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 35
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fldAdres1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adres1"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 35
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "fldAdres2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Adres2"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 35
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fldKonto"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Konto"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 26
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 300
        '
        'btnWybierz
        '
        Me.btnWybierz.Location = New System.Drawing.Point(934, 456)
        Me.btnWybierz.Name = "btnWybierz"
        Me.btnWybierz.Size = New System.Drawing.Size(72, 43)
        Me.btnWybierz.TabIndex = 2
        Me.btnWybierz.Text = "&Wybierz"
        Me.btnWybierz.UseVisualStyleBackColor = True
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Location = New System.Drawing.Point(934, 425)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(72, 25)
        Me.btnAnuluj.TabIndex = 3
        Me.btnAnuluj.Text = "&Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'frmOdbiorcyPrzelewow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 498)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.btnWybierz)
        Me.Controls.Add(Me.TabOdbiorcyPrzelewowDataGridView)
        Me.Controls.Add(Me.TabOdbiorcyPrzelewowBindingNavigator)
        Me.Name = "frmOdbiorcyPrzelewow"
        Me.Text = "frmOdbiorcyPrzelewow"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabOdbiorcyPrzelewowBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabOdbiorcyPrzelewowBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabOdbiorcyPrzelewowBindingNavigator.ResumeLayout(False)
        Me.TabOdbiorcyPrzelewowBindingNavigator.PerformLayout()
        CType(Me.TabOdbiorcyPrzelewowDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents TabOdbiorcyPrzelewowBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabOdbiorcyPrzelewowTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.tabOdbiorcyPrzelewowTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabOdbiorcyPrzelewowBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabOdbiorcyPrzelewowBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabOdbiorcyPrzelewowDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnWybierz As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
End Class
