<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserAdmin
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
        Me.TalsaVikDataSet = New TalsaVik.TalsaVikDataSet()
        Me.TabUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabUserTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.tabUserTableAdapter()
        Me.TableAdapterManager = New TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.TabUserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnUsun = New System.Windows.Forms.Button()
        Me.btnHaslo = New System.Windows.Forms.Button()
        Me.btnPopraw = New System.Windows.Forms.Button()
        Me.btnDodaj = New System.Windows.Forms.Button()
        Me.btnZamknij = New System.Windows.Forms.Button()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabUserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabUserBindingSource
        '
        Me.TabUserBindingSource.DataMember = "tabUser"
        Me.TabUserBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'TabUserTableAdapter
        '
        Me.TabUserTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tabUserTableAdapter = Me.TabUserTableAdapter
        Me.TableAdapterManager.UpdateOrder = TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabUserDataGridView
        '
        Me.TabUserDataGridView.AllowUserToAddRows = False
        Me.TabUserDataGridView.AllowUserToDeleteRows = False
        Me.TabUserDataGridView.AutoGenerateColumns = False
        Me.TabUserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabUserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TabUserDataGridView.DataSource = Me.TabUserBindingSource
        Me.TabUserDataGridView.Location = New System.Drawing.Point(12, 24)
        Me.TabUserDataGridView.Name = "TabUserDataGridView"
        Me.TabUserDataGridView.ReadOnly = True
        Me.TabUserDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TabUserDataGridView.Size = New System.Drawing.Size(493, 467)
        Me.TabUserDataGridView.TabIndex = 1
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fldLogin"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Login"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fldPassword"
        Me.DataGridViewTextBoxColumn3.HeaderText = "fldPassword"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fldImie"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Imie"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "fldNazwisko"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nazwisko"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fldDataHasla"
        Me.DataGridViewTextBoxColumn6.HeaderText = "fldDataHasla"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'btnUsun
        '
        Me.btnUsun.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUsun.Enabled = False
        Me.btnUsun.Location = New System.Drawing.Point(527, 94)
        Me.btnUsun.Name = "btnUsun"
        Me.btnUsun.Size = New System.Drawing.Size(103, 29)
        Me.btnUsun.TabIndex = 10
        Me.btnUsun.Text = "&Usuń"
        Me.btnUsun.UseVisualStyleBackColor = True
        '
        'btnHaslo
        '
        Me.btnHaslo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHaslo.Location = New System.Drawing.Point(527, 129)
        Me.btnHaslo.Name = "btnHaslo"
        Me.btnHaslo.Size = New System.Drawing.Size(103, 29)
        Me.btnHaslo.TabIndex = 9
        Me.btnHaslo.Text = "&Hasło"
        Me.btnHaslo.UseVisualStyleBackColor = True
        '
        'btnPopraw
        '
        Me.btnPopraw.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPopraw.Location = New System.Drawing.Point(527, 59)
        Me.btnPopraw.Name = "btnPopraw"
        Me.btnPopraw.Size = New System.Drawing.Size(103, 29)
        Me.btnPopraw.TabIndex = 8
        Me.btnPopraw.Text = "&Popraw"
        Me.btnPopraw.UseVisualStyleBackColor = True
        '
        'btnDodaj
        '
        Me.btnDodaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDodaj.Location = New System.Drawing.Point(527, 24)
        Me.btnDodaj.Name = "btnDodaj"
        Me.btnDodaj.Size = New System.Drawing.Size(103, 29)
        Me.btnDodaj.TabIndex = 7
        Me.btnDodaj.Text = "&Dodaj"
        Me.btnDodaj.UseVisualStyleBackColor = True
        '
        'btnZamknij
        '
        Me.btnZamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZamknij.Location = New System.Drawing.Point(527, 462)
        Me.btnZamknij.Name = "btnZamknij"
        Me.btnZamknij.Size = New System.Drawing.Size(103, 29)
        Me.btnZamknij.TabIndex = 12
        Me.btnZamknij.Text = "&Zamknij"
        Me.btnZamknij.UseVisualStyleBackColor = True
        '
        'frmUserAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 503)
        Me.Controls.Add(Me.btnZamknij)
        Me.Controls.Add(Me.btnUsun)
        Me.Controls.Add(Me.btnHaslo)
        Me.Controls.Add(Me.btnPopraw)
        Me.Controls.Add(Me.btnDodaj)
        Me.Controls.Add(Me.TabUserDataGridView)
        Me.Name = "frmUserAdmin"
        Me.Text = "frmUserAdmin"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabUserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents TabUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabUserTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.tabUserTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabUserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnUsun As System.Windows.Forms.Button
    Friend WithEvents btnHaslo As System.Windows.Forms.Button
    Friend WithEvents btnPopraw As System.Windows.Forms.Button
    Friend WithEvents btnDodaj As System.Windows.Forms.Button
    Friend WithEvents btnZamknij As System.Windows.Forms.Button
End Class
