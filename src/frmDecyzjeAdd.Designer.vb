<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDecyzjeAdd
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
        Me.dtpDataOd = New System.Windows.Forms.DateTimePicker()
        Me.txtDecyzjaNumer = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpDataDo = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtWnioskodawca = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLokalizacja = New System.Windows.Forms.TextBox()
        Me.btnAddWnioskodawca = New System.Windows.Forms.Button()
        Me.btnAddLokalizacja = New System.Windows.Forms.Button()
        Me.btnAnuluj = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDodatek = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtEnergetyczny = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnPrzelewDodatek = New System.Windows.Forms.Button()
        Me.labPrzelewDodatek = New System.Windows.Forms.Label()
        Me.txtPrzelewDodatek = New System.Windows.Forms.TextBox()
        Me.chkDodatekPrzelew = New System.Windows.Forms.CheckBox()
        Me.chkPrzelewEnergetyczny = New System.Windows.Forms.CheckBox()
        Me.btnPrzelewEnergetyczny = New System.Windows.Forms.Button()
        Me.labPrzelewEnergetyczny = New System.Windows.Forms.Label()
        Me.txtPrzelewEnergetyczny = New System.Windows.Forms.TextBox()
        Me.chkDodatekRyczaltPrzelew = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDodatekRyczalt = New System.Windows.Forms.TextBox()
        Me.btnPrzelewDodatekRyczalt = New System.Windows.Forms.Button()
        Me.labPrzelewDodatekRyczalt = New System.Windows.Forms.Label()
        Me.txtPrzelewDodatekRyczalt = New System.Windows.Forms.TextBox()
        Me.btnNumerDecyzjiMieszkaniowy = New System.Windows.Forms.Button()
        Me.btnNumerDecyzjiEnergetyczny = New System.Windows.Forms.Button()
        Me.labNumerDecyzjiEnergetyczny = New System.Windows.Forms.Label()
        Me.txtDecyzjaEnergetycznyNumer = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtpDataDecyzji = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtIloscOsob = New System.Windows.Forms.TextBox()
        Me.btnAutoEnergetyczny = New System.Windows.Forms.Button()
        Me.btnObliczanieDodatku = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtProcent = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpDataZlozeniaWniosku = New System.Windows.Forms.DateTimePicker()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDataOd
        '
        Me.dtpDataOd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtpDataOd.Location = New System.Drawing.Point(168, 126)
        Me.dtpDataOd.Name = "dtpDataOd"
        Me.dtpDataOd.Size = New System.Drawing.Size(252, 22)
        Me.dtpDataOd.TabIndex = 5
        '
        'txtDecyzjaNumer
        '
        Me.txtDecyzjaNumer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDecyzjaNumer.Location = New System.Drawing.Point(168, 91)
        Me.txtDecyzjaNumer.MaxLength = 20
        Me.txtDecyzjaNumer.Name = "txtDecyzjaNumer"
        Me.txtDecyzjaNumer.Size = New System.Drawing.Size(122, 22)
        Me.txtDecyzjaNumer.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Numer decyzji mieszkaniowy"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(76, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Decyzja od"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(78, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Decyzja do"
        '
        'dtpDataDo
        '
        Me.dtpDataDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtpDataDo.Location = New System.Drawing.Point(170, 163)
        Me.dtpDataDo.Name = "dtpDataDo"
        Me.dtpDataDo.Size = New System.Drawing.Size(250, 22)
        Me.dtpDataDo.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(76, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Wnioskodawca"
        '
        'txtWnioskodawca
        '
        Me.txtWnioskodawca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWnioskodawca.Location = New System.Drawing.Point(168, 203)
        Me.txtWnioskodawca.Name = "txtWnioskodawca"
        Me.txtWnioskodawca.Size = New System.Drawing.Size(392, 22)
        Me.txtWnioskodawca.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(78, 249)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Lokalizacja"
        '
        'txtLokalizacja
        '
        Me.txtLokalizacja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLokalizacja.Location = New System.Drawing.Point(168, 241)
        Me.txtLokalizacja.Name = "txtLokalizacja"
        Me.txtLokalizacja.Size = New System.Drawing.Size(392, 22)
        Me.txtLokalizacja.TabIndex = 9
        '
        'btnAddWnioskodawca
        '
        Me.btnAddWnioskodawca.Location = New System.Drawing.Point(593, 204)
        Me.btnAddWnioskodawca.Name = "btnAddWnioskodawca"
        Me.btnAddWnioskodawca.Size = New System.Drawing.Size(32, 19)
        Me.btnAddWnioskodawca.TabIndex = 8
        Me.btnAddWnioskodawca.Text = "..."
        Me.btnAddWnioskodawca.UseVisualStyleBackColor = True
        '
        'btnAddLokalizacja
        '
        Me.btnAddLokalizacja.Location = New System.Drawing.Point(593, 242)
        Me.btnAddLokalizacja.Name = "btnAddLokalizacja"
        Me.btnAddLokalizacja.Size = New System.Drawing.Size(32, 19)
        Me.btnAddLokalizacja.TabIndex = 10
        Me.btnAddLokalizacja.Text = "..."
        Me.btnAddLokalizacja.UseVisualStyleBackColor = True
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Location = New System.Drawing.Point(53, 549)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(207, 29)
        Me.btnAnuluj.TabIndex = 25
        Me.btnAnuluj.Text = "&Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(418, 549)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(207, 29)
        Me.btnOK.TabIndex = 24
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Kwota dodatku zarządcy"
        '
        'txtDodatek
        '
        Me.txtDodatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDodatek.Location = New System.Drawing.Point(168, 321)
        Me.txtDodatek.Name = "txtDodatek"
        Me.txtDodatek.Size = New System.Drawing.Size(88, 22)
        Me.txtDodatek.TabIndex = 12
        Me.txtDodatek.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(262, 328)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "zł"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(264, 409)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "zł"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 409)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Kwota dodatku energet."
        '
        'txtEnergetyczny
        '
        Me.txtEnergetyczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtEnergetyczny.Location = New System.Drawing.Point(170, 402)
        Me.txtEnergetyczny.Name = "txtEnergetyczny"
        Me.txtEnergetyczny.Size = New System.Drawing.Size(88, 22)
        Me.txtEnergetyczny.TabIndex = 16
        Me.txtEnergetyczny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnPrzelewDodatek
        '
        Me.btnPrzelewDodatek.Location = New System.Drawing.Point(591, 439)
        Me.btnPrzelewDodatek.Name = "btnPrzelewDodatek"
        Me.btnPrzelewDodatek.Size = New System.Drawing.Size(32, 19)
        Me.btnPrzelewDodatek.TabIndex = 19
        Me.btnPrzelewDodatek.Text = "..."
        Me.btnPrzelewDodatek.UseVisualStyleBackColor = True
        '
        'labPrzelewDodatek
        '
        Me.labPrzelewDodatek.AutoSize = True
        Me.labPrzelewDodatek.Location = New System.Drawing.Point(26, 448)
        Me.labPrzelewDodatek.Name = "labPrzelewDodatek"
        Me.labPrzelewDodatek.Size = New System.Drawing.Size(131, 13)
        Me.labPrzelewDodatek.TabIndex = 21
        Me.labPrzelewDodatek.Text = "Przelew dodatek zarządcy"
        '
        'txtPrzelewDodatek
        '
        Me.txtPrzelewDodatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzelewDodatek.Location = New System.Drawing.Point(168, 439)
        Me.txtPrzelewDodatek.Name = "txtPrzelewDodatek"
        Me.txtPrzelewDodatek.Size = New System.Drawing.Size(392, 22)
        Me.txtPrzelewDodatek.TabIndex = 18
        '
        'chkDodatekPrzelew
        '
        Me.chkDodatekPrzelew.AutoSize = True
        Me.chkDodatekPrzelew.Location = New System.Drawing.Point(286, 325)
        Me.chkDodatekPrzelew.Name = "chkDodatekPrzelew"
        Me.chkDodatekPrzelew.Size = New System.Drawing.Size(62, 17)
        Me.chkDodatekPrzelew.TabIndex = 13
        Me.chkDodatekPrzelew.Text = "przelew"
        Me.chkDodatekPrzelew.UseVisualStyleBackColor = True
        '
        'chkPrzelewEnergetyczny
        '
        Me.chkPrzelewEnergetyczny.AutoSize = True
        Me.chkPrzelewEnergetyczny.Location = New System.Drawing.Point(286, 402)
        Me.chkPrzelewEnergetyczny.Name = "chkPrzelewEnergetyczny"
        Me.chkPrzelewEnergetyczny.Size = New System.Drawing.Size(62, 17)
        Me.chkPrzelewEnergetyczny.TabIndex = 17
        Me.chkPrzelewEnergetyczny.Text = "przelew"
        Me.chkPrzelewEnergetyczny.UseVisualStyleBackColor = True
        '
        'btnPrzelewEnergetyczny
        '
        Me.btnPrzelewEnergetyczny.Location = New System.Drawing.Point(591, 516)
        Me.btnPrzelewEnergetyczny.Name = "btnPrzelewEnergetyczny"
        Me.btnPrzelewEnergetyczny.Size = New System.Drawing.Size(32, 19)
        Me.btnPrzelewEnergetyczny.TabIndex = 23
        Me.btnPrzelewEnergetyczny.Text = "..."
        Me.btnPrzelewEnergetyczny.UseVisualStyleBackColor = True
        '
        'labPrzelewEnergetyczny
        '
        Me.labPrzelewEnergetyczny.AutoSize = True
        Me.labPrzelewEnergetyczny.Location = New System.Drawing.Point(52, 524)
        Me.labPrzelewEnergetyczny.Name = "labPrzelewEnergetyczny"
        Me.labPrzelewEnergetyczny.Size = New System.Drawing.Size(110, 13)
        Me.labPrzelewEnergetyczny.TabIndex = 26
        Me.labPrzelewEnergetyczny.Text = "Przelew energetyczny"
        '
        'txtPrzelewEnergetyczny
        '
        Me.txtPrzelewEnergetyczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzelewEnergetyczny.Location = New System.Drawing.Point(170, 516)
        Me.txtPrzelewEnergetyczny.Name = "txtPrzelewEnergetyczny"
        Me.txtPrzelewEnergetyczny.Size = New System.Drawing.Size(392, 22)
        Me.txtPrzelewEnergetyczny.TabIndex = 22
        '
        'chkDodatekRyczaltPrzelew
        '
        Me.chkDodatekRyczaltPrzelew.AutoSize = True
        Me.chkDodatekRyczaltPrzelew.Location = New System.Drawing.Point(286, 364)
        Me.chkDodatekRyczaltPrzelew.Name = "chkDodatekRyczaltPrzelew"
        Me.chkDodatekRyczaltPrzelew.Size = New System.Drawing.Size(62, 17)
        Me.chkDodatekRyczaltPrzelew.TabIndex = 15
        Me.chkDodatekRyczaltPrzelew.Text = "przelew"
        Me.chkDodatekRyczaltPrzelew.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(262, 367)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "zł"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(35, 369)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Kwota dodatku ryczałt"
        '
        'txtDodatekRyczalt
        '
        Me.txtDodatekRyczalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDodatekRyczalt.Location = New System.Drawing.Point(168, 360)
        Me.txtDodatekRyczalt.Name = "txtDodatekRyczalt"
        Me.txtDodatekRyczalt.Size = New System.Drawing.Size(88, 22)
        Me.txtDodatekRyczalt.TabIndex = 14
        Me.txtDodatekRyczalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnPrzelewDodatekRyczalt
        '
        Me.btnPrzelewDodatekRyczalt.Location = New System.Drawing.Point(591, 477)
        Me.btnPrzelewDodatekRyczalt.Name = "btnPrzelewDodatekRyczalt"
        Me.btnPrzelewDodatekRyczalt.Size = New System.Drawing.Size(32, 19)
        Me.btnPrzelewDodatekRyczalt.TabIndex = 21
        Me.btnPrzelewDodatekRyczalt.Text = "..."
        Me.btnPrzelewDodatekRyczalt.UseVisualStyleBackColor = True
        '
        'labPrzelewDodatekRyczalt
        '
        Me.labPrzelewDodatekRyczalt.AutoSize = True
        Me.labPrzelewDodatekRyczalt.Location = New System.Drawing.Point(26, 486)
        Me.labPrzelewDodatekRyczalt.Name = "labPrzelewDodatekRyczalt"
        Me.labPrzelewDodatekRyczalt.Size = New System.Drawing.Size(121, 13)
        Me.labPrzelewDodatekRyczalt.TabIndex = 33
        Me.labPrzelewDodatekRyczalt.Text = "Przelew dodatek ryczałt"
        '
        'txtPrzelewDodatekRyczalt
        '
        Me.txtPrzelewDodatekRyczalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzelewDodatekRyczalt.Location = New System.Drawing.Point(168, 477)
        Me.txtPrzelewDodatekRyczalt.Name = "txtPrzelewDodatekRyczalt"
        Me.txtPrzelewDodatekRyczalt.Size = New System.Drawing.Size(392, 22)
        Me.txtPrzelewDodatekRyczalt.TabIndex = 20
        '
        'btnNumerDecyzjiMieszkaniowy
        '
        Me.btnNumerDecyzjiMieszkaniowy.Location = New System.Drawing.Point(296, 91)
        Me.btnNumerDecyzjiMieszkaniowy.Name = "btnNumerDecyzjiMieszkaniowy"
        Me.btnNumerDecyzjiMieszkaniowy.Size = New System.Drawing.Size(32, 19)
        Me.btnNumerDecyzjiMieszkaniowy.TabIndex = 2
        Me.btnNumerDecyzjiMieszkaniowy.Text = "..."
        Me.btnNumerDecyzjiMieszkaniowy.UseVisualStyleBackColor = True
        '
        'btnNumerDecyzjiEnergetyczny
        '
        Me.btnNumerDecyzjiEnergetyczny.Location = New System.Drawing.Point(629, 397)
        Me.btnNumerDecyzjiEnergetyczny.Name = "btnNumerDecyzjiEnergetyczny"
        Me.btnNumerDecyzjiEnergetyczny.Size = New System.Drawing.Size(32, 19)
        Me.btnNumerDecyzjiEnergetyczny.TabIndex = 4
        Me.btnNumerDecyzjiEnergetyczny.Text = "..."
        Me.btnNumerDecyzjiEnergetyczny.UseVisualStyleBackColor = True
        '
        'labNumerDecyzjiEnergetyczny
        '
        Me.labNumerDecyzjiEnergetyczny.AutoSize = True
        Me.labNumerDecyzjiEnergetyczny.Location = New System.Drawing.Point(354, 406)
        Me.labNumerDecyzjiEnergetyczny.Name = "labNumerDecyzjiEnergetyczny"
        Me.labNumerDecyzjiEnergetyczny.Size = New System.Drawing.Size(139, 13)
        Me.labNumerDecyzjiEnergetyczny.TabIndex = 36
        Me.labNumerDecyzjiEnergetyczny.Text = "Numer decyzji energetyczny"
        '
        'txtDecyzjaEnergetycznyNumer
        '
        Me.txtDecyzjaEnergetycznyNumer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDecyzjaEnergetycznyNumer.Location = New System.Drawing.Point(501, 397)
        Me.txtDecyzjaEnergetycznyNumer.MaxLength = 20
        Me.txtDecyzjaEnergetycznyNumer.Name = "txtDecyzjaEnergetycznyNumer"
        Me.txtDecyzjaEnergetycznyNumer.Size = New System.Drawing.Size(122, 22)
        Me.txtDecyzjaEnergetycznyNumer.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(76, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Data decyzji"
        '
        'dtpDataDecyzji
        '
        Me.dtpDataDecyzji.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtpDataDecyzji.Location = New System.Drawing.Point(168, 12)
        Me.dtpDataDecyzji.Name = "dtpDataDecyzji"
        Me.dtpDataDecyzji.Size = New System.Drawing.Size(252, 22)
        Me.dtpDataDecyzji.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(33, 288)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Ilość osób"
        '
        'txtIloscOsob
        '
        Me.txtIloscOsob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtIloscOsob.Location = New System.Drawing.Point(168, 281)
        Me.txtIloscOsob.Name = "txtIloscOsob"
        Me.txtIloscOsob.Size = New System.Drawing.Size(88, 22)
        Me.txtIloscOsob.TabIndex = 11
        Me.txtIloscOsob.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnAutoEnergetyczny
        '
        Me.btnAutoEnergetyczny.Location = New System.Drawing.Point(132, 403)
        Me.btnAutoEnergetyczny.Name = "btnAutoEnergetyczny"
        Me.btnAutoEnergetyczny.Size = New System.Drawing.Size(32, 19)
        Me.btnAutoEnergetyczny.TabIndex = 42
        Me.btnAutoEnergetyczny.Text = "..."
        Me.btnAutoEnergetyczny.UseVisualStyleBackColor = True
        '
        'btnObliczanieDodatku
        '
        Me.btnObliczanieDodatku.Location = New System.Drawing.Point(130, 325)
        Me.btnObliczanieDodatku.Name = "btnObliczanieDodatku"
        Me.btnObliczanieDodatku.Size = New System.Drawing.Size(32, 19)
        Me.btnObliczanieDodatku.TabIndex = 43
        Me.btnObliczanieDodatku.Text = "..."
        Me.btnObliczanieDodatku.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(337, 290)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 13)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Procent dochodu udziału w kosztach"
        '
        'txtProcent
        '
        Me.txtProcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtProcent.Location = New System.Drawing.Point(527, 281)
        Me.txtProcent.Name = "txtProcent"
        Me.txtProcent.ReadOnly = True
        Me.txtProcent.Size = New System.Drawing.Size(88, 22)
        Me.txtProcent.TabIndex = 44
        Me.txtProcent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(621, 288)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "%"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(26, 61)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 13)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "Data złożenia wniosku"
        '
        'dtpDataZlozeniaWniosku
        '
        Me.dtpDataZlozeniaWniosku.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtpDataZlozeniaWniosku.Location = New System.Drawing.Point(170, 52)
        Me.dtpDataZlozeniaWniosku.Name = "dtpDataZlozeniaWniosku"
        Me.dtpDataZlozeniaWniosku.Size = New System.Drawing.Size(250, 22)
        Me.dtpDataZlozeniaWniosku.TabIndex = 47
        '
        'frmDecyzjeAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 589)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.dtpDataZlozeniaWniosku)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtProcent)
        Me.Controls.Add(Me.btnObliczanieDodatku)
        Me.Controls.Add(Me.btnAutoEnergetyczny)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtIloscOsob)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dtpDataDecyzji)
        Me.Controls.Add(Me.btnNumerDecyzjiEnergetyczny)
        Me.Controls.Add(Me.labNumerDecyzjiEnergetyczny)
        Me.Controls.Add(Me.txtDecyzjaEnergetycznyNumer)
        Me.Controls.Add(Me.btnNumerDecyzjiMieszkaniowy)
        Me.Controls.Add(Me.btnPrzelewDodatekRyczalt)
        Me.Controls.Add(Me.labPrzelewDodatekRyczalt)
        Me.Controls.Add(Me.txtPrzelewDodatekRyczalt)
        Me.Controls.Add(Me.chkDodatekRyczaltPrzelew)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtDodatekRyczalt)
        Me.Controls.Add(Me.btnPrzelewEnergetyczny)
        Me.Controls.Add(Me.labPrzelewEnergetyczny)
        Me.Controls.Add(Me.txtPrzelewEnergetyczny)
        Me.Controls.Add(Me.chkPrzelewEnergetyczny)
        Me.Controls.Add(Me.chkDodatekPrzelew)
        Me.Controls.Add(Me.btnPrzelewDodatek)
        Me.Controls.Add(Me.labPrzelewDodatek)
        Me.Controls.Add(Me.txtPrzelewDodatek)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtEnergetyczny)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtDodatek)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.btnAddLokalizacja)
        Me.Controls.Add(Me.btnAddWnioskodawca)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtLokalizacja)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtWnioskodawca)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpDataDo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDecyzjaNumer)
        Me.Controls.Add(Me.dtpDataOd)
        Me.Name = "frmDecyzjeAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDecyzjeAdd"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDataOd As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDecyzjaNumer As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpDataDo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtWnioskodawca As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLokalizacja As System.Windows.Forms.TextBox
    Friend WithEvents btnAddWnioskodawca As System.Windows.Forms.Button
    Friend WithEvents btnAddLokalizacja As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDodatek As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEnergetyczny As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnPrzelewEnergetyczny As System.Windows.Forms.Button
    Friend WithEvents labPrzelewEnergetyczny As System.Windows.Forms.Label
    Friend WithEvents txtPrzelewEnergetyczny As System.Windows.Forms.TextBox
    Friend WithEvents chkPrzelewEnergetyczny As System.Windows.Forms.CheckBox
    Friend WithEvents chkDodatekPrzelew As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrzelewDodatek As System.Windows.Forms.Button
    Friend WithEvents labPrzelewDodatek As System.Windows.Forms.Label
    Friend WithEvents txtPrzelewDodatek As System.Windows.Forms.TextBox
    Friend WithEvents btnPrzelewDodatekRyczalt As System.Windows.Forms.Button
    Friend WithEvents labPrzelewDodatekRyczalt As System.Windows.Forms.Label
    Friend WithEvents txtPrzelewDodatekRyczalt As System.Windows.Forms.TextBox
    Friend WithEvents chkDodatekRyczaltPrzelew As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDodatekRyczalt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtpDataDecyzji As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnNumerDecyzjiEnergetyczny As System.Windows.Forms.Button
    Friend WithEvents labNumerDecyzjiEnergetyczny As System.Windows.Forms.Label
    Friend WithEvents txtDecyzjaEnergetycznyNumer As System.Windows.Forms.TextBox
    Friend WithEvents btnNumerDecyzjiMieszkaniowy As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtIloscOsob As System.Windows.Forms.TextBox
    Friend WithEvents btnAutoEnergetyczny As System.Windows.Forms.Button
    Friend WithEvents btnObliczanieDodatku As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtProcent As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dtpDataZlozeniaWniosku As System.Windows.Forms.DateTimePicker
End Class
