<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FST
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
        Dim CNSSLabel As System.Windows.Forms.Label
        Dim IGRLabel As System.Windows.Forms.Label
        Dim RCLabel As System.Windows.Forms.Label
        Dim IFLabel As System.Windows.Forms.Label
        Dim CapitalLabel As System.Windows.Forms.Label
        Dim CompteLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim ICELabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FST))
        Me.BC26DataSet1 = New BurChange.BC26DataSet1()
        Me.EtablisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EtablisTableAdapter = New BurChange.BC26DataSet1TableAdapters.etablisTableAdapter()
        Me.TableAdapterManager = New BurChange.BC26DataSet1TableAdapters.TableAdapterManager()
        Me.EtablisBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.EtablisBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.NometabTextBox = New System.Windows.Forms.TextBox()
        Me.AdresseTextBox = New System.Windows.Forms.TextBox()
        Me.VilleTextBox = New System.Windows.Forms.TextBox()
        Me.TéléphoneTextBox = New System.Windows.Forms.TextBox()
        Me.FaxeTextBox = New System.Windows.Forms.TextBox()
        Me.NumautoriseTextBox = New System.Windows.Forms.TextBox()
        Me.PatenteTextBox = New System.Windows.Forms.TextBox()
        Me.CNSSTextBox = New System.Windows.Forms.TextBox()
        Me.IGRTextBox = New System.Windows.Forms.TextBox()
        Me.RCTextBox = New System.Windows.Forms.TextBox()
        Me.IFTextBox = New System.Windows.Forms.TextBox()
        Me.CapitalTextBox = New System.Windows.Forms.TextBox()
        Me.CompteTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.ICETextBox = New System.Windows.Forms.TextBox()
        NometabLabel = New System.Windows.Forms.Label()
        AdresseLabel = New System.Windows.Forms.Label()
        VilleLabel = New System.Windows.Forms.Label()
        TéléphoneLabel = New System.Windows.Forms.Label()
        FaxeLabel = New System.Windows.Forms.Label()
        NumautoriseLabel = New System.Windows.Forms.Label()
        PatenteLabel = New System.Windows.Forms.Label()
        CNSSLabel = New System.Windows.Forms.Label()
        IGRLabel = New System.Windows.Forms.Label()
        RCLabel = New System.Windows.Forms.Label()
        IFLabel = New System.Windows.Forms.Label()
        CapitalLabel = New System.Windows.Forms.Label()
        CompteLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        ICELabel = New System.Windows.Forms.Label()
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EtablisBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EtablisBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'BC26DataSet1
        '
        Me.BC26DataSet1.DataSetName = "BC26DataSet1"
        Me.BC26DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EtablisBindingSource
        '
        Me.EtablisBindingSource.DataMember = "etablis"
        Me.EtablisBindingSource.DataSource = Me.BC26DataSet1
        '
        'EtablisTableAdapter
        '
        Me.EtablisTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.achatTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.cessionTableAdapter = Nothing
        Me.TableAdapterManager.deviseTableAdapter = Nothing
        Me.TableAdapterManager.etablisTableAdapter = Me.EtablisTableAdapter
        Me.TableAdapterManager.tmpAVTableAdapter = Nothing
        Me.TableAdapterManager.tmpDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = BurChange.BC26DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.venteTableAdapter = Nothing
        '
        'EtablisBindingNavigator
        '
        Me.EtablisBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.EtablisBindingNavigator.BindingSource = Me.EtablisBindingSource
        Me.EtablisBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EtablisBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.EtablisBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EtablisBindingNavigatorSaveItem})
        Me.EtablisBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EtablisBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EtablisBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EtablisBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EtablisBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EtablisBindingNavigator.Name = "EtablisBindingNavigator"
        Me.EtablisBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EtablisBindingNavigator.Size = New System.Drawing.Size(643, 25)
        Me.EtablisBindingNavigator.TabIndex = 0
        Me.EtablisBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'EtablisBindingNavigatorSaveItem
        '
        Me.EtablisBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EtablisBindingNavigatorSaveItem.Image = CType(resources.GetObject("EtablisBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.EtablisBindingNavigatorSaveItem.Name = "EtablisBindingNavigatorSaveItem"
        Me.EtablisBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.EtablisBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'NometabLabel
        '
        NometabLabel.AutoSize = True
        NometabLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NometabLabel.Location = New System.Drawing.Point(77, 90)
        NometabLabel.Name = "NometabLabel"
        NometabLabel.Size = New System.Drawing.Size(70, 20)
        NometabLabel.TabIndex = 3
        NometabLabel.Text = "Société"
        '
        'NometabTextBox
        '
        Me.NometabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "nometab", True))
        Me.NometabTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NometabTextBox.Location = New System.Drawing.Point(204, 87)
        Me.NometabTextBox.Name = "NometabTextBox"
        Me.NometabTextBox.Size = New System.Drawing.Size(378, 26)
        Me.NometabTextBox.TabIndex = 4
        '
        'AdresseLabel
        '
        AdresseLabel.AutoSize = True
        AdresseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdresseLabel.Location = New System.Drawing.Point(77, 133)
        AdresseLabel.Name = "AdresseLabel"
        AdresseLabel.Size = New System.Drawing.Size(80, 20)
        AdresseLabel.TabIndex = 11
        AdresseLabel.Text = "Adresse:"
        '
        'AdresseTextBox
        '
        Me.AdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "Adresse", True))
        Me.AdresseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdresseTextBox.Location = New System.Drawing.Point(204, 130)
        Me.AdresseTextBox.Name = "AdresseTextBox"
        Me.AdresseTextBox.Size = New System.Drawing.Size(378, 26)
        Me.AdresseTextBox.TabIndex = 12
        '
        'VilleLabel
        '
        VilleLabel.AutoSize = True
        VilleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VilleLabel.Location = New System.Drawing.Point(77, 159)
        VilleLabel.Name = "VilleLabel"
        VilleLabel.Size = New System.Drawing.Size(44, 20)
        VilleLabel.TabIndex = 13
        VilleLabel.Text = "ville:"
        '
        'VilleTextBox
        '
        Me.VilleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "ville", True))
        Me.VilleTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VilleTextBox.Location = New System.Drawing.Point(204, 156)
        Me.VilleTextBox.Name = "VilleTextBox"
        Me.VilleTextBox.Size = New System.Drawing.Size(378, 26)
        Me.VilleTextBox.TabIndex = 14
        '
        'TéléphoneLabel
        '
        TéléphoneLabel.AutoSize = True
        TéléphoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TéléphoneLabel.Location = New System.Drawing.Point(77, 185)
        TéléphoneLabel.Name = "TéléphoneLabel"
        TéléphoneLabel.Size = New System.Drawing.Size(94, 20)
        TéléphoneLabel.TabIndex = 15
        TéléphoneLabel.Text = "téléphone:"
        '
        'TéléphoneTextBox
        '
        Me.TéléphoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "téléphone", True))
        Me.TéléphoneTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TéléphoneTextBox.Location = New System.Drawing.Point(204, 182)
        Me.TéléphoneTextBox.Name = "TéléphoneTextBox"
        Me.TéléphoneTextBox.Size = New System.Drawing.Size(378, 26)
        Me.TéléphoneTextBox.TabIndex = 16
        '
        'FaxeLabel
        '
        FaxeLabel.AutoSize = True
        FaxeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FaxeLabel.Location = New System.Drawing.Point(77, 211)
        FaxeLabel.Name = "FaxeLabel"
        FaxeLabel.Size = New System.Drawing.Size(48, 20)
        FaxeLabel.TabIndex = 17
        FaxeLabel.Text = "faxe:"
        '
        'FaxeTextBox
        '
        Me.FaxeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "faxe", True))
        Me.FaxeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxeTextBox.Location = New System.Drawing.Point(204, 208)
        Me.FaxeTextBox.Name = "FaxeTextBox"
        Me.FaxeTextBox.Size = New System.Drawing.Size(378, 26)
        Me.FaxeTextBox.TabIndex = 18
        '
        'NumautoriseLabel
        '
        NumautoriseLabel.AutoSize = True
        NumautoriseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NumautoriseLabel.Location = New System.Drawing.Point(77, 255)
        NumautoriseLabel.Name = "NumautoriseLabel"
        NumautoriseLabel.Size = New System.Drawing.Size(113, 20)
        NumautoriseLabel.TabIndex = 27
        NumautoriseLabel.Text = "numautorise:"
        '
        'NumautoriseTextBox
        '
        Me.NumautoriseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "numautorise", True))
        Me.NumautoriseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumautoriseTextBox.Location = New System.Drawing.Point(204, 252)
        Me.NumautoriseTextBox.Name = "NumautoriseTextBox"
        Me.NumautoriseTextBox.Size = New System.Drawing.Size(378, 26)
        Me.NumautoriseTextBox.TabIndex = 28
        '
        'PatenteLabel
        '
        PatenteLabel.AutoSize = True
        PatenteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PatenteLabel.Location = New System.Drawing.Point(77, 281)
        PatenteLabel.Name = "PatenteLabel"
        PatenteLabel.Size = New System.Drawing.Size(76, 20)
        PatenteLabel.TabIndex = 29
        PatenteLabel.Text = "patente:"
        '
        'PatenteTextBox
        '
        Me.PatenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "patente", True))
        Me.PatenteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatenteTextBox.Location = New System.Drawing.Point(204, 278)
        Me.PatenteTextBox.Name = "PatenteTextBox"
        Me.PatenteTextBox.Size = New System.Drawing.Size(378, 26)
        Me.PatenteTextBox.TabIndex = 30
        '
        'CNSSLabel
        '
        CNSSLabel.AutoSize = True
        CNSSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CNSSLabel.Location = New System.Drawing.Point(77, 307)
        CNSSLabel.Name = "CNSSLabel"
        CNSSLabel.Size = New System.Drawing.Size(62, 20)
        CNSSLabel.TabIndex = 31
        CNSSLabel.Text = "CNSS:"
        '
        'CNSSTextBox
        '
        Me.CNSSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "CNSS", True))
        Me.CNSSTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNSSTextBox.Location = New System.Drawing.Point(204, 304)
        Me.CNSSTextBox.Name = "CNSSTextBox"
        Me.CNSSTextBox.Size = New System.Drawing.Size(378, 26)
        Me.CNSSTextBox.TabIndex = 32
        '
        'IGRLabel
        '
        IGRLabel.AutoSize = True
        IGRLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IGRLabel.Location = New System.Drawing.Point(77, 333)
        IGRLabel.Name = "IGRLabel"
        IGRLabel.Size = New System.Drawing.Size(47, 20)
        IGRLabel.TabIndex = 33
        IGRLabel.Text = "IGR:"
        '
        'IGRTextBox
        '
        Me.IGRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "IGR", True))
        Me.IGRTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IGRTextBox.Location = New System.Drawing.Point(204, 330)
        Me.IGRTextBox.Name = "IGRTextBox"
        Me.IGRTextBox.Size = New System.Drawing.Size(378, 26)
        Me.IGRTextBox.TabIndex = 34
        '
        'RCLabel
        '
        RCLabel.AutoSize = True
        RCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RCLabel.Location = New System.Drawing.Point(77, 359)
        RCLabel.Name = "RCLabel"
        RCLabel.Size = New System.Drawing.Size(39, 20)
        RCLabel.TabIndex = 35
        RCLabel.Text = "RC:"
        '
        'RCTextBox
        '
        Me.RCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "RC", True))
        Me.RCTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCTextBox.Location = New System.Drawing.Point(204, 356)
        Me.RCTextBox.Name = "RCTextBox"
        Me.RCTextBox.Size = New System.Drawing.Size(378, 26)
        Me.RCTextBox.TabIndex = 36
        '
        'IFLabel
        '
        IFLabel.AutoSize = True
        IFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IFLabel.Location = New System.Drawing.Point(77, 385)
        IFLabel.Name = "IFLabel"
        IFLabel.Size = New System.Drawing.Size(31, 20)
        IFLabel.TabIndex = 37
        IFLabel.Text = "IF:"
        '
        'IFTextBox
        '
        Me.IFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "IF", True))
        Me.IFTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IFTextBox.Location = New System.Drawing.Point(204, 382)
        Me.IFTextBox.Name = "IFTextBox"
        Me.IFTextBox.Size = New System.Drawing.Size(378, 26)
        Me.IFTextBox.TabIndex = 38
        '
        'CapitalLabel
        '
        CapitalLabel.AutoSize = True
        CapitalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CapitalLabel.Location = New System.Drawing.Point(77, 411)
        CapitalLabel.Name = "CapitalLabel"
        CapitalLabel.Size = New System.Drawing.Size(70, 20)
        CapitalLabel.TabIndex = 39
        CapitalLabel.Text = "Capital:"
        '
        'CapitalTextBox
        '
        Me.CapitalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "Capital", True))
        Me.CapitalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CapitalTextBox.Location = New System.Drawing.Point(204, 408)
        Me.CapitalTextBox.Name = "CapitalTextBox"
        Me.CapitalTextBox.Size = New System.Drawing.Size(378, 26)
        Me.CapitalTextBox.TabIndex = 40
        '
        'CompteLabel
        '
        CompteLabel.AutoSize = True
        CompteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CompteLabel.Location = New System.Drawing.Point(77, 437)
        CompteLabel.Name = "CompteLabel"
        CompteLabel.Size = New System.Drawing.Size(76, 20)
        CompteLabel.TabIndex = 41
        CompteLabel.Text = "Compte:"
        '
        'CompteTextBox
        '
        Me.CompteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "Compte", True))
        Me.CompteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompteTextBox.Location = New System.Drawing.Point(204, 434)
        Me.CompteTextBox.Name = "CompteTextBox"
        Me.CompteTextBox.Size = New System.Drawing.Size(378, 26)
        Me.CompteTextBox.TabIndex = 42
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmailLabel.Location = New System.Drawing.Point(77, 463)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(58, 20)
        EmailLabel.TabIndex = 43
        EmailLabel.Text = "Email:"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "Email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.Location = New System.Drawing.Point(204, 460)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(378, 26)
        Me.EmailTextBox.TabIndex = 44
        '
        'ICELabel
        '
        ICELabel.AutoSize = True
        ICELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ICELabel.Location = New System.Drawing.Point(77, 495)
        ICELabel.Name = "ICELabel"
        ICELabel.Size = New System.Drawing.Size(44, 20)
        ICELabel.TabIndex = 53
        ICELabel.Text = "ICE:"
        '
        'ICETextBox
        '
        Me.ICETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EtablisBindingSource, "ICE", True))
        Me.ICETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ICETextBox.Location = New System.Drawing.Point(204, 492)
        Me.ICETextBox.Name = "ICETextBox"
        Me.ICETextBox.Size = New System.Drawing.Size(378, 26)
        Me.ICETextBox.TabIndex = 54
        '
        'FST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Thistle
        Me.ClientSize = New System.Drawing.Size(643, 593)
        Me.Controls.Add(NometabLabel)
        Me.Controls.Add(Me.NometabTextBox)
        Me.Controls.Add(AdresseLabel)
        Me.Controls.Add(Me.AdresseTextBox)
        Me.Controls.Add(VilleLabel)
        Me.Controls.Add(Me.VilleTextBox)
        Me.Controls.Add(TéléphoneLabel)
        Me.Controls.Add(Me.TéléphoneTextBox)
        Me.Controls.Add(FaxeLabel)
        Me.Controls.Add(Me.FaxeTextBox)
        Me.Controls.Add(NumautoriseLabel)
        Me.Controls.Add(Me.NumautoriseTextBox)
        Me.Controls.Add(PatenteLabel)
        Me.Controls.Add(Me.PatenteTextBox)
        Me.Controls.Add(CNSSLabel)
        Me.Controls.Add(Me.CNSSTextBox)
        Me.Controls.Add(IGRLabel)
        Me.Controls.Add(Me.IGRTextBox)
        Me.Controls.Add(RCLabel)
        Me.Controls.Add(Me.RCTextBox)
        Me.Controls.Add(IFLabel)
        Me.Controls.Add(Me.IFTextBox)
        Me.Controls.Add(CapitalLabel)
        Me.Controls.Add(Me.CapitalTextBox)
        Me.Controls.Add(CompteLabel)
        Me.Controls.Add(Me.CompteTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(ICELabel)
        Me.Controls.Add(Me.ICETextBox)
        Me.Controls.Add(Me.EtablisBindingNavigator)
        Me.Name = "FST"
        Me.Text = "FST"
        CType(Me.BC26DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EtablisBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EtablisBindingNavigator.ResumeLayout(False)
        Me.EtablisBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BC26DataSet1 As BurChange.BC26DataSet1
    Friend WithEvents EtablisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EtablisTableAdapter As BurChange.BC26DataSet1TableAdapters.etablisTableAdapter
    Friend WithEvents TableAdapterManager As BurChange.BC26DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents EtablisBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EtablisBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents NometabTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VilleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TéléphoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumautoriseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CNSSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IGRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IFTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CapitalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ICETextBox As System.Windows.Forms.TextBox
End Class
