<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKonfiguracja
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
        Me.txtKonto = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNazwa = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAdres1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAdres = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMiejscowosc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFormatMieszkaniowy = New System.Windows.Forms.TextBox()
        Me.txtFormatEnergetyczny = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnAnuluj = New System.Windows.Forms.Button()
        Me.btnZapisz = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtPodstawaPrawna = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtUzasadnienie = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtZgoda = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtOdwolanie = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtPouczenie = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtOrzeczenie = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtEnergetycznyUzasadnienie = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPouczenieEnergetyczny = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPodstawaEnergetyczny = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtKod = New System.Windows.Forms.TextBox()
        Me.btnStawkiEnergetycznego = New System.Windows.Forms.Button()
        Me.btnStawkiMieszkaniowy = New System.Windows.Forms.Button()
        Me.txtOgraniczenieUchwala = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnNajnizszaEmerytura = New System.Windows.Forms.Button()
        Me.btnBaza = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtKlauzula = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtKonto
        '
        Me.txtKonto.Location = New System.Drawing.Point(98, 33)
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Size = New System.Drawing.Size(295, 20)
        Me.txtKonto.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Konto"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nazwa"
        '
        'txtNazwa
        '
        Me.txtNazwa.Location = New System.Drawing.Point(98, 59)
        Me.txtNazwa.Name = "txtNazwa"
        Me.txtNazwa.Size = New System.Drawing.Size(295, 20)
        Me.txtNazwa.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Adres cd."
        '
        'txtAdres1
        '
        Me.txtAdres1.Location = New System.Drawing.Point(98, 111)
        Me.txtAdres1.Name = "txtAdres1"
        Me.txtAdres1.Size = New System.Drawing.Size(295, 20)
        Me.txtAdres1.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(44, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Adres"
        '
        'txtAdres
        '
        Me.txtAdres.Location = New System.Drawing.Point(98, 85)
        Me.txtAdres.Name = "txtAdres"
        Me.txtAdres.Size = New System.Drawing.Size(295, 20)
        Me.txtAdres.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Miejscowość"
        '
        'txtMiejscowosc
        '
        Me.txtMiejscowosc.Location = New System.Drawing.Point(98, 137)
        Me.txtMiejscowosc.Name = "txtMiejscowosc"
        Me.txtMiejscowosc.Size = New System.Drawing.Size(295, 20)
        Me.txtMiejscowosc.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(216, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Format numer decyzji dodatek mieszkaniowy"
        '
        'txtFormatMieszkaniowy
        '
        Me.txtFormatMieszkaniowy.Location = New System.Drawing.Point(250, 163)
        Me.txtFormatMieszkaniowy.Name = "txtFormatMieszkaniowy"
        Me.txtFormatMieszkaniowy.Size = New System.Drawing.Size(166, 20)
        Me.txtFormatMieszkaniowy.TabIndex = 11
        '
        'txtFormatEnergetyczny
        '
        Me.txtFormatEnergetyczny.Location = New System.Drawing.Point(250, 189)
        Me.txtFormatEnergetyczny.Name = "txtFormatEnergetyczny"
        Me.txtFormatEnergetyczny.Size = New System.Drawing.Size(166, 20)
        Me.txtFormatEnergetyczny.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(28, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(214, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Format numer decyzji dodatek energetyczny"
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Location = New System.Drawing.Point(61, 756)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(181, 35)
        Me.btnAnuluj.TabIndex = 14
        Me.btnAnuluj.Text = "&Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'btnZapisz
        '
        Me.btnZapisz.Location = New System.Drawing.Point(424, 756)
        Me.btnZapisz.Name = "btnZapisz"
        Me.btnZapisz.Size = New System.Drawing.Size(181, 35)
        Me.btnZapisz.TabIndex = 15
        Me.btnZapisz.Text = "&Zapisz"
        Me.btnZapisz.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(422, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(172, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "<n> numer <n2>numer dwucyfrowy"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(422, 196)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "<rok> rok <r>rok dwucyfrowy"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Podstawa prawna"
        '
        'txtPodstawaPrawna
        '
        Me.txtPodstawaPrawna.Location = New System.Drawing.Point(108, 13)
        Me.txtPodstawaPrawna.Multiline = True
        Me.txtPodstawaPrawna.Name = "txtPodstawaPrawna"
        Me.txtPodstawaPrawna.Size = New System.Drawing.Size(493, 61)
        Me.txtPodstawaPrawna.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Uzasadnienie"
        '
        'txtUzasadnienie
        '
        Me.txtUzasadnienie.Location = New System.Drawing.Point(108, 189)
        Me.txtUzasadnienie.Multiline = True
        Me.txtUzasadnienie.Name = "txtUzasadnienie"
        Me.txtUzasadnienie.Size = New System.Drawing.Size(493, 91)
        Me.txtUzasadnienie.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(105, 283)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(174, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "<ilos> ilość osób <procent> procent"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 306)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Zgoda"
        '
        'txtZgoda
        '
        Me.txtZgoda.Location = New System.Drawing.Point(108, 299)
        Me.txtZgoda.Name = "txtZgoda"
        Me.txtZgoda.Size = New System.Drawing.Size(493, 20)
        Me.txtZgoda.TabIndex = 23
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 406)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Odwołanie"
        '
        'txtOdwolanie
        '
        Me.txtOdwolanie.Location = New System.Drawing.Point(108, 399)
        Me.txtOdwolanie.Name = "txtOdwolanie"
        Me.txtOdwolanie.Size = New System.Drawing.Size(493, 20)
        Me.txtOdwolanie.TabIndex = 25
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(7, 299)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(628, 451)
        Me.TabControl1.TabIndex = 27
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtPouczenie)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.txtOrzeczenie)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtOdwolanie)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.txtPodstawaPrawna)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.txtUzasadnienie)
        Me.TabPage1.Controls.Add(Me.txtZgoda)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(620, 425)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Mieszkaniowy"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtPouczenie
        '
        Me.txtPouczenie.Location = New System.Drawing.Point(108, 325)
        Me.txtPouczenie.Multiline = True
        Me.txtPouczenie.Name = "txtPouczenie"
        Me.txtPouczenie.Size = New System.Drawing.Size(493, 69)
        Me.txtPouczenie.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(14, 325)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 13)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Pouczenie"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(105, 173)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(364, 13)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "<kwotacalk> <slownie> <okresod> <okresdo> <kwotazarz> <kwotaryczalt> "
        '
        'txtOrzeczenie
        '
        Me.txtOrzeczenie.Location = New System.Drawing.Point(108, 80)
        Me.txtOrzeczenie.Multiline = True
        Me.txtOrzeczenie.Name = "txtOrzeczenie"
        Me.txtOrzeczenie.Size = New System.Drawing.Size(493, 87)
        Me.txtOrzeczenie.TabIndex = 27
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(14, 87)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 13)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Orzeczenie"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtEnergetycznyUzasadnienie)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.txtPouczenieEnergetyczny)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtPodstawaEnergetyczny)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.txtKod)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(620, 425)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Energetyczny"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtEnergetycznyUzasadnienie
        '
        Me.txtEnergetycznyUzasadnienie.Location = New System.Drawing.Point(69, 225)
        Me.txtEnergetycznyUzasadnienie.Multiline = True
        Me.txtEnergetycznyUzasadnienie.Name = "txtEnergetycznyUzasadnienie"
        Me.txtEnergetycznyUzasadnienie.Size = New System.Drawing.Size(548, 79)
        Me.txtEnergetycznyUzasadnienie.TabIndex = 9
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 209)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 13)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Uzasadnienie"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 119)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Pouczenie"
        '
        'txtPouczenieEnergetyczny
        '
        Me.txtPouczenieEnergetyczny.Location = New System.Drawing.Point(69, 116)
        Me.txtPouczenieEnergetyczny.Multiline = True
        Me.txtPouczenieEnergetyczny.Name = "txtPouczenieEnergetyczny"
        Me.txtPouczenieEnergetyczny.Size = New System.Drawing.Size(548, 79)
        Me.txtPouczenieEnergetyczny.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Podstawa"
        '
        'txtPodstawaEnergetyczny
        '
        Me.txtPodstawaEnergetyczny.Location = New System.Drawing.Point(66, 32)
        Me.txtPodstawaEnergetyczny.Multiline = True
        Me.txtPodstawaEnergetyczny.Name = "txtPodstawaEnergetyczny"
        Me.txtPodstawaEnergetyczny.Size = New System.Drawing.Size(548, 68)
        Me.txtPodstawaEnergetyczny.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Kod"
        '
        'txtKod
        '
        Me.txtKod.Location = New System.Drawing.Point(66, 6)
        Me.txtKod.Name = "txtKod"
        Me.txtKod.Size = New System.Drawing.Size(295, 20)
        Me.txtKod.TabIndex = 2
        '
        'btnStawkiEnergetycznego
        '
        Me.btnStawkiEnergetycznego.Location = New System.Drawing.Point(507, 7)
        Me.btnStawkiEnergetycznego.Name = "btnStawkiEnergetycznego"
        Me.btnStawkiEnergetycznego.Size = New System.Drawing.Size(138, 27)
        Me.btnStawkiEnergetycznego.TabIndex = 28
        Me.btnStawkiEnergetycznego.Text = "Stawki energetycznego"
        Me.btnStawkiEnergetycznego.UseVisualStyleBackColor = True
        '
        'btnStawkiMieszkaniowy
        '
        Me.btnStawkiMieszkaniowy.Location = New System.Drawing.Point(507, 40)
        Me.btnStawkiMieszkaniowy.Name = "btnStawkiMieszkaniowy"
        Me.btnStawkiMieszkaniowy.Size = New System.Drawing.Size(138, 39)
        Me.btnStawkiMieszkaniowy.TabIndex = 29
        Me.btnStawkiMieszkaniowy.Text = "Stawki mieszkaniowy procent"
        Me.btnStawkiMieszkaniowy.UseVisualStyleBackColor = True
        '
        'txtOgraniczenieUchwala
        '
        Me.txtOgraniczenieUchwala.Location = New System.Drawing.Point(191, 222)
        Me.txtOgraniczenieUchwala.Name = "txtOgraniczenieUchwala"
        Me.txtOgraniczenieUchwala.Size = New System.Drawing.Size(101, 20)
        Me.txtOgraniczenieUchwala.TabIndex = 33
        Me.txtOgraniczenieUchwala.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(298, 229)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 13)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "%"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(54, 229)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 13)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "Ograniczenie % wydatków"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnNajnizszaEmerytura
        '
        Me.btnNajnizszaEmerytura.Location = New System.Drawing.Point(507, 85)
        Me.btnNajnizszaEmerytura.Name = "btnNajnizszaEmerytura"
        Me.btnNajnizszaEmerytura.Size = New System.Drawing.Size(138, 28)
        Me.btnNajnizszaEmerytura.TabIndex = 36
        Me.btnNajnizszaEmerytura.Text = "Najniższa emerytura"
        Me.btnNajnizszaEmerytura.UseVisualStyleBackColor = True
        '
        'btnBaza
        '
        Me.btnBaza.Location = New System.Drawing.Point(507, 118)
        Me.btnBaza.Name = "btnBaza"
        Me.btnBaza.Size = New System.Drawing.Size(138, 28)
        Me.btnBaza.TabIndex = 37
        Me.btnBaza.Text = "Konfiguracja bazy"
        Me.btnBaza.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtKlauzula)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(620, 425)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Klauzula"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtKlauzula
        '
        Me.txtKlauzula.Location = New System.Drawing.Point(1, 3)
        Me.txtKlauzula.Multiline = True
        Me.txtKlauzula.Name = "txtKlauzula"
        Me.txtKlauzula.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtKlauzula.Size = New System.Drawing.Size(616, 419)
        Me.txtKlauzula.TabIndex = 19
        '
        'frmKonfiguracja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 803)
        Me.Controls.Add(Me.btnBaza)
        Me.Controls.Add(Me.btnNajnizszaEmerytura)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtOgraniczenieUchwala)
        Me.Controls.Add(Me.btnStawkiMieszkaniowy)
        Me.Controls.Add(Me.btnStawkiEnergetycznego)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnZapisz)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.txtFormatEnergetyczny)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtFormatMieszkaniowy)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtMiejscowosc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtAdres1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtAdres)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNazwa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtKonto)
        Me.Name = "frmKonfiguracja"
        Me.Text = "Konfiguracja"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtKonto As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNazwa As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAdres1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAdres As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMiejscowosc As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFormatMieszkaniowy As System.Windows.Forms.TextBox
    Friend WithEvents txtFormatEnergetyczny As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents btnZapisz As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPodstawaPrawna As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtUzasadnienie As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtZgoda As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtOdwolanie As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtKod As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPodstawaEnergetyczny As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPouczenieEnergetyczny As System.Windows.Forms.TextBox
    Friend WithEvents btnStawkiEnergetycznego As System.Windows.Forms.Button
    Friend WithEvents btnStawkiMieszkaniowy As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtOrzeczenie As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtOgraniczenieUchwala As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnNajnizszaEmerytura As System.Windows.Forms.Button
    Friend WithEvents btnBaza As System.Windows.Forms.Button
    Friend WithEvents txtPouczenie As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtEnergetycznyUzasadnienie As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtKlauzula As System.Windows.Forms.TextBox
End Class
