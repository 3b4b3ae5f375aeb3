<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCaisse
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
        Me.CaisseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CaisseTableAdapter = New BurChange.BurC2026DataSetTableAdapters.CaisseTableAdapter()
        Me.CaisseDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaisseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaisseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BurC2026DataSet
        '
        Me.BurC2026DataSet.DataSetName = "BurC2026DataSet"
        Me.BurC2026DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CaisseBindingSource
        '
        Me.CaisseBindingSource.DataMember = "Caisse"
        Me.CaisseBindingSource.DataSource = Me.BurC2026DataSet
        '
        'CaisseTableAdapter
        '
        Me.CaisseTableAdapter.ClearBeforeFill = True
        '
        'CaisseDataGridView
        '
        Me.CaisseDataGridView.AllowUserToAddRows = False
        Me.CaisseDataGridView.AllowUserToDeleteRows = False
        Me.CaisseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CaisseDataGridView.DataSource = Me.CaisseBindingSource
        Me.CaisseDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CaisseDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CaisseDataGridView.Name = "CaisseDataGridView"
        Me.CaisseDataGridView.ReadOnly = True
        Me.CaisseDataGridView.Size = New System.Drawing.Size(884, 561)
        Me.CaisseDataGridView.TabIndex = 0
        '
        'FCaisse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.CaisseDataGridView)
        Me.Name = "FCaisse"
        Me.Text = "Caisse"
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaisseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaisseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BurC2026DataSet As BurChange.BurC2026DataSet
    Friend WithEvents CaisseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CaisseTableAdapter As BurChange.BurC2026DataSetTableAdapters.CaisseTableAdapter
    Friend WithEvents CaisseDataGridView As System.Windows.Forms.DataGridView
End Class
