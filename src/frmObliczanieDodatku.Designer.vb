<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObliczanieDodatku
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
        Me.components = New System.ComponentModel.Container
        Me.chkNiepelnosprawnosc = New System.Windows.Forms.CheckBox
        Me.chkUdzialDo60 = New System.Windows.Forms.CheckBox
        Me.txtPowiezchnia = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDochodGospodarstwa = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtKwotaWydatkow = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtPowierzchniaNormatywna = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtPowierzchniaMaksymalna = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCenaKWH = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDochodNaOsobe = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtKwotaWynNaPowNormat = New System.Windows.Forms.TextBox
        Me.chkBrakCO = New System.Windows.Forms.CheckBox
        Me.chkBrakCW = New System.Windows.Forms.CheckBox
        Me.chkBrakGazuPrzew = New System.Windows.Forms.CheckBox
        Me.txtRyczaltBrakCO = New System.Windows.Forms.TextBox
        Me.txtRyczaltBrakCW = New System.Windows.Forms.TextBox
        Me.txtRyczaltBrakGAZ = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtUdzialWlasny = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtKwotaDodatku = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.labKwotaNadwyzki = New System.Windows.Forms.Label
        Me.txtKwotaNadwyzki = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtWyplataZarzadcy = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtWyplataWnioskodawcy = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnAnuluj = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtProcentUdzialWlasny = New System.Windows.Forms.TextBox
        Me.labKwotaNadwyzkiZl = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtKwotaWydNaNormatPlusRyczalty = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtNajnizszaEmerytura = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtLimitDochoduNaOs = New System.Windows.Forms.TextBox
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkNiepelnosprawnosc
        '
        Me.chkNiepelnosprawnosc.AutoSize = True
        Me.chkNiepelnosprawnosc.Location = New System.Drawing.Point(36, 42)
        Me.chkNiepelnosprawnosc.Name = "chkNiepelnosprawnosc"
        Me.chkNiepelnosprawnosc.Size = New System.Drawing.Size(119, 17)
        Me.chkNiepelnosprawnosc.TabIndex = 0
        Me.chkNiepelnosprawnosc.Text = "niepełnosprawność"
        Me.chkNiepelnosprawnosc.UseVisualStyleBackColor = True
        '
        'chkUdzialDo60
        '
        Me.chkUdzialDo60.AutoSize = True
        Me.chkUdzialDo60.Location = New System.Drawing.Point(36, 65)
        Me.chkUdzialDo60.Name = "chkUdzialDo60"
        Me.chkUdzialDo60.Size = New System.Drawing.Size(465, 17)
        Me.chkUdzialDo60.TabIndex = 1
        Me.chkUdzialDo60.Text = "udział  powierzchni  pokoi  i kuchni  w powierzchni użytkowej tego lokalu nie prze" & _
            "kracza 60%"
        Me.chkUdzialDo60.UseVisualStyleBackColor = True
        '
        'txtPowiezchnia
        '
        Me.txtPowiezchnia.Location = New System.Drawing.Point(120, 97)
        Me.txtPowiezchnia.Name = "txtPowiezchnia"
        Me.txtPowiezchnia.Size = New System.Drawing.Size(89, 20)
        Me.txtPowiezchnia.TabIndex = 2
        Me.txtPowiezchnia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(45, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "powierzchnia"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(215, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "m2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(215, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "zł/mies."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(2, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "dochód gospodarstwa"
        '
        'txtDochodGospodarstwa
        '
        Me.txtDochodGospodarstwa.Location = New System.Drawing.Point(120, 123)
        Me.txtDochodGospodarstwa.Name = "txtDochodGospodarstwa"
        Me.txtDochodGospodarstwa.Size = New System.Drawing.Size(89, 20)
        Me.txtDochodGospodarstwa.TabIndex = 5
        Me.txtDochodGospodarstwa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(215, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "zł"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "kwota wydatków"
        '
        'txtKwotaWydatkow
        '
        Me.txtKwotaWydatkow.Location = New System.Drawing.Point(120, 149)
        Me.txtKwotaWydatkow.Name = "txtKwotaWydatkow"
        Me.txtKwotaWydatkow.Size = New System.Drawing.Size(89, 20)
        Me.txtKwotaWydatkow.TabIndex = 8
        Me.txtKwotaWydatkow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(476, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "m2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(246, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "powierzchnia normatywna"
        '
        'txtPowierzchniaNormatywna
        '
        Me.txtPowierzchniaNormatywna.Location = New System.Drawing.Point(381, 97)
        Me.txtPowierzchniaNormatywna.Name = "txtPowierzchniaNormatywna"
        Me.txtPowierzchniaNormatywna.ReadOnly = True
        Me.txtPowierzchniaNormatywna.Size = New System.Drawing.Size(89, 20)
        Me.txtPowierzchniaNormatywna.TabIndex = 11
        Me.txtPowierzchniaNormatywna.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(731, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "m2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(501, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "powierzchnia maksymalna"
        '
        'txtPowierzchniaMaksymalna
        '
        Me.txtPowierzchniaMaksymalna.Location = New System.Drawing.Point(636, 97)
        Me.txtPowierzchniaMaksymalna.Name = "txtPowierzchniaMaksymalna"
        Me.txtPowierzchniaMaksymalna.ReadOnly = True
        Me.txtPowierzchniaMaksymalna.Size = New System.Drawing.Size(89, 20)
        Me.txtPowierzchniaMaksymalna.TabIndex = 14
        Me.txtPowierzchniaMaksymalna.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(215, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "zł"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "cena kWh"
        '
        'txtCenaKWH
        '
        Me.txtCenaKWH.Location = New System.Drawing.Point(120, 205)
        Me.txtCenaKWH.Name = "txtCenaKWH"
        Me.txtCenaKWH.Size = New System.Drawing.Size(89, 20)
        Me.txtCenaKWH.TabIndex = 17
        Me.txtCenaKWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(476, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "zł/mies."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(263, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "dochód na osobę"
        '
        'txtDochodNaOsobe
        '
        Me.txtDochodNaOsobe.Location = New System.Drawing.Point(381, 123)
        Me.txtDochodNaOsobe.Name = "txtDochodNaOsobe"
        Me.txtDochodNaOsobe.ReadOnly = True
        Me.txtDochodNaOsobe.Size = New System.Drawing.Size(89, 20)
        Me.txtDochodNaOsobe.TabIndex = 20
        Me.txtDochodNaOsobe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(237, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(188, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "kwota wydatków na pow. normatywną"
        '
        'txtKwotaWynNaPowNormat
        '
        Me.txtKwotaWynNaPowNormat.Location = New System.Drawing.Point(431, 149)
        Me.txtKwotaWynNaPowNormat.Name = "txtKwotaWynNaPowNormat"
        Me.txtKwotaWynNaPowNormat.ReadOnly = True
        Me.txtKwotaWynNaPowNormat.Size = New System.Drawing.Size(89, 20)
        Me.txtKwotaWynNaPowNormat.TabIndex = 23
        Me.txtKwotaWynNaPowNormat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkBrakCO
        '
        Me.chkBrakCO.AutoSize = True
        Me.chkBrakCO.Location = New System.Drawing.Point(34, 251)
        Me.chkBrakCO.Name = "chkBrakCO"
        Me.chkBrakCO.Size = New System.Drawing.Size(190, 17)
        Me.chkBrakCO.TabIndex = 25
        Me.chkBrakCO.Text = "brak c.o. (centralnego ogrzewania)"
        Me.chkBrakCO.UseVisualStyleBackColor = True
        '
        'chkBrakCW
        '
        Me.chkBrakCW.AutoSize = True
        Me.chkBrakCW.Location = New System.Drawing.Point(34, 274)
        Me.chkBrakCW.Name = "chkBrakCW"
        Me.chkBrakCW.Size = New System.Drawing.Size(139, 17)
        Me.chkBrakCW.TabIndex = 26
        Me.chkBrakCW.Text = "brak c.w. (ciepłej wody)"
        Me.chkBrakCW.UseVisualStyleBackColor = True
        '
        'chkBrakGazuPrzew
        '
        Me.chkBrakGazuPrzew.AutoSize = True
        Me.chkBrakGazuPrzew.Location = New System.Drawing.Point(34, 297)
        Me.chkBrakGazuPrzew.Name = "chkBrakGazuPrzew"
        Me.chkBrakGazuPrzew.Size = New System.Drawing.Size(148, 17)
        Me.chkBrakGazuPrzew.TabIndex = 27
        Me.chkBrakGazuPrzew.Text = "brak gazu przewodowego"
        Me.chkBrakGazuPrzew.UseVisualStyleBackColor = True
        '
        'txtRyczaltBrakCO
        '
        Me.txtRyczaltBrakCO.Location = New System.Drawing.Point(230, 248)
        Me.txtRyczaltBrakCO.Name = "txtRyczaltBrakCO"
        Me.txtRyczaltBrakCO.ReadOnly = True
        Me.txtRyczaltBrakCO.Size = New System.Drawing.Size(89, 20)
        Me.txtRyczaltBrakCO.TabIndex = 28
        Me.txtRyczaltBrakCO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRyczaltBrakCW
        '
        Me.txtRyczaltBrakCW.Location = New System.Drawing.Point(230, 271)
        Me.txtRyczaltBrakCW.Name = "txtRyczaltBrakCW"
        Me.txtRyczaltBrakCW.ReadOnly = True
        Me.txtRyczaltBrakCW.Size = New System.Drawing.Size(89, 20)
        Me.txtRyczaltBrakCW.TabIndex = 29
        Me.txtRyczaltBrakCW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRyczaltBrakGAZ
        '
        Me.txtRyczaltBrakGAZ.Location = New System.Drawing.Point(230, 294)
        Me.txtRyczaltBrakGAZ.Name = "txtRyczaltBrakGAZ"
        Me.txtRyczaltBrakGAZ.ReadOnly = True
        Me.txtRyczaltBrakGAZ.Size = New System.Drawing.Size(89, 20)
        Me.txtRyczaltBrakGAZ.TabIndex = 30
        Me.txtRyczaltBrakGAZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(557, 156)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "udział własny"
        '
        'txtUdzialWlasny
        '
        Me.txtUdzialWlasny.Location = New System.Drawing.Point(636, 149)
        Me.txtUdzialWlasny.Name = "txtUdzialWlasny"
        Me.txtUdzialWlasny.ReadOnly = True
        Me.txtUdzialWlasny.Size = New System.Drawing.Size(89, 20)
        Me.txtUdzialWlasny.TabIndex = 31
        Me.txtUdzialWlasny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(33, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "kwota dodatku"
        '
        'txtKwotaDodatku
        '
        Me.txtKwotaDodatku.Location = New System.Drawing.Point(120, 175)
        Me.txtKwotaDodatku.Name = "txtKwotaDodatku"
        Me.txtKwotaDodatku.ReadOnly = True
        Me.txtKwotaDodatku.Size = New System.Drawing.Size(89, 20)
        Me.txtKwotaDodatku.TabIndex = 33
        Me.txtKwotaDodatku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(215, 182)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "zł"
        '
        'labKwotaNadwyzki
        '
        Me.labKwotaNadwyzki.AutoSize = True
        Me.labKwotaNadwyzki.Location = New System.Drawing.Point(527, 130)
        Me.labKwotaNadwyzki.Name = "labKwotaNadwyzki"
        Me.labKwotaNadwyzki.Size = New System.Drawing.Size(113, 13)
        Me.labKwotaNadwyzki.TabIndex = 37
        Me.labKwotaNadwyzki.Text = "kwota nadw. dochodu"
        '
        'txtKwotaNadwyzki
        '
        Me.txtKwotaNadwyzki.Location = New System.Drawing.Point(636, 123)
        Me.txtKwotaNadwyzki.Name = "txtKwotaNadwyzki"
        Me.txtKwotaNadwyzki.ReadOnly = True
        Me.txtKwotaNadwyzki.Size = New System.Drawing.Size(89, 20)
        Me.txtKwotaNadwyzki.TabIndex = 36
        Me.txtKwotaNadwyzki.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(277, 341)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "zł"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(33, 341)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(123, 13)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "kwota dodatku zarządcy"
        '
        'txtWyplataZarzadcy
        '
        Me.txtWyplataZarzadcy.Location = New System.Drawing.Point(182, 334)
        Me.txtWyplataZarzadcy.Name = "txtWyplataZarzadcy"
        Me.txtWyplataZarzadcy.ReadOnly = True
        Me.txtWyplataZarzadcy.Size = New System.Drawing.Size(89, 20)
        Me.txtWyplataZarzadcy.TabIndex = 38
        Me.txtWyplataZarzadcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(277, 367)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 13)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "zł"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(33, 367)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(144, 13)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "kwota ryczałt wnioskodawcy"
        '
        'txtWyplataWnioskodawcy
        '
        Me.txtWyplataWnioskodawcy.Location = New System.Drawing.Point(182, 360)
        Me.txtWyplataWnioskodawcy.Name = "txtWyplataWnioskodawcy"
        Me.txtWyplataWnioskodawcy.ReadOnly = True
        Me.txtWyplataWnioskodawcy.Size = New System.Drawing.Size(89, 20)
        Me.txtWyplataWnioskodawcy.TabIndex = 41
        Me.txtWyplataWnioskodawcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(547, 417)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(207, 29)
        Me.btnOK.TabIndex = 44
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Location = New System.Drawing.Point(36, 417)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(207, 29)
        Me.btnAnuluj.TabIndex = 45
        Me.btnAnuluj.Text = "&Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(501, 182)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(131, 13)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "procent udziału własnego"
        '
        'txtProcentUdzialWlasny
        '
        Me.txtProcentUdzialWlasny.Location = New System.Drawing.Point(636, 175)
        Me.txtProcentUdzialWlasny.Name = "txtProcentUdzialWlasny"
        Me.txtProcentUdzialWlasny.ReadOnly = True
        Me.txtProcentUdzialWlasny.Size = New System.Drawing.Size(89, 20)
        Me.txtProcentUdzialWlasny.TabIndex = 46
        Me.txtProcentUdzialWlasny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labKwotaNadwyzkiZl
        '
        Me.labKwotaNadwyzkiZl.AutoSize = True
        Me.labKwotaNadwyzkiZl.Location = New System.Drawing.Point(731, 130)
        Me.labKwotaNadwyzkiZl.Name = "labKwotaNadwyzkiZl"
        Me.labKwotaNadwyzkiZl.Size = New System.Drawing.Size(16, 13)
        Me.labKwotaNadwyzkiZl.TabIndex = 48
        Me.labKwotaNadwyzkiZl.Text = "zł"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(731, 156)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "zł"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(731, 182)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(15, 13)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "%"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(395, 212)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(237, 13)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "kwota wydatków na pow. normatywną + ryczałty"
        '
        'txtKwotaWydNaNormatPlusRyczalty
        '
        Me.txtKwotaWydNaNormatPlusRyczalty.Location = New System.Drawing.Point(636, 205)
        Me.txtKwotaWydNaNormatPlusRyczalty.Name = "txtKwotaWydNaNormatPlusRyczalty"
        Me.txtKwotaWydNaNormatPlusRyczalty.ReadOnly = True
        Me.txtKwotaWydNaNormatPlusRyczalty.Size = New System.Drawing.Size(89, 20)
        Me.txtKwotaWydNaNormatPlusRyczalty.TabIndex = 51
        Me.txtKwotaWydNaNormatPlusRyczalty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(526, 156)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 13)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "zł"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(731, 212)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 13)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "zł"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(731, 49)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 13)
        Me.Label29.TabIndex = 57
        Me.Label29.Text = "zł"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(527, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(99, 13)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "najniższa emerytura"
        '
        'txtNajnizszaEmerytura
        '
        Me.txtNajnizszaEmerytura.Location = New System.Drawing.Point(636, 42)
        Me.txtNajnizszaEmerytura.Name = "txtNajnizszaEmerytura"
        Me.txtNajnizszaEmerytura.ReadOnly = True
        Me.txtNajnizszaEmerytura.Size = New System.Drawing.Size(89, 20)
        Me.txtNajnizszaEmerytura.TabIndex = 55
        Me.txtNajnizszaEmerytura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(731, 78)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 13)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "zł"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(527, 78)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(86, 13)
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "limit doch. na os."
        '
        'txtLimitDochoduNaOs
        '
        Me.txtLimitDochoduNaOs.Location = New System.Drawing.Point(636, 71)
        Me.txtLimitDochoduNaOs.Name = "txtLimitDochoduNaOs"
        Me.txtLimitDochoduNaOs.ReadOnly = True
        Me.txtLimitDochoduNaOs.Size = New System.Drawing.Size(89, 20)
        Me.txtLimitDochoduNaOs.TabIndex = 58
        Me.txtLimitDochoduNaOs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmObliczanieDodatku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 458)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.txtLimitDochoduNaOs)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtNajnizszaEmerytura)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtKwotaWydNaNormatPlusRyczalty)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.labKwotaNadwyzkiZl)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtProcentUdzialWlasny)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtWyplataWnioskodawcy)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtWyplataZarzadcy)
        Me.Controls.Add(Me.labKwotaNadwyzki)
        Me.Controls.Add(Me.txtKwotaNadwyzki)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtKwotaDodatku)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtUdzialWlasny)
        Me.Controls.Add(Me.txtRyczaltBrakGAZ)
        Me.Controls.Add(Me.txtRyczaltBrakCW)
        Me.Controls.Add(Me.txtRyczaltBrakCO)
        Me.Controls.Add(Me.chkBrakGazuPrzew)
        Me.Controls.Add(Me.chkBrakCW)
        Me.Controls.Add(Me.chkBrakCO)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtKwotaWynNaPowNormat)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtDochodNaOsobe)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtCenaKWH)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtPowierzchniaMaksymalna)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPowierzchniaNormatywna)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtKwotaWydatkow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDochodGospodarstwa)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPowiezchnia)
        Me.Controls.Add(Me.chkUdzialDo60)
        Me.Controls.Add(Me.chkNiepelnosprawnosc)
        Me.Name = "frmObliczanieDodatku"
        Me.Text = "Obliczanie dodatku"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkNiepelnosprawnosc As System.Windows.Forms.CheckBox
    Friend WithEvents chkUdzialDo60 As System.Windows.Forms.CheckBox
    Friend WithEvents txtPowiezchnia As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDochodGospodarstwa As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtKwotaWydatkow As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPowierzchniaNormatywna As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPowierzchniaMaksymalna As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCenaKWH As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDochodNaOsobe As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtKwotaWynNaPowNormat As System.Windows.Forms.TextBox
    Friend WithEvents txtRyczaltBrakGAZ As System.Windows.Forms.TextBox
    Friend WithEvents txtRyczaltBrakCW As System.Windows.Forms.TextBox
    Friend WithEvents txtRyczaltBrakCO As System.Windows.Forms.TextBox
    Friend WithEvents chkBrakGazuPrzew As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrakCW As System.Windows.Forms.CheckBox
    Friend WithEvents chkBrakCO As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtUdzialWlasny As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtKwotaDodatku As System.Windows.Forms.TextBox
    Friend WithEvents labKwotaNadwyzki As System.Windows.Forms.Label
    Friend WithEvents txtKwotaNadwyzki As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtWyplataWnioskodawcy As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtWyplataZarzadcy As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents labKwotaNadwyzkiZl As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtProcentUdzialWlasny As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtKwotaWydNaNormatPlusRyczalty As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtLimitDochoduNaOs As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtNajnizszaEmerytura As System.Windows.Forms.TextBox
End Class
