<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCV26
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
        Me.VenteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VenteTableAdapter = New BurChange.BC26DataSet1TableAdapters.venteTableAdapter()
        Me.VenteDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BC26DataSet1
        '
        Me.BC26DataSet1.DataSetName = "BC26DataSet1"
        Me.BC26DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VenteBindingSource
        '
        Me.VenteBindingSource.DataMember = "vente"
        Me.VenteBindingSource.DataSource = Me.BC26DataSet1
        '
        'VenteTableAdapter
        '
        Me.VenteTableAdapter.ClearBeforeFill = True
        '
        'VenteDataGridView
        '
        Me.VenteDataGridView.AllowUserToAddRows = False
        Me.VenteDataGridView.AllowUserToDeleteRows = False
        Me.VenteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VenteDataGridView.DataSource = Me.VenteBindingSource
        Me.VenteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VenteDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.VenteDataGridView.Name = "VenteDataGridView"
        Me.VenteDataGridView.ReadOnly = True
        Me.VenteDataGridView.Size = New System.Drawing.Size(884, 561)
        Me.VenteDataGridView.TabIndex = 0
        '
        'FCV26
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.VenteDataGridView)
        Me.Name = "FCV26"
        Me.Text = "Consultation des ventes"
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BC26DataSet1 As BurChange.BC26DataSet1
    Friend WithEvents VenteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VenteTableAdapter As BurChange.BC26DataSet1TableAdapters.venteTableAdapter
    Friend WithEvents VenteDataGridView As System.Windows.Forms.DataGridView
End Class
