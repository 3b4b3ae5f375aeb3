<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCC26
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
        Me.CessionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CessionTableAdapter = New BurChange.BC26DataSet1TableAdapters.cessionTableAdapter()
        Me.CessionDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CessionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CessionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BC26DataSet1
        '
        Me.BC26DataSet1.DataSetName = "BC26DataSet1"
        Me.BC26DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CessionBindingSource
        '
        Me.CessionBindingSource.DataMember = "cession"
        Me.CessionBindingSource.DataSource = Me.BC26DataSet1
        '
        'CessionTableAdapter
        '
        Me.CessionTableAdapter.ClearBeforeFill = True
        '
        'CessionDataGridView
        '
        Me.CessionDataGridView.AllowUserToAddRows = False
        Me.CessionDataGridView.AllowUserToDeleteRows = False
        Me.CessionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CessionDataGridView.DataSource = Me.CessionBindingSource
        Me.CessionDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CessionDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CessionDataGridView.Name = "CessionDataGridView"
        Me.CessionDataGridView.ReadOnly = True
        Me.CessionDataGridView.Size = New System.Drawing.Size(884, 561)
        Me.CessionDataGridView.TabIndex = 0
        '
        'FCC26
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.CessionDataGridView)
        Me.Name = "FCC26"
        Me.Text = "Consultation des cessions"
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CessionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CessionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BC26DataSet1 As BurChange.BC26DataSet1
    Friend WithEvents CessionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CessionTableAdapter As BurChange.BC26DataSet1TableAdapters.cessionTableAdapter
    Friend WithEvents CessionDataGridView As System.Windows.Forms.DataGridView
End Class
