<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDecyzje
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ViewDodatkiListaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fldIloscOsob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fldKwotaDodatkuRyczalt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewDodatkiListaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TalsaVikDataSet = New TalsaVik.TalsaVikDataSet()
        Me.btnDodaj = New System.Windows.Forms.Button()
        Me.btnZamknij = New System.Windows.Forms.Button()
        Me.dtpData = New System.Windows.Forms.DateTimePicker()
        Me.btnPopraw = New System.Windows.Forms.Button()
        Me.txtSumaDodatek = New System.Windows.Forms.TextBox()
        Me.txtSumaEnergetyczny = New System.Windows.Forms.TextBox()
        Me.btnUsun = New System.Windows.Forms.Button()
        Me.btnRaport = New System.Windows.Forms.Button()
        Me.btnListaGotowka = New System.Windows.Forms.Button()
        Me.btnPrzelewy = New System.Windows.Forms.Button()
        Me.txtSumaDodatekRyczalt = New System.Windows.Forms.TextBox()
        Me.txtIloscOsob = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnDecyzjaMieszkaniowy = New System.Windows.Forms.Button()
        Me.btnDecyzjaEnergetyczny = New System.Windows.Forms.Button()
        Me.ViewDodatkiListaTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.ViewDodatkiListaTableAdapter()
        Me.TableAdapterManager = New TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager()
        Me.btnListaGotowkaEnergetyczny = New System.Windows.Forms.Button()
        CType(Me.ViewDodatkiListaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDodatkiListaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ViewDodatkiListaDataGridView
        '
        Me.ViewDodatkiListaDataGridView.AllowUserToAddRows = False
        Me.ViewDodatkiListaDataGridView.AllowUserToDeleteRows = False
        Me.ViewDodatkiListaDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ViewDodatkiListaDataGridView.AutoGenerateColumns = False
        Me.ViewDodatkiListaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ViewDodatkiListaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.fldIloscOsob, Me.DataGridViewTextBoxColumn12, Me.fldKwotaDodatkuRyczalt, Me.DataGridViewTextBoxColumn13})
        Me.ViewDodatkiListaDataGridView.DataSource = Me.ViewDodatkiListaBindingSource
        Me.ViewDodatkiListaDataGridView.Location = New System.Drawing.Point(0, 53)
        Me.ViewDodatkiListaDataGridView.MultiSelect = False
        Me.ViewDodatkiListaDataGridView.Name = "ViewDodatkiListaDataGridView"
        Me.ViewDodatkiListaDataGridView.ReadOnly = True
        Me.ViewDodatkiListaDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ViewDodatkiListaDataGridView.Size = New System.Drawing.Size(1166, 494)
        Me.ViewDodatkiListaDataGridView.TabIndex = 2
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fldNazwisko"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nazwisko"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fldImie"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Imie"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fldPesel"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Pesel"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "fldMiejscowosc"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Miejscowość"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fldUlica"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ulica"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "fldNrDom"
        Me.DataGridViewTextBoxColumn7.HeaderText = "NrDom"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 30
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "fldNrMieszk"
        Me.DataGridViewTextBoxColumn8.HeaderText = "NrMieszk"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 30
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "fldNrDecyzji"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Nr decyzji"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "fldDataStart"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Od"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "fldDataStop"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Do"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'fldIloscOsob
        '
        Me.fldIloscOsob.DataPropertyName = "fldIloscOsob"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "0"
        Me.fldIloscOsob.DefaultCellStyle = DataGridViewCellStyle1
        Me.fldIloscOsob.HeaderText = "Ilość osób"
        Me.fldIloscOsob.Name = "fldIloscOsob"
        Me.fldIloscOsob.ReadOnly = True
        Me.fldIloscOsob.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "fldKwotaDodatku"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn12.HeaderText = "Kwota dodatku"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'fldKwotaDodatkuRyczalt
        '
        Me.fldKwotaDodatkuRyczalt.DataPropertyName = "fldKwotaDodatkuRyczalt"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "0.00"
        Me.fldKwotaDodatkuRyczalt.DefaultCellStyle = DataGridViewCellStyle3
        Me.fldKwotaDodatkuRyczalt.HeaderText = "Kwota ryczałt"
        Me.fldKwotaDodatkuRyczalt.Name = "fldKwotaDodatkuRyczalt"
        Me.fldKwotaDodatkuRyczalt.ReadOnly = True
        Me.fldKwotaDodatkuRyczalt.Width = 70
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "fldKwotaEnergetyczny"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn13.HeaderText = "Kwota energ."
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'ViewDodatkiListaBindingSource
        '
        Me.ViewDodatkiListaBindingSource.DataMember = "ViewDodatkiLista"
        Me.ViewDodatkiListaBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDodaj
        '
        Me.btnDodaj.Location = New System.Drawing.Point(1172, 53)
        Me.btnDodaj.Name = "btnDodaj"
        Me.btnDodaj.Size = New System.Drawing.Size(90, 30)
        Me.btnDodaj.TabIndex = 3
        Me.btnDodaj.Text = "&Dodaj"
        Me.btnDodaj.UseVisualStyleBackColor = True
        '
        'btnZamknij
        '
        Me.btnZamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnZamknij.Location = New System.Drawing.Point(1172, 553)
        Me.btnZamknij.Name = "btnZamknij"
        Me.btnZamknij.Size = New System.Drawing.Size(90, 30)
        Me.btnZamknij.TabIndex = 4
        Me.btnZamknij.Text = "&Zamknij"
        Me.btnZamknij.UseVisualStyleBackColor = True
        '
        'dtpData
        '
        Me.dtpData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtpData.Location = New System.Drawing.Point(12, 12)
        Me.dtpData.Name = "dtpData"
        Me.dtpData.Size = New System.Drawing.Size(308, 22)
        Me.dtpData.TabIndex = 5
        '
        'btnPopraw
        '
        Me.btnPopraw.Enabled = False
        Me.btnPopraw.Location = New System.Drawing.Point(1172, 89)
        Me.btnPopraw.Name = "btnPopraw"
        Me.btnPopraw.Size = New System.Drawing.Size(90, 30)
        Me.btnPopraw.TabIndex = 6
        Me.btnPopraw.Text = "&Popraw"
        Me.btnPopraw.UseVisualStyleBackColor = True
        '
        'txtSumaDodatek
        '
        Me.txtSumaDodatek.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSumaDodatek.Location = New System.Drawing.Point(874, 553)
        Me.txtSumaDodatek.Name = "txtSumaDodatek"
        Me.txtSumaDodatek.Size = New System.Drawing.Size(95, 20)
        Me.txtSumaDodatek.TabIndex = 7
        Me.txtSumaDodatek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSumaEnergetyczny
        '
        Me.txtSumaEnergetyczny.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSumaEnergetyczny.Location = New System.Drawing.Point(1046, 553)
        Me.txtSumaEnergetyczny.Name = "txtSumaEnergetyczny"
        Me.txtSumaEnergetyczny.Size = New System.Drawing.Size(95, 20)
        Me.txtSumaEnergetyczny.TabIndex = 8
        Me.txtSumaEnergetyczny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnUsun
        '
        Me.btnUsun.Enabled = False
        Me.btnUsun.Location = New System.Drawing.Point(1172, 125)
        Me.btnUsun.Name = "btnUsun"
        Me.btnUsun.Size = New System.Drawing.Size(90, 30)
        Me.btnUsun.TabIndex = 9
        Me.btnUsun.Text = "&Usuń"
        Me.btnUsun.UseVisualStyleBackColor = True
        '
        'btnRaport
        '
        Me.btnRaport.Location = New System.Drawing.Point(1172, 161)
        Me.btnRaport.Name = "btnRaport"
        Me.btnRaport.Size = New System.Drawing.Size(89, 40)
        Me.btnRaport.TabIndex = 10
        Me.btnRaport.Text = "&Raport dodatki mieszkaniowe"
        Me.btnRaport.UseVisualStyleBackColor = True
        '
        'btnListaGotowka
        '
        Me.btnListaGotowka.Location = New System.Drawing.Point(1173, 356)
        Me.btnListaGotowka.Name = "btnListaGotowka"
        Me.btnListaGotowka.Size = New System.Drawing.Size(89, 40)
        Me.btnListaGotowka.TabIndex = 11
        Me.btnListaGotowka.Text = "&Lista gotówka mieszkaniowy"
        Me.btnListaGotowka.UseVisualStyleBackColor = True
        '
        'btnPrzelewy
        '
        Me.btnPrzelewy.Location = New System.Drawing.Point(1171, 474)
        Me.btnPrzelewy.Name = "btnPrzelewy"
        Me.btnPrzelewy.Size = New System.Drawing.Size(89, 30)
        Me.btnPrzelewy.TabIndex = 12
        Me.btnPrzelewy.Text = "Lista przelew&y"
        Me.btnPrzelewy.UseVisualStyleBackColor = True
        '
        'txtSumaDodatekRyczalt
        '
        Me.txtSumaDodatekRyczalt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSumaDodatekRyczalt.Location = New System.Drawing.Point(975, 553)
        Me.txtSumaDodatekRyczalt.Name = "txtSumaDodatekRyczalt"
        Me.txtSumaDodatekRyczalt.Size = New System.Drawing.Size(65, 20)
        Me.txtSumaDodatekRyczalt.TabIndex = 13
        Me.txtSumaDodatekRyczalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtIloscOsob
        '
        Me.txtIloscOsob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtIloscOsob.Location = New System.Drawing.Point(828, 553)
        Me.txtIloscOsob.Name = "txtIloscOsob"
        Me.txtIloscOsob.Size = New System.Drawing.Size(40, 20)
        Me.txtIloscOsob.TabIndex = 14
        Me.txtIloscOsob.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1172, 204)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 40)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "&Raport dodatki energetyczne"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnDecyzjaMieszkaniowy
        '
        Me.btnDecyzjaMieszkaniowy.Location = New System.Drawing.Point(1172, 250)
        Me.btnDecyzjaMieszkaniowy.Name = "btnDecyzjaMieszkaniowy"
        Me.btnDecyzjaMieszkaniowy.Size = New System.Drawing.Size(89, 47)
        Me.btnDecyzjaMieszkaniowy.TabIndex = 16
        Me.btnDecyzjaMieszkaniowy.Text = "&Decyzja dodatek mieszkaniowy"
        Me.btnDecyzjaMieszkaniowy.UseVisualStyleBackColor = True
        '
        'btnDecyzjaEnergetyczny
        '
        Me.btnDecyzjaEnergetyczny.Location = New System.Drawing.Point(1171, 303)
        Me.btnDecyzjaEnergetyczny.Name = "btnDecyzjaEnergetyczny"
        Me.btnDecyzjaEnergetyczny.Size = New System.Drawing.Size(89, 47)
        Me.btnDecyzjaEnergetyczny.TabIndex = 17
        Me.btnDecyzjaEnergetyczny.Text = "&Decyzja dodatek energetyczny"
        Me.btnDecyzjaEnergetyczny.UseVisualStyleBackColor = True
        '
        'ViewDodatkiListaTableAdapter
        '
        Me.ViewDodatkiListaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.tabDecyzjeWnioskodawcyTableAdapter = Nothing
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
        'btnListaGotowkaEnergetyczny
        '
        Me.btnListaGotowkaEnergetyczny.Location = New System.Drawing.Point(1171, 402)
        Me.btnListaGotowkaEnergetyczny.Name = "btnListaGotowkaEnergetyczny"
        Me.btnListaGotowkaEnergetyczny.Size = New System.Drawing.Size(89, 40)
        Me.btnListaGotowkaEnergetyczny.TabIndex = 18
        Me.btnListaGotowkaEnergetyczny.Text = "&Lista gotówka energetyczny"
        Me.btnListaGotowkaEnergetyczny.UseVisualStyleBackColor = True
        '
        'frmDecyzje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 585)
        Me.Controls.Add(Me.btnListaGotowkaEnergetyczny)
        Me.Controls.Add(Me.btnDecyzjaEnergetyczny)
        Me.Controls.Add(Me.btnDecyzjaMieszkaniowy)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtIloscOsob)
        Me.Controls.Add(Me.txtSumaDodatekRyczalt)
        Me.Controls.Add(Me.btnPrzelewy)
        Me.Controls.Add(Me.btnListaGotowka)
        Me.Controls.Add(Me.btnRaport)
        Me.Controls.Add(Me.btnUsun)
        Me.Controls.Add(Me.txtSumaEnergetyczny)
        Me.Controls.Add(Me.txtSumaDodatek)
        Me.Controls.Add(Me.btnPopraw)
        Me.Controls.Add(Me.dtpData)
        Me.Controls.Add(Me.btnZamknij)
        Me.Controls.Add(Me.btnDodaj)
        Me.Controls.Add(Me.ViewDodatkiListaDataGridView)
        Me.MinimumSize = New System.Drawing.Size(1280, 624)
        Me.Name = "frmDecyzje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Decyzje"
        CType(Me.ViewDodatkiListaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDodatkiListaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents ViewDodatkiListaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViewDodatkiListaTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.ViewDodatkiListaTableAdapter
    Friend WithEvents TableAdapterManager As TalsaVik.TalsaVikDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ViewDodatkiListaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnDodaj As System.Windows.Forms.Button
    Friend WithEvents btnZamknij As System.Windows.Forms.Button
    Friend WithEvents dtpData As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnPopraw As System.Windows.Forms.Button
    Friend WithEvents txtSumaDodatek As System.Windows.Forms.TextBox
    Friend WithEvents txtSumaEnergetyczny As System.Windows.Forms.TextBox
    Friend WithEvents btnUsun As System.Windows.Forms.Button
    Friend WithEvents btnRaport As System.Windows.Forms.Button
    Friend WithEvents btnListaGotowka As System.Windows.Forms.Button
    Friend WithEvents btnPrzelewy As System.Windows.Forms.Button
    Friend WithEvents txtSumaDodatekRyczalt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fldIloscOsob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fldKwotaDodatkuRyczalt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtIloscOsob As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnDecyzjaMieszkaniowy As System.Windows.Forms.Button
    Friend WithEvents btnDecyzjaEnergetyczny As System.Windows.Forms.Button
    Friend WithEvents btnListaGotowkaEnergetyczny As System.Windows.Forms.Button
End Class
