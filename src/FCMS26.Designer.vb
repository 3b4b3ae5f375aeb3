<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCMS26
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
        Me.BC26DataSet1 = New BurChange.BC26DataSet1()
        Me.tmpDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tmpDTableAdapter = New BurChange.BC26DataSet1TableAdapters.tmpDTableAdapter()
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmpDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tmpDBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BurChange.CMS26.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(995, 769)
        Me.ReportViewer1.TabIndex = 0
        '
        'BC26DataSet1
        '
        Me.BC26DataSet1.DataSetName = "BC26DataSet1"
        Me.BC26DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tmpDBindingSource
        '
        Me.tmpDBindingSource.DataMember = "tmpD"
        Me.tmpDBindingSource.DataSource = Me.BC26DataSet1
        '
        'tmpDTableAdapter
        '
        Me.tmpDTableAdapter.ClearBeforeFill = True
        '
        'FCMS26
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 769)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "FCMS26"
        Me.Text = "Commission"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmpDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tmpDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BC26DataSet1 As BurChange.BC26DataSet1
    Friend WithEvents tmpDTableAdapter As BurChange.BC26DataSet1TableAdapters.tmpDTableAdapter
End Class
