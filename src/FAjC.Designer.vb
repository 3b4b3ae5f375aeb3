<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FAjC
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
        Dim DateOLabel As System.Windows.Forms.Label
        Dim HeureLabel As System.Windows.Forms.Label
        Dim CodeDLabel As System.Windows.Forms.Label
        Dim MontantVenduLabel As System.Windows.Forms.Label
        Dim CoursAppliquéLabel As System.Windows.Forms.Label
        Dim ContreValDHLabel As System.Windows.Forms.Label
        Me.BurC2026DataSet = New BurChange.BurC2026DataSet()
        Me.BanqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BanqueTableAdapter = New BurChange.BurC2026DataSetTableAdapters.BanqueTableAdapter()
        Me.TableAdapterManager = New BurChange.BurC2026DataSetTableAdapters.TableAdapterManager()
        Me.DateOTextBox = New System.Windows.Forms.TextBox()
        Me.HeureTextBox = New System.Windows.Forms.TextBox()
        Me.CodeDTextBox = New System.Windows.Forms.TextBox()
        Me.MontantVenduTextBox = New System.Windows.Forms.TextBox()
        Me.CoursAppliquéTextBox = New System.Windows.Forms.TextBox()
        Me.ContreValDHTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        DateOLabel = New System.Windows.Forms.Label()
        HeureLabel = New System.Windows.Forms.Label()
        CodeDLabel = New System.Windows.Forms.Label()
        MontantVenduLabel = New System.Windows.Forms.Label()
        CoursAppliquéLabel = New System.Windows.Forms.Label()
        ContreValDHLabel = New System.Windows.Forms.Label()
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BanqueTableAdapter = Me.BanqueTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = BurChange.BurC2026DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DateOLabel
        '
        DateOLabel.AutoSize = True
        DateOLabel.Location = New System.Drawing.Point(30, 30)
        DateOLabel.Name = "DateOLabel"
        DateOLabel.Size = New System.Drawing.Size(100, 13)
        DateOLabel.TabIndex = 0
        DateOLabel.Text = "Date :"
        '
        'DateOTextBox
        '
        Me.DateOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BanqueBindingSource, "DateO", True))
        Me.DateOTextBox.Location = New System.Drawing.Point(160, 27)
        Me.DateOTextBox.Name = "DateOTextBox"
        Me.DateOTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DateOTextBox.TabIndex = 1
        '
        'HeureLabel
        '
        HeureLabel.AutoSize = True
        HeureLabel.Location = New System.Drawing.Point(30, 70)
        HeureLabel.Name = "HeureLabel"
        HeureLabel.Size = New System.Drawing.Size(100, 13)
        HeureLabel.TabIndex = 2
        HeureLabel.Text = "Heure :"
        '
        'HeureTextBox
        '
        Me.HeureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BanqueBindingSource, "Heure", True))
        Me.HeureTextBox.Location = New System.Drawing.Point(160, 67)
        Me.HeureTextBox.Name = "HeureTextBox"
        Me.HeureTextBox.Size = New System.Drawing.Size(200, 20)
        Me.HeureTextBox.TabIndex = 3
        '
        'CodeDLabel
        '
        CodeDLabel.AutoSize = True
        CodeDLabel.Location = New System.Drawing.Point(30, 110)
        CodeDLabel.Name = "CodeDLabel"
        CodeDLabel.Size = New System.Drawing.Size(100, 13)
        CodeDLabel.TabIndex = 4
        CodeDLabel.Text = "Devise :"
        '
        'CodeDTextBox
        '
        Me.CodeDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BanqueBindingSource, "CodeD", True))
        Me.CodeDTextBox.Location = New System.Drawing.Point(160, 107)
        Me.CodeDTextBox.Name = "CodeDTextBox"
        Me.CodeDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CodeDTextBox.TabIndex = 5
        '
        'MontantVenduLabel
        '
        MontantVenduLabel.AutoSize = True
        MontantVenduLabel.Location = New System.Drawing.Point(30, 150)
        MontantVenduLabel.Name = "MontantVenduLabel"
        MontantVenduLabel.Size = New System.Drawing.Size(100, 13)
        MontantVenduLabel.TabIndex = 6
        MontantVenduLabel.Text = "Montant vendu :"
        '
        'MontantVenduTextBox
        '
        Me.MontantVenduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BanqueBindingSource, "MontantVendu", True))
        Me.MontantVenduTextBox.Location = New System.Drawing.Point(160, 147)
        Me.MontantVenduTextBox.Name = "MontantVenduTextBox"
        Me.MontantVenduTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MontantVenduTextBox.TabIndex = 7
        '
        'CoursAppliquéLabel
        '
        CoursAppliquéLabel.AutoSize = True
        CoursAppliquéLabel.Location = New System.Drawing.Point(30, 190)
        CoursAppliquéLabel.Name = "CoursAppliquéLabel"
        CoursAppliquéLabel.Size = New System.Drawing.Size(100, 13)
        CoursAppliquéLabel.TabIndex = 8
        CoursAppliquéLabel.Text = "Cours appliqué :"
        '
        'CoursAppliquéTextBox
        '
        Me.CoursAppliquéTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BanqueBindingSource, "CoursAppliqué", True))
        Me.CoursAppliquéTextBox.Location = New System.Drawing.Point(160, 187)
        Me.CoursAppliquéTextBox.Name = "CoursAppliquéTextBox"
        Me.CoursAppliquéTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CoursAppliquéTextBox.TabIndex = 9
        '
        'ContreValDHLabel
        '
        ContreValDHLabel.AutoSize = True
        ContreValDHLabel.Location = New System.Drawing.Point(30, 230)
        ContreValDHLabel.Name = "ContreValDHLabel"
        ContreValDHLabel.Size = New System.Drawing.Size(100, 13)
        ContreValDHLabel.TabIndex = 10
        ContreValDHLabel.Text = "Contre-valeur DH :"
        '
        'ContreValDHTextBox
        '
        Me.ContreValDHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BanqueBindingSource, "ContreValDH", True))
        Me.ContreValDHTextBox.Location = New System.Drawing.Point(160, 227)
        Me.ContreValDHTextBox.Name = "ContreValDHTextBox"
        Me.ContreValDHTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ContreValDHTextBox.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(160, 270)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 40)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Enregistrer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FAjC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 330)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateOTextBox)
        Me.Controls.Add(Me.HeureTextBox)
        Me.Controls.Add(Me.CodeDTextBox)
        Me.Controls.Add(Me.MontantVenduTextBox)
        Me.Controls.Add(Me.CoursAppliquéTextBox)
        Me.Controls.Add(Me.ContreValDHTextBox)
        Me.Controls.Add(DateOLabel)
        Me.Controls.Add(HeureLabel)
        Me.Controls.Add(CodeDLabel)
        Me.Controls.Add(MontantVenduLabel)
        Me.Controls.Add(CoursAppliquéLabel)
        Me.Controls.Add(ContreValDHLabel)
        Me.Name = "FAjC"
        Me.Text = "Ajout Cession"
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BurC2026DataSet As BurChange.BurC2026DataSet
    Friend WithEvents BanqueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BanqueTableAdapter As BurChange.BurC2026DataSetTableAdapters.BanqueTableAdapter
    Friend WithEvents TableAdapterManager As BurChange.BurC2026DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DateOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MontantVenduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CoursAppliquéTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContreValDHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
