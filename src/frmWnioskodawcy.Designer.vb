<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWnioskodawcy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWnioskodawcy))
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.btnZamknij = New System.Windows.Forms.Button()
        Me.TalsaVikDataSet1 = New TalsaVik.TalsaVikDataSet()
        Me.TabWnioskodawcyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabWnioskodawcyTableAdapter1 = New TalsaVik.TalsaVikDataSetTableAdapters.tabWnioskodawcyTableAdapter()
        Me.TableAdapterManager1 = New TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.TabWnioskodawcyBindingSource1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TabWnioskodawcyDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnDecyzje = New System.Windows.Forms.Button()
        CType(Me.TalsaVikDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabWnioskodawcyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabWnioskodawcyBindingSource1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabWnioskodawcyBindingSource1BindingNavigator.SuspendLayout()
        CType(Me.TabWnioskodawcyDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(680, 423)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(66, 48)
        Me.btnSelect.TabIndex = 2
        Me.btnSelect.Text = "&Wybierz"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnZamknij
        '
        Me.btnZamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZamknij.Location = New System.Drawing.Point(680, 389)
        Me.btnZamknij.Name = "btnZamknij"
        Me.btnZamknij.Size = New System.Drawing.Size(66, 28)
        Me.btnZamknij.TabIndex = 3
        Me.btnZamknij.Text = "&Anuluj"
        Me.btnZamknij.UseVisualStyleBackColor = True
        '
        'TalsaVikDataSet1
        '
        Me.TalsaVikDataSet1.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabWnioskodawcyBindingSource1
        '
        Me.TabWnioskodawcyBindingSource1.DataMember = "tabWnioskodawcy"
        Me.TabWnioskodawcyBindingSource1.DataSource = Me.TalsaVikDataSet1
        '
        'TabWnioskodawcyTableAdapter1
        '
        Me.TabWnioskodawcyTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.tabDecyzjeWnioskodawcyTableAdapter = Nothing
        Me.TableAdapterManager1.tabDodatkiTableAdapter = Nothing
        Me.TableAdapterManager1.tabLokalizacjeTableAdapter = Nothing
        Me.TableAdapterManager1.tabNajnEmeryturaTableAdapter = Nothing
        Me.TableAdapterManager1.tabOdbiorcyPrzelewowTableAdapter = Nothing
        Me.TableAdapterManager1.tabStawkiEnergetycznyTableAdapter = Nothing
        Me.TableAdapterManager1.tabStawkiMieszkaniowyTableAdapter = Nothing
        Me.TableAdapterManager1.tabUserTableAdapter = Nothing
        Me.TableAdapterManager1.tabWnioskodawcyTableAdapter = Me.TabWnioskodawcyTableAdapter1
        Me.TableAdapterManager1.UpdateOrder = TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabWnioskodawcyBindingSource1BindingNavigator
        '
        Me.TabWnioskodawcyBindingSource1BindingNavigator.AddNewItem = Me.ToolStripButton5
        Me.TabWnioskodawcyBindingSource1BindingNavigator.BindingSource = Me.TabWnioskodawcyBindingSource1
        Me.TabWnioskodawcyBindingSource1BindingNavigator.CountItem = Me.ToolStripLabel1
        Me.TabWnioskodawcyBindingSource1BindingNavigator.DeleteItem = Me.ToolStripButton6
        Me.TabWnioskodawcyBindingSource1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton5, Me.ToolStripButton6, Me.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem})
        Me.TabWnioskodawcyBindingSource1BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TabWnioskodawcyBindingSource1BindingNavigator.MoveFirstItem = Me.ToolStripButton1
        Me.TabWnioskodawcyBindingSource1BindingNavigator.MoveLastItem = Me.ToolStripButton4
        Me.TabWnioskodawcyBindingSource1BindingNavigator.MoveNextItem = Me.ToolStripButton3
        Me.TabWnioskodawcyBindingSource1BindingNavigator.MovePreviousItem = Me.ToolStripButton2
        Me.TabWnioskodawcyBindingSource1BindingNavigator.Name = "TabWnioskodawcyBindingSource1BindingNavigator"
        Me.TabWnioskodawcyBindingSource1BindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.TabWnioskodawcyBindingSource1BindingNavigator.Size = New System.Drawing.Size(746, 25)
        Me.TabWnioskodawcyBindingSource1BindingNavigator.TabIndex = 4
        Me.TabWnioskodawcyBindingSource1BindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Add new"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Delete"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Move first"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move next"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'TabWnioskodawcyBindingSource1BindingNavigatorSaveItem
        '
        Me.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem.Image = CType(resources.GetObject("TabWnioskodawcyBindingSource1BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem.Name = "TabWnioskodawcyBindingSource1BindingNavigatorSaveItem"
        Me.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TabWnioskodawcyBindingSource1BindingNavigatorSaveItem.Text = "Save Data"
        '
        'TabWnioskodawcyDataGridView1
        '
        Me.TabWnioskodawcyDataGridView1.AllowUserToAddRows = False
        Me.TabWnioskodawcyDataGridView1.AutoGenerateColumns = False
        Me.TabWnioskodawcyDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabWnioskodawcyDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.TabWnioskodawcyDataGridView1.DataSource = Me.TabWnioskodawcyBindingSource1
        Me.TabWnioskodawcyDataGridView1.Location = New System.Drawing.Point(12, 44)
        Me.TabWnioskodawcyDataGridView1.MultiSelect = False
        Me.TabWnioskodawcyDataGridView1.Name = "TabWnioskodawcyDataGridView1"
        Me.TabWnioskodawcyDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabWnioskodawcyDataGridView1.Size = New System.Drawing.Size(650, 414)
        Me.TabWnioskodawcyDataGridView1.TabIndex = 4
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fldNazwisko"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Nazwisko"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "fldImie"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Imie"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "fldPesel"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Pesel"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'btnDecyzje
        '
        Me.btnDecyzje.Location = New System.Drawing.Point(680, 44)
        Me.btnDecyzje.Name = "btnDecyzje"
        Me.btnDecyzje.Size = New System.Drawing.Size(65, 48)
        Me.btnDecyzje.TabIndex = 5
        Me.btnDecyzje.Text = "&Decyzje"
        Me.btnDecyzje.UseVisualStyleBackColor = True
        '
        'frmWnioskodawcy
        '
        Me.ClientSize = New System.Drawing.Size(746, 470)
        Me.Controls.Add(Me.btnDecyzje)
        Me.Controls.Add(Me.TabWnioskodawcyDataGridView1)
        Me.Controls.Add(Me.TabWnioskodawcyBindingSource1BindingNavigator)
        Me.Controls.Add(Me.btnZamknij)
        Me.Controls.Add(Me.btnSelect)
        Me.Name = "frmWnioskodawcy"
        CType(Me.TalsaVikDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabWnioskodawcyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabWnioskodawcyBindingSource1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabWnioskodawcyBindingSource1BindingNavigator.ResumeLayout(False)
        Me.TabWnioskodawcyBindingSource1BindingNavigator.PerformLayout()
        CType(Me.TabWnioskodawcyDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents TabWnioskodawcyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabWnioskodawcyTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.tabWnioskodawcyTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabWnioskodawcyBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TabWnioskodawcyBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabWnioskodawcyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnWybierz As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnZamknij As System.Windows.Forms.Button
    Friend WithEvents TalsaVikDataSet1 As TalsaVik.TalsaVikDataSet
    Friend WithEvents TabWnioskodawcyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TabWnioskodawcyTableAdapter1 As TalsaVik.TalsaVikDataSetTableAdapters.tabWnioskodawcyTableAdapter
    Friend WithEvents TableAdapterManager1 As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabWnioskodawcyBindingSource1BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabWnioskodawcyBindingSource1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabWnioskodawcyDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnDecyzje As System.Windows.Forms.Button
End Class
