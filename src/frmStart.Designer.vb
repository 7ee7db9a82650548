<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Me.btnUzytkownicy = New System.Windows.Forms.Button()
        Me.btnWnioskodawcy = New System.Windows.Forms.Button()
        Me.btnLokalizacje = New System.Windows.Forms.Button()
        Me.btnDecyzje = New System.Windows.Forms.Button()
        Me.btnZamknij = New System.Windows.Forms.Button()
        Me.btnKonfiguracja = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnUzytkownicy
        '
        Me.btnUzytkownicy.Location = New System.Drawing.Point(475, 23)
        Me.btnUzytkownicy.Name = "btnUzytkownicy"
        Me.btnUzytkownicy.Size = New System.Drawing.Size(133, 37)
        Me.btnUzytkownicy.TabIndex = 0
        Me.btnUzytkownicy.Text = "&Użytkownicy"
        Me.btnUzytkownicy.UseVisualStyleBackColor = True
        '
        'btnWnioskodawcy
        '
        Me.btnWnioskodawcy.Location = New System.Drawing.Point(39, 23)
        Me.btnWnioskodawcy.Name = "btnWnioskodawcy"
        Me.btnWnioskodawcy.Size = New System.Drawing.Size(133, 37)
        Me.btnWnioskodawcy.TabIndex = 1
        Me.btnWnioskodawcy.Text = "&Wnioskodawcy"
        Me.btnWnioskodawcy.UseVisualStyleBackColor = True
        '
        'btnLokalizacje
        '
        Me.btnLokalizacje.Location = New System.Drawing.Point(39, 77)
        Me.btnLokalizacje.Name = "btnLokalizacje"
        Me.btnLokalizacje.Size = New System.Drawing.Size(133, 37)
        Me.btnLokalizacje.TabIndex = 2
        Me.btnLokalizacje.Text = "&Lokalizacje"
        Me.btnLokalizacje.UseVisualStyleBackColor = True
        '
        'btnDecyzje
        '
        Me.btnDecyzje.Location = New System.Drawing.Point(39, 136)
        Me.btnDecyzje.Name = "btnDecyzje"
        Me.btnDecyzje.Size = New System.Drawing.Size(133, 37)
        Me.btnDecyzje.TabIndex = 3
        Me.btnDecyzje.Text = "&Decyzje"
        Me.btnDecyzje.UseVisualStyleBackColor = True
        '
        'btnZamknij
        '
        Me.btnZamknij.Location = New System.Drawing.Point(475, 324)
        Me.btnZamknij.Name = "btnZamknij"
        Me.btnZamknij.Size = New System.Drawing.Size(133, 37)
        Me.btnZamknij.TabIndex = 4
        Me.btnZamknij.Text = "&Zamknij"
        Me.btnZamknij.UseVisualStyleBackColor = True
        '
        'btnKonfiguracja
        '
        Me.btnKonfiguracja.Location = New System.Drawing.Point(475, 77)
        Me.btnKonfiguracja.Name = "btnKonfiguracja"
        Me.btnKonfiguracja.Size = New System.Drawing.Size(133, 37)
        Me.btnKonfiguracja.TabIndex = 5
        Me.btnKonfiguracja.Text = "&Konfiguracja"
        Me.btnKonfiguracja.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 348)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(184, 13)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "https://software-author.example/"
        Me.LinkLabel1.Text = "Jan Nowak - Programy"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 378)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "wersja 2021-04-16"
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 391)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btnKonfiguracja)
        Me.Controls.Add(Me.btnZamknij)
        Me.Controls.Add(Me.btnDecyzje)
        Me.Controls.Add(Me.btnLokalizacje)
        Me.Controls.Add(Me.btnWnioskodawcy)
        Me.Controls.Add(Me.btnUzytkownicy)
        Me.Name = "frmStart"
        Me.Text = "Dodatki mieszkaniowe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnUzytkownicy As System.Windows.Forms.Button
    Friend WithEvents btnWnioskodawcy As System.Windows.Forms.Button
    Friend WithEvents btnLokalizacje As System.Windows.Forms.Button
    Friend WithEvents btnDecyzje As System.Windows.Forms.Button
    Friend WithEvents btnZamknij As System.Windows.Forms.Button
    Friend WithEvents btnKonfiguracja As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
