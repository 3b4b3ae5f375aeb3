<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCA26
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
        Me.BC26DataSet1 = New BurChange.BC26DataSet1()
        Me.AchatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AchatTableAdapter = New BurChange.BC26DataSet1TableAdapters.achatTableAdapter()
        Me.AchatDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AchatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AchatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BC26DataSet1
        '
        Me.BC26DataSet1.DataSetName = "BC26DataSet1"
        Me.BC26DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AchatBindingSource
        '
        Me.AchatBindingSource.DataMember = "achat"
        Me.AchatBindingSource.DataSource = Me.BC26DataSet1
        '
        'AchatTableAdapter
        '
        Me.AchatTableAdapter.ClearBeforeFill = True
        '
        'AchatDataGridView
        '
        Me.AchatDataGridView.AllowUserToAddRows = False
        Me.AchatDataGridView.AllowUserToDeleteRows = False
        Me.AchatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AchatDataGridView.DataSource = Me.AchatBindingSource
        Me.AchatDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AchatDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AchatDataGridView.Name = "AchatDataGridView"
        Me.AchatDataGridView.ReadOnly = True
        Me.AchatDataGridView.Size = New System.Drawing.Size(884, 561)
        Me.AchatDataGridView.TabIndex = 0
        '
        'FCA26
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.AchatDataGridView)
        Me.Name = "FCA26"
        Me.Text = "Consultation des achats"
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AchatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AchatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BC26DataSet1 As BurChange.BC26DataSet1
    Friend WithEvents AchatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AchatTableAdapter As BurChange.BC26DataSet1TableAdapters.achatTableAdapter
    Friend WithEvents AchatDataGridView As System.Windows.Forms.DataGridView
End Class
