<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStawkiNajnEmeryt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStawkiNajnEmeryt))
        Me.TalsaVikDataSet = New TalsaVik.TalsaVikDataSet()
        Me.TabNajnEmeryturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabNajnEmeryturaTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.tabNajnEmeryturaTableAdapter()
        Me.TableAdapterManager = New TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.TabNajnEmeryturaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TabNajnEmeryturaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabNajnEmeryturaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnOK = New System.Windows.Forms.Button()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabNajnEmeryturaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabNajnEmeryturaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNajnEmeryturaBindingNavigator.SuspendLayout()
        CType(Me.TabNajnEmeryturaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabNajnEmeryturaBindingSource
        '
        Me.TabNajnEmeryturaBindingSource.DataMember = "tabNajnEmerytura"
        Me.TabNajnEmeryturaBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'TabNajnEmeryturaTableAdapter
        '
        Me.TabNajnEmeryturaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tabDecyzjeWnioskodawcyTableAdapter = Nothing
        Me.TableAdapterManager.tabDodatkiTableAdapter = Nothing
        Me.TableAdapterManager.tabLokalizacjeTableAdapter = Nothing
        Me.TableAdapterManager.tabNajnEmeryturaTableAdapter = Me.TabNajnEmeryturaTableAdapter
        Me.TableAdapterManager.tabOdbiorcyPrzelewowTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiEnergetycznyTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiMieszkaniowyTableAdapter = Nothing
        Me.TableAdapterManager.tabUserTableAdapter = Nothing
        Me.TableAdapterManager.tabWnioskodawcyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabNajnEmeryturaBindingNavigator
        '
        Me.TabNajnEmeryturaBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TabNajnEmeryturaBindingNavigator.BindingSource = Me.TabNajnEmeryturaBindingSource
        Me.TabNajnEmeryturaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TabNajnEmeryturaBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TabNajnEmeryturaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TabNajnEmeryturaBindingNavigatorSaveItem})
        Me.TabNajnEmeryturaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TabNajnEmeryturaBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TabNajnEmeryturaBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TabNajnEmeryturaBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TabNajnEmeryturaBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TabNajnEmeryturaBindingNavigator.Name = "TabNajnEmeryturaBindingNavigator"
        Me.TabNajnEmeryturaBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TabNajnEmeryturaBindingNavigator.Size = New System.Drawing.Size(385, 25)
        Me.TabNajnEmeryturaBindingNavigator.TabIndex = 0
        Me.TabNajnEmeryturaBindingNavigator.Text = "BindingNavigator1"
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
        'TabNajnEmeryturaBindingNavigatorSaveItem
        '
        Me.TabNajnEmeryturaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TabNajnEmeryturaBindingNavigatorSaveItem.Image = CType(resources.GetObject("TabNajnEmeryturaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TabNajnEmeryturaBindingNavigatorSaveItem.Name = "TabNajnEmeryturaBindingNavigatorSaveItem"
        Me.TabNajnEmeryturaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TabNajnEmeryturaBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabNajnEmeryturaDataGridView
        '
        Me.TabNajnEmeryturaDataGridView.AllowUserToAddRows = False
        Me.TabNajnEmeryturaDataGridView.AutoGenerateColumns = False
        Me.TabNajnEmeryturaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabNajnEmeryturaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TabNajnEmeryturaDataGridView.DataSource = Me.TabNajnEmeryturaBindingSource
        Me.TabNajnEmeryturaDataGridView.Location = New System.Drawing.Point(0, 38)
        Me.TabNajnEmeryturaDataGridView.Name = "TabNajnEmeryturaDataGridView"
        Me.TabNajnEmeryturaDataGridView.Size = New System.Drawing.Size(284, 220)
        Me.TabNajnEmeryturaDataGridView.TabIndex = 1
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fldDataOd"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Obowiązuje od"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fldKwota"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Kwota"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(289, 218)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 39)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmStawkiNajnEmeryt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 260)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabNajnEmeryturaDataGridView)
        Me.Controls.Add(Me.TabNajnEmeryturaBindingNavigator)
        Me.Name = "frmStawkiNajnEmeryt"
        Me.Text = "Stawk inajniższa emerytura"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabNajnEmeryturaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabNajnEmeryturaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNajnEmeryturaBindingNavigator.ResumeLayout(False)
        Me.TabNajnEmeryturaBindingNavigator.PerformLayout()
        CType(Me.TabNajnEmeryturaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents TabNajnEmeryturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabNajnEmeryturaTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.tabNajnEmeryturaTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabNajnEmeryturaBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TabNajnEmeryturaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabNajnEmeryturaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
