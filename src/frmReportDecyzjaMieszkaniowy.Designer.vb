<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportDecyzjaMieszkaniowy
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TalsaVikDataSet = New TalsaVik.TalsaVikDataSet()
        Me.ViewDodatkiDecyzjaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewDodatkiDecyzjaTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.ViewDodatkiDecyzjaTableAdapter()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDodatkiDecyzjaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.ViewDodatkiDecyzjaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TalsaVik.ReportDecyzjaMieszkaniowy.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(634, 361)
        Me.ReportViewer1.TabIndex = 0
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewDodatkiDecyzjaBindingSource
        '
        Me.ViewDodatkiDecyzjaBindingSource.DataMember = "ViewDodatkiDecyzja"
        Me.ViewDodatkiDecyzjaBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'ViewDodatkiDecyzjaTableAdapter
        '
        Me.ViewDodatkiDecyzjaTableAdapter.ClearBeforeFill = True
        '
        'frmReportDecyzjaMieszkaniowy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 361)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmReportDecyzjaMieszkaniowy"
        Me.Text = "Raport decyzja dodatek mieszkaniowy"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDodatkiDecyzjaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ViewDodatkiDecyzjaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents ViewDodatkiDecyzjaTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.ViewDodatkiDecyzjaTableAdapter
End Class
