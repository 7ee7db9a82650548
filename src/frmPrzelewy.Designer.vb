<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrzelewy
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TalsaVikDataSet = New TalsaVik.TalsaVikDataSet()
        Me.ViewPrzelewyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewPrzelewyTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.ViewPrzelewyTableAdapter()
        Me.TableAdapterManager = New TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.ViewPrzelewyDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.txtSuma = New System.Windows.Forms.TextBox()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPrzelewyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPrzelewyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewPrzelewyBindingSource
        '
        Me.ViewPrzelewyBindingSource.DataMember = "ViewPrzelewy"
        Me.ViewPrzelewyBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'ViewPrzelewyTableAdapter
        '
        Me.ViewPrzelewyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.tabDodatkiTableAdapter = Nothing
        Me.TableAdapterManager.tabLokalizacjeTableAdapter = Nothing
        Me.TableAdapterManager.tabOdbiorcyPrzelewowTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiEnergetycznyTableAdapter = Nothing
        Me.TableAdapterManager.tabStawkiMieszkaniowyTableAdapter = Nothing
        Me.TableAdapterManager.tabUserTableAdapter = Nothing
        Me.TableAdapterManager.tabWnioskodawcyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ViewPrzelewyDataGridView
        '
        Me.ViewPrzelewyDataGridView.AllowUserToAddRows = False
        Me.ViewPrzelewyDataGridView.AllowUserToDeleteRows = False
        Me.ViewPrzelewyDataGridView.AutoGenerateColumns = False
        Me.ViewPrzelewyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ViewPrzelewyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.ViewPrzelewyDataGridView.DataSource = Me.ViewPrzelewyBindingSource
        Me.ViewPrzelewyDataGridView.Location = New System.Drawing.Point(0, -1)
        Me.ViewPrzelewyDataGridView.MultiSelect = False
        Me.ViewPrzelewyDataGridView.Name = "ViewPrzelewyDataGridView"
        Me.ViewPrzelewyDataGridView.ReadOnly = True
        Me.ViewPrzelewyDataGridView.Size = New System.Drawing.Size(806, 365)
        Me.ViewPrzelewyDataGridView.TabIndex = 1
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
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fldAdres"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Adres"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fldAdres1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adres1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "fldAdres2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Adres2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fldKonto"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Konto"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 180
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "fldSumaPrzelewow"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "# ### ##0.00"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.HeaderText = "Kwota"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(812, 366)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 44)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(812, 0)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(70, 45)
        Me.btnExport.TabIndex = 3
        Me.btnExport.Text = "&Export elixir"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'txtSuma
        '
        Me.txtSuma.Location = New System.Drawing.Point(691, 366)
        Me.txtSuma.Name = "txtSuma"
        Me.txtSuma.Size = New System.Drawing.Size(89, 20)
        Me.txtSuma.TabIndex = 4
        Me.txtSuma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmPrzelewy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 411)
        Me.Controls.Add(Me.txtSuma)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.ViewPrzelewyDataGridView)
        Me.Name = "frmPrzelewy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPrzelewy"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPrzelewyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPrzelewyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents ViewPrzelewyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViewPrzelewyTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.ViewPrzelewyTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ViewPrzelewyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtSuma As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
