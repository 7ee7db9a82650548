<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDecyzjeNumer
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
        Me.btnAnuluj = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtNumer = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.labPrzyklad = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnAnuluj
        '
        Me.btnAnuluj.Location = New System.Drawing.Point(21, 148)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(130, 30)
        Me.btnAnuluj.TabIndex = 0
        Me.btnAnuluj.Text = "&Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(263, 148)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(130, 30)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtNumer
        '
        Me.txtNumer.Location = New System.Drawing.Point(200, 74)
        Me.txtNumer.Name = "txtNumer"
        Me.txtNumer.Size = New System.Drawing.Size(89, 20)
        Me.txtNumer.TabIndex = 2
        Me.txtNumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(126, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Numer"
        '
        'labPrzyklad
        '
        Me.labPrzyklad.AutoSize = True
        Me.labPrzyklad.Location = New System.Drawing.Point(197, 108)
        Me.labPrzyklad.Name = "labPrzyklad"
        Me.labPrzyklad.Size = New System.Drawing.Size(38, 13)
        Me.labPrzyklad.TabIndex = 4
        Me.labPrzyklad.Text = "Numer"
        '
        'frmDecyzjeNumer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 190)
        Me.Controls.Add(Me.labPrzyklad)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNumer)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Name = "frmDecyzjeNumer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Decyzja"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtNumer As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents labPrzyklad As System.Windows.Forms.Label
End Class
