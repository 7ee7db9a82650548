<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportEnergetyczny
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
        Me.ViewDodatkiEnergetycznyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewDodatkiEnergetycznyTableAdapter = New TalsaVik.TalsaVikDataSetTableAdapters.ViewDodatkiEnergetycznyTableAdapter()
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDodatkiEnergetycznyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.ViewDodatkiEnergetycznyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "TalsaVik.ReportZestwaienieEnergetyczny.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(658, 500)
        Me.ReportViewer1.TabIndex = 0
        '
        'TalsaVikDataSet
        '
        Me.TalsaVikDataSet.DataSetName = "TalsaVikDataSet"
        Me.TalsaVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewDodatkiEnergetycznyBindingSource
        '
        Me.ViewDodatkiEnergetycznyBindingSource.DataMember = "ViewDodatkiEnergetyczny"
        Me.ViewDodatkiEnergetycznyBindingSource.DataSource = Me.TalsaVikDataSet
        '
        'ViewDodatkiEnergetycznyTableAdapter
        '
        Me.ViewDodatkiEnergetycznyTableAdapter.ClearBeforeFill = True
        '
        'frmReportEnergetyczny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 500)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmReportEnergetyczny"
        Me.Text = "frmReportEnergetyczny"
        CType(Me.TalsaVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDodatkiEnergetycznyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ViewDodatkiEnergetycznyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TalsaVikDataSet As TalsaVik.TalsaVikDataSet
    Friend WithEvents ViewDodatkiEnergetycznyTableAdapter As TalsaVik.TalsaVikDataSetTableAdapters.ViewDodatkiEnergetycznyTableAdapter
End Class
