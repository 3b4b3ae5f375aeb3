<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSociete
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
        Dim NometabLabel As System.Windows.Forms.Label
        Dim AdresseLabel As System.Windows.Forms.Label
        Dim VilleLabel As System.Windows.Forms.Label
        Dim TéléphoneLabel As System.Windows.Forms.Label
        Dim FaxeLabel As System.Windows.Forms.Label
        Dim NumautoriseLabel As System.Windows.Forms.Label
        Dim PatenteLabel As System.Windows.Forms.Label
        Dim RCLabel As System.Windows.Forms.Label
        Dim IFLabel As System.Windows.Forms.Label
        Dim CapitalLabel As System.Windows.Forms.Label
        Dim ICELabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FSociete))
        Me.BurC2026DataSet = New BurChange.BurC2026DataSet()
        Me.EtablisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablisTableAdapter = New BurChange.BurC2026DataSetTableAdapters.etablisTableAdapter()
        Me.TableAdapterManager = New BurChange.BurC2026DataSetTableAdapters.TableAdapterManager()
        Me.NometabTextBox1 = New System.Windows.Forms.TextBox()
        Me.AdresseTextBox1 = New System.Windows.Forms.TextBox()
        Me.VilleTextBox1 = New System.Windows.Forms.TextBox()
        Me.TéléphoneTextBox1 = New System.Windows.Forms.TextBox()
        Me.FaxeTextBox1 = New System.Windows.Forms.TextBox()
        Me.NumautoriseTextBox1 = New System.Windows.Forms.TextBox()
        Me.PatenteTextBox1 = New System.Windows.Forms.TextBox()
        Me.RCTextBox1 = New System.Windows.Forms.TextBox()
        Me.IFTextBox1 = New System.Windows.Forms.TextBox()
        Me.CapitalTextBox1 = New System.Windows.Forms.TextBox()
        Me.ICETextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        NometabLabel = New System.Windows.Forms.Label()
        AdresseLabel = New System.Windows.Forms.Label()
        VilleLabel = New System.Windows.Forms.Label()
        TéléphoneLabel = New System.Windows.Forms.Label()
        FaxeLabel = New System.Windows.Forms.Label()
        NumautoriseLabel = New System.Windows.Forms.Label()
        PatenteLabel = New System.Windows.Forms.Label()
        RCLabel = New System.Windows.Forms.Label()
        IFLabel = New System.Windows.Forms.Label()
        CapitalLabel = New System.Windows.Forms.Label()
        ICELabel = New System.Windows.Forms.Label()
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NometabLabel
        '
        NometabLabel.AutoSize = True
        NometabLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NometabLabel.Location = New System.Drawing.Point(60, 44)
        NometabLabel.Name = "NometabLabel"
        NometabLabel.Size = New System.Drawing.Size(65, 18)
        NometabLabel.TabIndex = 3
        NometabLabel.Text = "Société"
        '
        'AdresseLabel
        '
        AdresseLabel.AutoSize = True
        AdresseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdresseLabel.Location = New System.Drawing.Point(60, 76)
        AdresseLabel.Name = "AdresseLabel"
        AdresseLabel.Size = New System.Drawing.Size(74, 18)
        AdresseLabel.TabIndex = 11
        AdresseLabel.Text = "Adresse:"
        '
        'VilleLabel
        '
        VilleLabel.AutoSize = True
        VilleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VilleLabel.Location = New System.Drawing.Point(78, 102)
        VilleLabel.Name = "VilleLabel"
        VilleLabel.Size = New System.Drawing.Size(44, 18)
        VilleLabel.TabIndex = 13
        VilleLabel.Text = "Ville:"
        '
        'TéléphoneLabel
        '
        TéléphoneLabel.AutoSize = True
        TéléphoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TéléphoneLabel.Location = New System.Drawing.Point(54, 131)
        TéléphoneLabel.Name = "TéléphoneLabel"
        TéléphoneLabel.Size = New System.Drawing.Size(91, 18)
        TéléphoneLabel.TabIndex = 15
        TéléphoneLabel.Text = "Téléphone:"
        '
        'FaxeLabel
        '
        FaxeLabel.AutoSize = True
        FaxeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaxeLabel.Location = New System.Drawing.Point(76, 157)
        FaxeLabel.Name = "FaxeLabel"
        FaxeLabel.Size = New System.Drawing.Size(49, 18)
        FaxeLabel.TabIndex = 17
        FaxeLabel.Text = "Faxe:"
        '
        'NumautoriseLabel
        '
        NumautoriseLabel.AutoSize = True
        NumautoriseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumautoriseLabel.Location = New System.Drawing.Point(43, 184)
        NumautoriseLabel.Name = "NumautoriseLabel"
        NumautoriseLabel.Size = New System.Drawing.Size(98, 18)
        NumautoriseLabel.TabIndex = 27
        NumautoriseLabel.Text = "Autorisation"
        '
        'PatenteLabel
        '
        PatenteLabel.AutoSize = True
        PatenteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PatenteLabel.Location = New System.Drawing.Point(158, 228)
        PatenteLabel.Name = "PatenteLabel"
        PatenteLabel.Size = New System.Drawing.Size(70, 18)
        PatenteLabel.TabIndex = 29
        PatenteLabel.Text = "Patente:"
        '
        'RCLabel
        '
        RCLabel.AutoSize = True
        RCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RCLabel.Location = New System.Drawing.Point(157, 258)
        RCLabel.Name = "RCLabel"
        RCLabel.Size = New System.Drawing.Size(37, 18)
        RCLabel.TabIndex = 35
        RCLabel.Text = "RC:"
        '
        'IFLabel
        '
        IFLabel.AutoSize = True
        IFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IFLabel.Location = New System.Drawing.Point(157, 291)
        IFLabel.Name = "IFLabel"
        IFLabel.Size = New System.Drawing.Size(27, 18)
        IFLabel.TabIndex = 37
        IFLabel.Text = "IF:"
        '
        'CapitalLabel
        '
        CapitalLabel.AutoSize = True
        CapitalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CapitalLabel.Location = New System.Drawing.Point(158, 328)
        CapitalLabel.Name = "CapitalLabel"
        CapitalLabel.Size = New System.Drawing.Size(65, 18)
        CapitalLabel.TabIndex = 39
        CapitalLabel.Text = "Capital:"
        '
        'ICELabel
        '
        ICELabel.AutoSize = True
        ICELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ICELabel.Location = New System.Drawing.Point(158, 358)
        ICELabel.Name = "ICELabel"
        ICELabel.Size = New System.Drawing.Size(40, 18)
        ICELabel.TabIndex = 53
        ICELabel.Text = "ICE:"
        '
        'BurC2026DataSet
        '
        Me.BurC2026DataSet.DataSetName = "BurC2026DataSet"
        Me.BurC2026DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EtablisBindingSource
        '
        Me.EtablisBindingSource.DataMember = "etablis"
        Me.EtablisBindingSource.DataSource = Me.BurC2026DataSet
        '
        'EtablisTableAdapter
        '
        Me.EtablisTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AchatErrTableAdapter = Nothing
        Me.TableAdapterManager.AchatTableAdapter = Nothing
        Me.TableAdapterManager.AttijaTableAdapter = Nothing
        Me.TableAdapterManager.AttijTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BanqueMarTableAdapter = Nothing
        Me.TableAdapterManager.BanqueTableAdapter = Nothing
        Me.TableAdapterManager.C30jTableAdapter = Nothing
        Me.TableAdapterManager.CaisseTableAdapter = Nothing
        Me.TableAdapterManager.CédantsTableAdapter = Nothing
        Me.TableAdapterManager.ChequeTableAdapter = Nothing
        Me.TableAdapterManager.CirculaireTableAdapter = Nothing
        Me.TableAdapterManager.ClientTableAdapter = Nothing
        Me.TableAdapterManager.CodeBnkTableAdapter = Nothing
        Me.TableAdapterManager.CodeDeviceTableAdapter = Nothing
        Me.TableAdapterManager.CourbesTableAdapter = Nothing
        Me.TableAdapterManager.CoursJ18AWBTableAdapter = Nothing
        Me.TableAdapterManager.CoursJGTableAdapter = Nothing
        Me.TableAdapterManager.CoursJTableAdapter = Nothing
        Me.TableAdapterManager.defautTableAdapter = Nothing
        Me.TableAdapterManager.deviseTableAdapter = Nothing
        Me.TableAdapterManager.DotationTableAdapter = Nothing
        Me.TableAdapterManager.DotGFTableAdapter = Nothing
        Me.TableAdapterManager.DotGTableAdapter = Nothing
        Me.TableAdapterManager.DVJTableAdapter = Nothing
        Me.TableAdapterManager.EjournalTableAdapter = Nothing
        Me.TableAdapterManager.EMensuelTableAdapter = Nothing
        Me.TableAdapterManager.etablisTableAdapter = Me.EtablisTableAdapter
        Me.TableAdapterManager.EtatDotation1TableAdapter = Nothing
        Me.TableAdapterManager.EtatDotation2TableAdapter = Nothing
        Me.TableAdapterManager.EtatDotation3TableAdapter = Nothing
        Me.TableAdapterManager.EtatDotation4TableAdapter = Nothing
        Me.TableAdapterManager.EtatRecapulatTableAdapter = Nothing
        Me.TableAdapterManager.fichstokTableAdapter = Nothing
        Me.TableAdapterManager.JournalErrTableAdapter = Nothing
        Me.TableAdapterManager.JournalTableAdapter = Nothing
        Me.TableAdapterManager.ListeNoireTableAdapter = Nothing
        Me.TableAdapterManager.NbreTableAdapter = Nothing
        Me.TableAdapterManager.PartTableAdapter = Nothing
        Me.TableAdapterManager.PaysTableAdapter = Nothing
        Me.TableAdapterManager.RecapTableAdapter = Nothing
        Me.TableAdapterManager.ReleveATableAdapter = Nothing
        Me.TableAdapterManager.ReleveBnkTableAdapter = Nothing
        Me.TableAdapterManager.ReleveVTableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelAch0TableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelAchTableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelVent0TableAdapter = Nothing
        Me.TableAdapterManager.RelMensuelVentTableAdapter = Nothing
        Me.TableAdapterManager.SuivDevTableAdapter = Nothing
        Me.TableAdapterManager.Table_des_erreursTableAdapter = Nothing
        Me.TableAdapterManager.TmpachatTableAdapter = Nothing
        Me.TableAdapterManager.TmpBanqueTableAdapter = Nothing
        Me.TableAdapterManager.tmpDCTableAdapter = Nothing
        Me.TableAdapterManager.tmpdeviseTableAdapter = Nothing
        Me.TableAdapterManager.tmpDTableAdapter = Nothing
        Me.TableAdapterManager.TmpventeTableAdapter = Nothing
        Me.TableAdapterManager.TOTDVJTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BurChange.BurC2026DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.utilisatTableAdapter = Nothing
        Me.TableAdapterManager.validcaisseTableAdapter = Nothing
        Me.TableAdapterManager.VenteErrTableAdapter = Nothing
        Me.TableAdapterManager.VenteTableAdapter = Nothing
        '
        'NometabTextBox1
        '
        Me.NometabTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "nometab", True))
        Me.NometabTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.NometabTextBox1.Location = New System.Drawing.Point(177, 45)
        Me.NometabTextBox1.Name = "NometabTextBox1"
        Me.NometabTextBox1.Size = New System.Drawing.Size(281, 24)
        Me.NometabTextBox1.TabIndex = 57
        '
        'AdresseTextBox1
        '
        Me.AdresseTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "Adresse", True))
        Me.AdresseTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.AdresseTextBox1.Location = New System.Drawing.Point(177, 77)
        Me.AdresseTextBox1.Name = "AdresseTextBox1"
        Me.AdresseTextBox1.Size = New System.Drawing.Size(281, 24)
        Me.AdresseTextBox1.TabIndex = 65
        '
        'VilleTextBox1
        '
        Me.VilleTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "ville", True))
        Me.VilleTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.VilleTextBox1.Location = New System.Drawing.Point(177, 103)
        Me.VilleTextBox1.Name = "VilleTextBox1"
        Me.VilleTextBox1.Size = New System.Drawing.Size(281, 24)
        Me.VilleTextBox1.TabIndex = 67
        '
        'TéléphoneTextBox1
        '
        Me.TéléphoneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "téléphone", True))
        Me.TéléphoneTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.TéléphoneTextBox1.Location = New System.Drawing.Point(177, 129)
        Me.TéléphoneTextBox1.Name = "TéléphoneTextBox1"
        Me.TéléphoneTextBox1.Size = New System.Drawing.Size(281, 24)
        Me.TéléphoneTextBox1.TabIndex = 69
        '
        'FaxeTextBox1
        '
        Me.FaxeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "faxe", True))
        Me.FaxeTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.FaxeTextBox1.Location = New System.Drawing.Point(177, 155)
        Me.FaxeTextBox1.Name = "FaxeTextBox1"
        Me.FaxeTextBox1.Size = New System.Drawing.Size(281, 24)
        Me.FaxeTextBox1.TabIndex = 71
        '
        'NumautoriseTextBox1
        '
        Me.NumautoriseTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "numautorise", True))
        Me.NumautoriseTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.NumautoriseTextBox1.Location = New System.Drawing.Point(177, 182)
        Me.NumautoriseTextBox1.Name = "NumautoriseTextBox1"
        Me.NumautoriseTextBox1.Size = New System.Drawing.Size(281, 24)
        Me.NumautoriseTextBox1.TabIndex = 81
        '
        'PatenteTextBox1
        '
        Me.PatenteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "patente", True))
        Me.PatenteTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.PatenteTextBox1.Location = New System.Drawing.Point(263, 225)
        Me.PatenteTextBox1.Name = "PatenteTextBox1"
        Me.PatenteTextBox1.Size = New System.Drawing.Size(195, 24)
        Me.PatenteTextBox1.TabIndex = 83
        '
        'RCTextBox1
        '
        Me.RCTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "RC", True))
        Me.RCTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.RCTextBox1.Location = New System.Drawing.Point(263, 258)
        Me.RCTextBox1.Name = "RCTextBox1"
        Me.RCTextBox1.Size = New System.Drawing.Size(195, 24)
        Me.RCTextBox1.TabIndex = 89
        '
        'IFTextBox1
        '
        Me.IFTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "IF", True))
        Me.IFTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.IFTextBox1.Location = New System.Drawing.Point(263, 292)
        Me.IFTextBox1.Name = "IFTextBox1"
        Me.IFTextBox1.Size = New System.Drawing.Size(195, 24)
        Me.IFTextBox1.TabIndex = 91
        '
        'CapitalTextBox1
        '
        Me.CapitalTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "Capital", True))
        Me.CapitalTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.CapitalTextBox1.Location = New System.Drawing.Point(263, 329)
        Me.CapitalTextBox1.Name = "CapitalTextBox1"
        Me.CapitalTextBox1.Size = New System.Drawing.Size(195, 24)
        Me.CapitalTextBox1.TabIndex = 93
        '
        'ICETextBox1
        '
        Me.ICETextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "ICE", True))
        Me.ICETextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ICETextBox1.Location = New System.Drawing.Point(263, 359)
        Me.ICETextBox1.Name = "ICETextBox1"
        Me.ICETextBox1.Size = New System.Drawing.Size(195, 24)
        Me.ICETextBox1.TabIndex = 107
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(349, 441)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 59)
        Me.Button1.TabIndex = 108
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FSociete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(572, 549)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NometabTextBox1)
        Me.Controls.Add(Me.AdresseTextBox1)
        Me.Controls.Add(Me.VilleTextBox1)
        Me.Controls.Add(Me.TéléphoneTextBox1)
        Me.Controls.Add(Me.FaxeTextBox1)
        Me.Controls.Add(Me.NumautoriseTextBox1)
        Me.Controls.Add(Me.PatenteTextBox1)
        Me.Controls.Add(Me.RCTextBox1)
        Me.Controls.Add(Me.IFTextBox1)
        Me.Controls.Add(Me.CapitalTextBox1)
        Me.Controls.Add(Me.ICETextBox1)
        Me.Controls.Add(NometabLabel)
        Me.Controls.Add(AdresseLabel)
        Me.Controls.Add(VilleLabel)
        Me.Controls.Add(TéléphoneLabel)
        Me.Controls.Add(FaxeLabel)
        Me.Controls.Add(NumautoriseLabel)
        Me.Controls.Add(PatenteLabel)
        Me.Controls.Add(RCLabel)
        Me.Controls.Add(IFLabel)
        Me.Controls.Add(CapitalLabel)
        Me.Controls.Add(ICELabel)
        Me.Name = "FSociete"
        Me.Text = "FSociete"
        CType(Me.BurC2026DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BurC2026DataSet As BurChange.BurC2026DataSet
    Friend WithEvents EtablisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablisTableAdapter As BurChange.BurC2026DataSetTableAdapters.etablisTableAdapter
    Friend WithEvents TableAdapterManager As BurChange.BurC2026DataSetTableAdapters.TableAdapterManager
    Friend WithEvents NometabTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AdresseTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VilleTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TéléphoneTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FaxeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumautoriseTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PatenteTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RCTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IFTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CapitalTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ICETextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
