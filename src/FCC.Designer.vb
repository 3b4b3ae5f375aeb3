<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCC
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BurC2026DataSet = New BurChange.BurC2026DataSet()
        Me.BanqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BanqueTableAdapter = New BurChange.BurC2026DataSetTableAdapters.BanqueTableAdapter()
        Me.BanqueDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanqueDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BurC2026DataSet
        '
        Me.BurC2026DataSet.DataSetName = "BurC2026DataSet"
        Me.BurC2026DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BanqueBindingSource
        '
        Me.BanqueBindingSource.DataMember = "Banque"
        Me.BanqueBindingSource.DataSource = Me.BurC2026DataSet
        '
        'BanqueTableAdapter
        '
        Me.BanqueTableAdapter.ClearBeforeFill = True
        '
        'BanqueDataGridView
        '
        Me.BanqueDataGridView.AllowUserToAddRows = False
        Me.BanqueDataGridView.AllowUserToDeleteRows = False
        Me.BanqueDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BanqueDataGridView.DataSource = Me.BanqueBindingSource
        Me.BanqueDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BanqueDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BanqueDataGridView.Name = "BanqueDataGridView"
        Me.BanqueDataGridView.ReadOnly = True
        Me.BanqueDataGridView.Size = New System.Drawing.Size(884, 561)
        Me.BanqueDataGridView.TabIndex = 0
        '
        'FCC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.BanqueDataGridView)
        Me.Name = "FCC"
        Me.Text = "Consultation des cessions"
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanqueDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BurC2026DataSet As BurChange.BurC2026DataSet
    Friend WithEvents BanqueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BanqueTableAdapter As BurChange.BurC2026DataSetTableAdapters.BanqueTableAdapter
    Friend WithEvents BanqueDataGridView As System.Windows.Forms.DataGridView
End Class
