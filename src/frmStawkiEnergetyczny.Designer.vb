<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStawkiEnergetyczny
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStawkiEnergetyczny))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TalsaVikDataSet = New TalsaVikDataSet()
        Me.TabStawkiEnergetycznyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabStawkiEnergetycznyTableAdapter = New TalsaVikDataSetTableAdapters.tabStawkiEnergetycznyTableAdapter()
        Me.TableAdapterManager = New TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.TabStawkiEnergetycznyBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.TabStawkiEnergetycznyBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabStawkiEnergetycznyDataGridView = New System.Windows.Forms.DataGridView()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnAnuluj = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabStawkiEnergetycznyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabStawkiEnergetycznyBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStawkiEnergetycznyBindingNavigator.SuspendLayout()
        CType(Me.TabStawkiEnergetycznyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabStawkiEnergetycznyBindingSource
        '
        Me.TabStawkiEnergetycznyBindingSource.DataMember = "tabStawkiEnergetyczny"
        Me.TabStawkiEnergetycznyBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'TabStawkiEnergetycznyTableAdapter
        '
        Me.TabStawkiEnergetycznyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tabDodatkiTableAdapter = Nothing
        Me.TableAdapterManager.tabLokalizacjeTableAdapter = Nothing
        Me.TableAdapterManager.tabOdbiorcyPrzelewowTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiEnergetycznyTableAdapter = Me.TabStawkiEnergetycznyTableAdapter
        Me.TableAdapterManager.tabUserTableAdapter = Nothing
        Me.TableAdapterManager.tabWnioskodawcyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TalsaVikDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabStawkiEnergetycznyBindingNavigator
        '
        Me.TabStawkiEnergetycznyBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TabStawkiEnergetycznyBindingNavigator.BindingSource = Me.TabStawkiEnergetycznyBindingSource
        Me.TabStawkiEnergetycznyBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TabStawkiEnergetycznyBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TabStawkiEnergetycznyBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TabStawkiEnergetycznyBindingNavigatorSaveItem})
        Me.TabStawkiEnergetycznyBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TabStawkiEnergetycznyBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TabStawkiEnergetycznyBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TabStawkiEnergetycznyBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TabStawkiEnergetycznyBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TabStawkiEnergetycznyBindingNavigator.Name = "TabStawkiEnergetycznyBindingNavigator"
        Me.TabStawkiEnergetycznyBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TabStawkiEnergetycznyBindingNavigator.Size = New System.Drawing.Size(472, 25)
        Me.TabStawkiEnergetycznyBindingNavigator.TabIndex = 0
        Me.TabStawkiEnergetycznyBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'TabStawkiEnergetycznyBindingNavigatorSaveItem
        '
        Me.TabStawkiEnergetycznyBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TabStawkiEnergetycznyBindingNavigatorSaveItem.Image = CType(resources.GetObject("TabStawkiEnergetycznyBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TabStawkiEnergetycznyBindingNavigatorSaveItem.Name = "TabStawkiEnergetycznyBindingNavigatorSaveItem"
        Me.TabStawkiEnergetycznyBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TabStawkiEnergetycznyBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabStawkiEnergetycznyDataGridView
        '
        Me.TabStawkiEnergetycznyDataGridView.AllowUserToAddRows = False
        Me.TabStawkiEnergetycznyDataGridView.AutoGenerateColumns = False
        Me.TabStawkiEnergetycznyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabStawkiEnergetycznyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TabStawkiEnergetycznyDataGridView.DataSource = Me.TabStawkiEnergetycznyBindingSource
        Me.TabStawkiEnergetycznyDataGridView.Location = New System.Drawing.Point(0, 46)
        Me.TabStawkiEnergetycznyDataGridView.Name = "TabStawkiEnergetycznyDataGridView"
        Me.TabStawkiEnergetycznyDataGridView.Size = New System.Drawing.Size(472, 220)
        Me.TabStawkiEnergetycznyDataGridView.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(341, 276)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(130, 39)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Location = New System.Drawing.Point(0, 276)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(130, 39)
        Me.btnAnuluj.TabIndex = 3
        Me.btnAnuluj.Text = "&Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fldIlOsobOd"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Il. osób od"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fldIlOsobDo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Il. osób do"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fldStawka"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Stawka"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'frmStawkiEnergetyczny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 323)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabStawkiEnergetycznyDataGridView)
        Me.Controls.Add(Me.TabStawkiEnergetycznyBindingNavigator)
        Me.Name = "frmStawkiEnergetyczny"
        Me.Text = "Stawki energetyczny"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabStawkiEnergetycznyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabStawkiEnergetycznyBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStawkiEnergetycznyBindingNavigator.ResumeLayout(False)
        Me.TabStawkiEnergetycznyBindingNavigator.PerformLayout()
        CType(Me.TabStawkiEnergetycznyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVikDataSet
    Friend WithEvents TabStawkiEnergetycznyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabStawkiEnergetycznyTableAdapter As TalsaVikDataSetTableAdapters.tabStawkiEnergetycznyTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabStawkiEnergetycznyBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TabStawkiEnergetycznyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabStawkiEnergetycznyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
