<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDecyzjeWnioskodawcy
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TalsaVikDataSet = New TalsaVik.TalsaVikDataSet()
        Me.TabDecyzjeWnioskodawcyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabDecyzjeWnioskodawcyTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.tabDecyzjeWnioskodawcyTableAdapter()
        Me.TableAdapterManager = New TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.TabDecyzjeWnioskodawcyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fldIloscOsob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fldKwotaDodatku = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fldKwotaDodatkuRyczalt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fldKwotaEnergetyczny = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnZamknij = New System.Windows.Forms.Button()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabDecyzjeWnioskodawcyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabDecyzjeWnioskodawcyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabDecyzjeWnioskodawcyBindingSource
        '
        Me.TabDecyzjeWnioskodawcyBindingSource.DataMember = "tabDecyzjeWnioskodawcy"
        Me.TabDecyzjeWnioskodawcyBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'TabDecyzjeWnioskodawcyTableAdapter
        '
        Me.TabDecyzjeWnioskodawcyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tabDecyzjeWnioskodawcyTableAdapter = Me.TabDecyzjeWnioskodawcyTableAdapter
        Me.TableAdapterManager.tabDodatkiTableAdapter = Nothing
        Me.TableAdapterManager.tabLokalizacjeTableAdapter = Nothing
        Me.TableAdapterManager.tabNajnEmeryturaTableAdapter = Nothing
        Me.TableAdapterManager.tabOdbiorcyPrzelewowTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiEnergetycznyTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiMieszkaniowyTableAdapter = Nothing
        Me.TableAdapterManager.tabUserTableAdapter = Nothing
        Me.TableAdapterManager.tabWnioskodawcyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabDecyzjeWnioskodawcyDataGridView
        '
        Me.TabDecyzjeWnioskodawcyDataGridView.AllowUserToAddRows = False
        Me.TabDecyzjeWnioskodawcyDataGridView.AllowUserToDeleteRows = False
        Me.TabDecyzjeWnioskodawcyDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabDecyzjeWnioskodawcyDataGridView.AutoGenerateColumns = False
        Me.TabDecyzjeWnioskodawcyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TabDecyzjeWnioskodawcyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.fldIloscOsob, Me.fldKwotaDodatku, Me.fldKwotaDodatkuRyczalt, Me.fldKwotaEnergetyczny})
        Me.TabDecyzjeWnioskodawcyDataGridView.DataSource = Me.TabDecyzjeWnioskodawcyBindingSource
        Me.TabDecyzjeWnioskodawcyDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.TabDecyzjeWnioskodawcyDataGridView.Name = "TabDecyzjeWnioskodawcyDataGridView"
        Me.TabDecyzjeWnioskodawcyDataGridView.ReadOnly = True
        Me.TabDecyzjeWnioskodawcyDataGridView.Size = New System.Drawing.Size(938, 394)
        Me.TabDecyzjeWnioskodawcyDataGridView.TabIndex = 2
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fldNrDecyzji"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nr decyzji"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fldDataStart"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data od"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fldDataStop"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data do"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'fldIloscOsob
        '
        Me.fldIloscOsob.DataPropertyName = "fldIloscOsob"
        Me.fldIloscOsob.HeaderText = "Ilość osób"
        Me.fldIloscOsob.Name = "fldIloscOsob"
        Me.fldIloscOsob.ReadOnly = True
        '
        'fldKwotaDodatku
        '
        Me.fldKwotaDodatku.DataPropertyName = "fldKwotaDodatku"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "# ##0.00"
        Me.fldKwotaDodatku.DefaultCellStyle = DataGridViewCellStyle1
        Me.fldKwotaDodatku.HeaderText = "Dodatek"
        Me.fldKwotaDodatku.Name = "fldKwotaDodatku"
        Me.fldKwotaDodatku.ReadOnly = True
        '
        'fldKwotaDodatkuRyczalt
        '
        Me.fldKwotaDodatkuRyczalt.DataPropertyName = "fldKwotaDodatkuRyczalt"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "# ##0.00"
        Me.fldKwotaDodatkuRyczalt.DefaultCellStyle = DataGridViewCellStyle2
        Me.fldKwotaDodatkuRyczalt.HeaderText = "Ryczałt"
        Me.fldKwotaDodatkuRyczalt.Name = "fldKwotaDodatkuRyczalt"
        Me.fldKwotaDodatkuRyczalt.ReadOnly = True
        '
        'fldKwotaEnergetyczny
        '
        Me.fldKwotaEnergetyczny.DataPropertyName = "fldKwotaEnergetyczny"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "# ##0.00"
        Me.fldKwotaEnergetyczny.DefaultCellStyle = DataGridViewCellStyle3
        Me.fldKwotaEnergetyczny.HeaderText = "Energetyczny"
        Me.fldKwotaEnergetyczny.Name = "fldKwotaEnergetyczny"
        Me.fldKwotaEnergetyczny.ReadOnly = True
        '
        'btnZamknij
        '
        Me.btnZamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZamknij.Location = New System.Drawing.Point(945, 374)
        Me.btnZamknij.Name = "btnZamknij"
        Me.btnZamknij.Size = New System.Drawing.Size(105, 47)
        Me.btnZamknij.TabIndex = 3
        Me.btnZamknij.Text = "&Zamknij"
        Me.btnZamknij.UseVisualStyleBackColor = True
        '
        'frmDecyzjeWnioskodawcy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1051, 422)
        Me.Controls.Add(Me.btnZamknij)
        Me.Controls.Add(Me.TabDecyzjeWnioskodawcyDataGridView)
        Me.MinimumSize = New System.Drawing.Size(1067, 461)
        Me.Name = "frmDecyzjeWnioskodawcy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Decyzje"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabDecyzjeWnioskodawcyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabDecyzjeWnioskodawcyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents TabDecyzjeWnioskodawcyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabDecyzjeWnioskodawcyTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.tabDecyzjeWnioskodawcyTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TabDecyzjeWnioskodawcyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fldIloscOsob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fldKwotaDodatku As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fldKwotaDodatkuRyczalt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fldKwotaEnergetyczny As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnZamknij As System.Windows.Forms.Button
End Class
