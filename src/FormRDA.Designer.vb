<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRDA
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
        Me.components = New System.ComponentModel.Container
        Dim GenderLabel As System.Windows.Forms.Label
        Dim EnergyLabel As System.Windows.Forms.Label
        Dim ProteinLabel As System.Windows.Forms.Label
        Dim FatLabel As System.Windows.Forms.Label
        Dim CarbohydrateLabel As System.Windows.Forms.Label
        Dim FibreLabel As System.Windows.Forms.Label
        Dim SugarsLabel As System.Windows.Forms.Label
        Dim CalciumLabel As System.Windows.Forms.Label
        Dim IronLabel As System.Windows.Forms.Label
        Dim MagnesiumLabel As System.Windows.Forms.Label
        Dim PhosphorusLabel As System.Windows.Forms.Label
        Dim PotassiumLabel As System.Windows.Forms.Label
        Dim SodiumLabel As System.Windows.Forms.Label
        Dim ZincLabel As System.Windows.Forms.Label
        Dim Vitamin_CLabel As System.Windows.Forms.Label
        Dim ThiaminLabel As System.Windows.Forms.Label
        Dim RiboflavinLabel As System.Windows.Forms.Label
        Dim NiacinLabel As System.Windows.Forms.Label
        Dim Pantothenic_acidLabel As System.Windows.Forms.Label
        Dim Vitamin_B6Label As System.Windows.Forms.Label
        Dim Folic_acidLabel As System.Windows.Forms.Label
        Dim Vitamin_B12Label As System.Windows.Forms.Label
        Dim Vitamin_ALabel As System.Windows.Forms.Label
        Dim Vitamin_ELabel As System.Windows.Forms.Label
        Dim Vitamin_DLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRDA))
        Me.Label1 = New System.Windows.Forms.Label
        Me.RDABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.RDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FoodDataSetFormRDA = New Naughty_but_Nice_Diet.FoodDataSetFormRDA
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.RDABindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.GenderTextBox = New System.Windows.Forms.TextBox
        Me.EnergyTextBox = New System.Windows.Forms.TextBox
        Me.ProteinTextBox = New System.Windows.Forms.TextBox
        Me.FatTextBox = New System.Windows.Forms.TextBox
        Me.CarbohydrateTextBox = New System.Windows.Forms.TextBox
        Me.FibreTextBox = New System.Windows.Forms.TextBox
        Me.SugarsTextBox = New System.Windows.Forms.TextBox
        Me.CalciumTextBox = New System.Windows.Forms.TextBox
        Me.IronTextBox = New System.Windows.Forms.TextBox
        Me.MagnesiumTextBox = New System.Windows.Forms.TextBox
        Me.PhosphorusTextBox = New System.Windows.Forms.TextBox
        Me.PotassiumTextBox = New System.Windows.Forms.TextBox
        Me.SodiumTextBox = New System.Windows.Forms.TextBox
        Me.ZincTextBox = New System.Windows.Forms.TextBox
        Me.Vitamin_CTextBox = New System.Windows.Forms.TextBox
        Me.ThiaminTextBox = New System.Windows.Forms.TextBox
        Me.RiboflavinTextBox = New System.Windows.Forms.TextBox
        Me.NiacinTextBox = New System.Windows.Forms.TextBox
        Me.Pantothenic_acidTextBox = New System.Windows.Forms.TextBox
        Me.Vitamin_B6TextBox = New System.Windows.Forms.TextBox
        Me.Folic_acidTextBox = New System.Windows.Forms.TextBox
        Me.Vitamin_B12TextBox = New System.Windows.Forms.TextBox
        Me.Vitamin_ATextBox = New System.Windows.Forms.TextBox
        Me.Vitamin_ETextBox = New System.Windows.Forms.TextBox
        Me.Vitamin_DTextBox = New System.Windows.Forms.TextBox
        Me.LinkLabelRDAInformation = New System.Windows.Forms.LinkLabel
        Me.RDATableAdapter = New Naughty_but_Nice_Diet.FoodDataSetFormRDATableAdapters.RDATableAdapter
        GenderLabel = New System.Windows.Forms.Label
        EnergyLabel = New System.Windows.Forms.Label
        ProteinLabel = New System.Windows.Forms.Label
        FatLabel = New System.Windows.Forms.Label
        CarbohydrateLabel = New System.Windows.Forms.Label
        FibreLabel = New System.Windows.Forms.Label
        SugarsLabel = New System.Windows.Forms.Label
        CalciumLabel = New System.Windows.Forms.Label
        IronLabel = New System.Windows.Forms.Label
        MagnesiumLabel = New System.Windows.Forms.Label
        PhosphorusLabel = New System.Windows.Forms.Label
        PotassiumLabel = New System.Windows.Forms.Label
        SodiumLabel = New System.Windows.Forms.Label
        ZincLabel = New System.Windows.Forms.Label
        Vitamin_CLabel = New System.Windows.Forms.Label
        ThiaminLabel = New System.Windows.Forms.Label
        RiboflavinLabel = New System.Windows.Forms.Label
        NiacinLabel = New System.Windows.Forms.Label
        Pantothenic_acidLabel = New System.Windows.Forms.Label
        Vitamin_B6Label = New System.Windows.Forms.Label
        Folic_acidLabel = New System.Windows.Forms.Label
        Vitamin_B12Label = New System.Windows.Forms.Label
        Vitamin_ALabel = New System.Windows.Forms.Label
        Vitamin_ELabel = New System.Windows.Forms.Label
        Vitamin_DLabel = New System.Windows.Forms.Label
        CType(Me.RDABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RDABindingNavigator.SuspendLayout()
        CType(Me.RDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodDataSetFormRDA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GenderLabel
        '
        GenderLabel.AutoSize = True
        GenderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GenderLabel.Location = New System.Drawing.Point(48, 84)
        GenderLabel.Name = "GenderLabel"
        GenderLabel.Size = New System.Drawing.Size(78, 13)
        GenderLabel.TabIndex = 61
        GenderLabel.Text = "Person type:"
        '
        'EnergyLabel
        '
        EnergyLabel.AutoSize = True
        EnergyLabel.Location = New System.Drawing.Point(48, 110)
        EnergyLabel.Name = "EnergyLabel"
        EnergyLabel.Size = New System.Drawing.Size(66, 13)
        EnergyLabel.TabIndex = 111
        EnergyLabel.Text = "Energy kcal:"
        '
        'ProteinLabel
        '
        ProteinLabel.AutoSize = True
        ProteinLabel.Location = New System.Drawing.Point(48, 136)
        ProteinLabel.Name = "ProteinLabel"
        ProteinLabel.Size = New System.Drawing.Size(52, 13)
        ProteinLabel.TabIndex = 112
        ProteinLabel.Text = "Protein g:"
        '
        'FatLabel
        '
        FatLabel.AutoSize = True
        FatLabel.Location = New System.Drawing.Point(48, 162)
        FatLabel.Name = "FatLabel"
        FatLabel.Size = New System.Drawing.Size(34, 13)
        FatLabel.TabIndex = 113
        FatLabel.Text = "Fat g:"
        '
        'CarbohydrateLabel
        '
        CarbohydrateLabel.AutoSize = True
        CarbohydrateLabel.Location = New System.Drawing.Point(48, 188)
        CarbohydrateLabel.Name = "CarbohydrateLabel"
        CarbohydrateLabel.Size = New System.Drawing.Size(82, 13)
        CarbohydrateLabel.TabIndex = 114
        CarbohydrateLabel.Text = "Carbohydrate g:"
        '
        'FibreLabel
        '
        FibreLabel.AutoSize = True
        FibreLabel.Location = New System.Drawing.Point(48, 214)
        FibreLabel.Name = "FibreLabel"
        FibreLabel.Size = New System.Drawing.Size(42, 13)
        FibreLabel.TabIndex = 115
        FibreLabel.Text = "Fibre g:"
        '
        'SugarsLabel
        '
        SugarsLabel.AutoSize = True
        SugarsLabel.Location = New System.Drawing.Point(48, 240)
        SugarsLabel.Name = "SugarsLabel"
        SugarsLabel.Size = New System.Drawing.Size(52, 13)
        SugarsLabel.TabIndex = 116
        SugarsLabel.Text = "Sugars g:"
        '
        'CalciumLabel
        '
        CalciumLabel.AutoSize = True
        CalciumLabel.Location = New System.Drawing.Point(48, 266)
        CalciumLabel.Name = "CalciumLabel"
        CalciumLabel.Size = New System.Drawing.Size(64, 13)
        CalciumLabel.TabIndex = 117
        CalciumLabel.Text = "Calcium mg:"
        '
        'IronLabel
        '
        IronLabel.AutoSize = True
        IronLabel.Location = New System.Drawing.Point(48, 292)
        IronLabel.Name = "IronLabel"
        IronLabel.Size = New System.Drawing.Size(45, 13)
        IronLabel.TabIndex = 118
        IronLabel.Text = "Iron mg:"
        '
        'MagnesiumLabel
        '
        MagnesiumLabel.AutoSize = True
        MagnesiumLabel.Location = New System.Drawing.Point(48, 318)
        MagnesiumLabel.Name = "MagnesiumLabel"
        MagnesiumLabel.Size = New System.Drawing.Size(81, 13)
        MagnesiumLabel.TabIndex = 119
        MagnesiumLabel.Text = "Magnesium mg:"
        '
        'PhosphorusLabel
        '
        PhosphorusLabel.AutoSize = True
        PhosphorusLabel.Location = New System.Drawing.Point(48, 344)
        PhosphorusLabel.Name = "PhosphorusLabel"
        PhosphorusLabel.Size = New System.Drawing.Size(83, 13)
        PhosphorusLabel.TabIndex = 120
        PhosphorusLabel.Text = "Phosphorus mg:"
        '
        'PotassiumLabel
        '
        PotassiumLabel.AutoSize = True
        PotassiumLabel.Location = New System.Drawing.Point(48, 370)
        PotassiumLabel.Name = "PotassiumLabel"
        PotassiumLabel.Size = New System.Drawing.Size(75, 13)
        PotassiumLabel.TabIndex = 121
        PotassiumLabel.Text = "Potassium mg:"
        '
        'SodiumLabel
        '
        SodiumLabel.AutoSize = True
        SodiumLabel.Location = New System.Drawing.Point(48, 396)
        SodiumLabel.Name = "SodiumLabel"
        SodiumLabel.Size = New System.Drawing.Size(62, 13)
        SodiumLabel.TabIndex = 122
        SodiumLabel.Text = "Sodium mg:"
        '
        'ZincLabel
        '
        ZincLabel.AutoSize = True
        ZincLabel.Location = New System.Drawing.Point(48, 422)
        ZincLabel.Name = "ZincLabel"
        ZincLabel.Size = New System.Drawing.Size(48, 13)
        ZincLabel.TabIndex = 123
        ZincLabel.Text = "Zinc mg:"
        '
        'Vitamin_CLabel
        '
        Vitamin_CLabel.AutoSize = True
        Vitamin_CLabel.Location = New System.Drawing.Point(48, 448)
        Vitamin_CLabel.Name = "Vitamin_CLabel"
        Vitamin_CLabel.Size = New System.Drawing.Size(71, 13)
        Vitamin_CLabel.TabIndex = 124
        Vitamin_CLabel.Text = "Vitamin C mg:"
        '
        'ThiaminLabel
        '
        ThiaminLabel.AutoSize = True
        ThiaminLabel.Location = New System.Drawing.Point(48, 474)
        ThiaminLabel.Name = "ThiaminLabel"
        ThiaminLabel.Size = New System.Drawing.Size(97, 13)
        ThiaminLabel.TabIndex = 125
        ThiaminLabel.Text = "Thiamin/Vit B1 mg:"
        '
        'RiboflavinLabel
        '
        RiboflavinLabel.AutoSize = True
        RiboflavinLabel.Location = New System.Drawing.Point(48, 500)
        RiboflavinLabel.Name = "RiboflavinLabel"
        RiboflavinLabel.Size = New System.Drawing.Size(107, 13)
        RiboflavinLabel.TabIndex = 126
        RiboflavinLabel.Text = "Riboflavin/Vit B2 mg:"
        '
        'NiacinLabel
        '
        NiacinLabel.AutoSize = True
        NiacinLabel.Location = New System.Drawing.Point(48, 526)
        NiacinLabel.Name = "NiacinLabel"
        NiacinLabel.Size = New System.Drawing.Size(57, 13)
        NiacinLabel.TabIndex = 127
        NiacinLabel.Text = "Niacin mg:"
        '
        'Pantothenic_acidLabel
        '
        Pantothenic_acidLabel.AutoSize = True
        Pantothenic_acidLabel.Location = New System.Drawing.Point(48, 552)
        Pantothenic_acidLabel.Name = "Pantothenic_acidLabel"
        Pantothenic_acidLabel.Size = New System.Drawing.Size(107, 13)
        Pantothenic_acidLabel.TabIndex = 128
        Pantothenic_acidLabel.Text = "Pantothenic acid mg:"
        '
        'Vitamin_B6Label
        '
        Vitamin_B6Label.AutoSize = True
        Vitamin_B6Label.Location = New System.Drawing.Point(48, 578)
        Vitamin_B6Label.Name = "Vitamin_B6Label"
        Vitamin_B6Label.Size = New System.Drawing.Size(77, 13)
        Vitamin_B6Label.TabIndex = 129
        Vitamin_B6Label.Text = "Vitamin B6 mg:"
        '
        'Folic_acidLabel
        '
        Folic_acidLabel.AutoSize = True
        Folic_acidLabel.Location = New System.Drawing.Point(48, 604)
        Folic_acidLabel.Name = "Folic_acidLabel"
        Folic_acidLabel.Size = New System.Drawing.Size(89, 13)
        Folic_acidLabel.TabIndex = 130
        Folic_acidLabel.Text = "Folate mcg_DFE:"
        '
        'Vitamin_B12Label
        '
        Vitamin_B12Label.AutoSize = True
        Vitamin_B12Label.Location = New System.Drawing.Point(48, 630)
        Vitamin_B12Label.Name = "Vitamin_B12Label"
        Vitamin_B12Label.Size = New System.Drawing.Size(89, 13)
        Vitamin_B12Label.TabIndex = 131
        Vitamin_B12Label.Text = "Vitamin B12 mcg:"
        '
        'Vitamin_ALabel
        '
        Vitamin_ALabel.AutoSize = True
        Vitamin_ALabel.Location = New System.Drawing.Point(48, 656)
        Vitamin_ALabel.Name = "Vitamin_ALabel"
        Vitamin_ALabel.Size = New System.Drawing.Size(105, 13)
        Vitamin_ALabel.TabIndex = 132
        Vitamin_ALabel.Text = "Vitamin A mcg_RAE:"
        '
        'Vitamin_ELabel
        '
        Vitamin_ELabel.AutoSize = True
        Vitamin_ELabel.Location = New System.Drawing.Point(48, 682)
        Vitamin_ELabel.Name = "Vitamin_ELabel"
        Vitamin_ELabel.Size = New System.Drawing.Size(71, 13)
        Vitamin_ELabel.TabIndex = 133
        Vitamin_ELabel.Text = "Vitamin E mg:"
        '
        'Vitamin_DLabel
        '
        Vitamin_DLabel.AutoSize = True
        Vitamin_DLabel.Location = New System.Drawing.Point(48, 708)
        Vitamin_DLabel.Name = "Vitamin_DLabel"
        Vitamin_DLabel.Size = New System.Drawing.Size(78, 13)
        Vitamin_DLabel.TabIndex = 134
        Vitamin_DLabel.Text = "Vitamin D mcg:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 734)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 13, 3, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "When finished click 'Save Data' (or 'Close' to cancel)"
        '
        'RDABindingNavigator
        '
        Me.RDABindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.RDABindingNavigator.BindingSource = Me.RDABindingSource
        Me.RDABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RDABindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.RDABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.RDABindingNavigatorSaveItem})
        Me.RDABindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RDABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RDABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RDABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RDABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RDABindingNavigator.Name = "RDABindingNavigator"
        Me.RDABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RDABindingNavigator.Size = New System.Drawing.Size(292, 25)
        Me.RDABindingNavigator.TabIndex = 59
        Me.RDABindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'RDABindingSource
        '
        Me.RDABindingSource.DataMember = "RDA"
        Me.RDABindingSource.DataSource = Me.FoodDataSetFormRDA
        '
        'FoodDataSetFormRDA
        '
        Me.FoodDataSetFormRDA.DataSetName = "FoodDataSetFormRDA"
        Me.FoodDataSetFormRDA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        Me.BindingNavigatorCountItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        Me.BindingNavigatorMoveFirstItem.Visible = False
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorMovePreviousItem.Visible = False
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator.Visible = False
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        Me.BindingNavigatorPositionItem.Visible = False
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator1.Visible = False
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        Me.BindingNavigatorMoveNextItem.Visible = False
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorMoveLastItem.Visible = False
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        Me.BindingNavigatorSeparator2.Visible = False
        '
        'RDABindingNavigatorSaveItem
        '
        Me.RDABindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RDABindingNavigatorSaveItem.Image = CType(resources.GetObject("RDABindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.RDABindingNavigatorSaveItem.Name = "RDABindingNavigatorSaveItem"
        Me.RDABindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.RDABindingNavigatorSaveItem.Text = "Save Data"
        '
        'GenderTextBox
        '
        Me.GenderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Gender", True))
        Me.GenderTextBox.Location = New System.Drawing.Point(161, 81)
        Me.GenderTextBox.Name = "GenderTextBox"
        Me.GenderTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GenderTextBox.TabIndex = 62
        '
        'EnergyTextBox
        '
        Me.EnergyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Energy", True))
        Me.EnergyTextBox.Location = New System.Drawing.Point(161, 107)
        Me.EnergyTextBox.Name = "EnergyTextBox"
        Me.EnergyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EnergyTextBox.TabIndex = 64
        '
        'ProteinTextBox
        '
        Me.ProteinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Protein", True))
        Me.ProteinTextBox.Location = New System.Drawing.Point(161, 133)
        Me.ProteinTextBox.Name = "ProteinTextBox"
        Me.ProteinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProteinTextBox.TabIndex = 66
        '
        'FatTextBox
        '
        Me.FatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Fat", True))
        Me.FatTextBox.Location = New System.Drawing.Point(161, 159)
        Me.FatTextBox.Name = "FatTextBox"
        Me.FatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FatTextBox.TabIndex = 68
        '
        'CarbohydrateTextBox
        '
        Me.CarbohydrateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Carbohydrate", True))
        Me.CarbohydrateTextBox.Location = New System.Drawing.Point(161, 185)
        Me.CarbohydrateTextBox.Name = "CarbohydrateTextBox"
        Me.CarbohydrateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CarbohydrateTextBox.TabIndex = 70
        '
        'FibreTextBox
        '
        Me.FibreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Fibre", True))
        Me.FibreTextBox.Location = New System.Drawing.Point(161, 211)
        Me.FibreTextBox.Name = "FibreTextBox"
        Me.FibreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FibreTextBox.TabIndex = 72
        '
        'SugarsTextBox
        '
        Me.SugarsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Sugars", True))
        Me.SugarsTextBox.Location = New System.Drawing.Point(161, 237)
        Me.SugarsTextBox.Name = "SugarsTextBox"
        Me.SugarsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SugarsTextBox.TabIndex = 74
        '
        'CalciumTextBox
        '
        Me.CalciumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Calcium", True))
        Me.CalciumTextBox.Location = New System.Drawing.Point(161, 263)
        Me.CalciumTextBox.Name = "CalciumTextBox"
        Me.CalciumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CalciumTextBox.TabIndex = 76
        '
        'IronTextBox
        '
        Me.IronTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Iron", True))
        Me.IronTextBox.Location = New System.Drawing.Point(161, 289)
        Me.IronTextBox.Name = "IronTextBox"
        Me.IronTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IronTextBox.TabIndex = 78
        '
        'MagnesiumTextBox
        '
        Me.MagnesiumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Magnesium", True))
        Me.MagnesiumTextBox.Location = New System.Drawing.Point(161, 315)
        Me.MagnesiumTextBox.Name = "MagnesiumTextBox"
        Me.MagnesiumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MagnesiumTextBox.TabIndex = 80
        '
        'PhosphorusTextBox
        '
        Me.PhosphorusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Phosphorus", True))
        Me.PhosphorusTextBox.Location = New System.Drawing.Point(161, 341)
        Me.PhosphorusTextBox.Name = "PhosphorusTextBox"
        Me.PhosphorusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PhosphorusTextBox.TabIndex = 82
        '
        'PotassiumTextBox
        '
        Me.PotassiumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Potassium", True))
        Me.PotassiumTextBox.Location = New System.Drawing.Point(161, 367)
        Me.PotassiumTextBox.Name = "PotassiumTextBox"
        Me.PotassiumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PotassiumTextBox.TabIndex = 84
        '
        'SodiumTextBox
        '
        Me.SodiumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Sodium", True))
        Me.SodiumTextBox.Location = New System.Drawing.Point(161, 393)
        Me.SodiumTextBox.Name = "SodiumTextBox"
        Me.SodiumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SodiumTextBox.TabIndex = 86
        '
        'ZincTextBox
        '
        Me.ZincTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Zinc", True))
        Me.ZincTextBox.Location = New System.Drawing.Point(161, 419)
        Me.ZincTextBox.Name = "ZincTextBox"
        Me.ZincTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZincTextBox.TabIndex = 88
        '
        'Vitamin_CTextBox
        '
        Me.Vitamin_CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Vitamin_C", True))
        Me.Vitamin_CTextBox.Location = New System.Drawing.Point(161, 445)
        Me.Vitamin_CTextBox.Name = "Vitamin_CTextBox"
        Me.Vitamin_CTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_CTextBox.TabIndex = 90
        '
        'ThiaminTextBox
        '
        Me.ThiaminTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Thiamin", True))
        Me.ThiaminTextBox.Location = New System.Drawing.Point(161, 471)
        Me.ThiaminTextBox.Name = "ThiaminTextBox"
        Me.ThiaminTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ThiaminTextBox.TabIndex = 92
        '
        'RiboflavinTextBox
        '
        Me.RiboflavinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Riboflavin", True))
        Me.RiboflavinTextBox.Location = New System.Drawing.Point(161, 497)
        Me.RiboflavinTextBox.Name = "RiboflavinTextBox"
        Me.RiboflavinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RiboflavinTextBox.TabIndex = 94
        '
        'NiacinTextBox
        '
        Me.NiacinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Niacin", True))
        Me.NiacinTextBox.Location = New System.Drawing.Point(161, 523)
        Me.NiacinTextBox.Name = "NiacinTextBox"
        Me.NiacinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NiacinTextBox.TabIndex = 96
        '
        'Pantothenic_acidTextBox
        '
        Me.Pantothenic_acidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Pantothenic_acid", True))
        Me.Pantothenic_acidTextBox.Location = New System.Drawing.Point(161, 549)
        Me.Pantothenic_acidTextBox.Name = "Pantothenic_acidTextBox"
        Me.Pantothenic_acidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pantothenic_acidTextBox.TabIndex = 98
        '
        'Vitamin_B6TextBox
        '
        Me.Vitamin_B6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Vitamin_B6", True))
        Me.Vitamin_B6TextBox.Location = New System.Drawing.Point(161, 575)
        Me.Vitamin_B6TextBox.Name = "Vitamin_B6TextBox"
        Me.Vitamin_B6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_B6TextBox.TabIndex = 100
        '
        'Folic_acidTextBox
        '
        Me.Folic_acidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Folic_acid", True))
        Me.Folic_acidTextBox.Location = New System.Drawing.Point(161, 601)
        Me.Folic_acidTextBox.Name = "Folic_acidTextBox"
        Me.Folic_acidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Folic_acidTextBox.TabIndex = 102
        '
        'Vitamin_B12TextBox
        '
        Me.Vitamin_B12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Vitamin_B12", True))
        Me.Vitamin_B12TextBox.Location = New System.Drawing.Point(161, 627)
        Me.Vitamin_B12TextBox.Name = "Vitamin_B12TextBox"
        Me.Vitamin_B12TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_B12TextBox.TabIndex = 104
        '
        'Vitamin_ATextBox
        '
        Me.Vitamin_ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Vitamin_A", True))
        Me.Vitamin_ATextBox.Location = New System.Drawing.Point(161, 653)
        Me.Vitamin_ATextBox.Name = "Vitamin_ATextBox"
        Me.Vitamin_ATextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_ATextBox.TabIndex = 106
        '
        'Vitamin_ETextBox
        '
        Me.Vitamin_ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Vitamin_E", True))
        Me.Vitamin_ETextBox.Location = New System.Drawing.Point(161, 679)
        Me.Vitamin_ETextBox.Name = "Vitamin_ETextBox"
        Me.Vitamin_ETextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_ETextBox.TabIndex = 108
        '
        'Vitamin_DTextBox
        '
        Me.Vitamin_DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RDABindingSource, "Vitamin_D", True))
        Me.Vitamin_DTextBox.Location = New System.Drawing.Point(161, 705)
        Me.Vitamin_DTextBox.Name = "Vitamin_DTextBox"
        Me.Vitamin_DTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_DTextBox.TabIndex = 110
        '
        'LinkLabelRDAInformation
        '
        Me.LinkLabelRDAInformation.AutoSize = True
        Me.LinkLabelRDAInformation.Location = New System.Drawing.Point(112, 48)
        Me.LinkLabelRDAInformation.Name = "LinkLabelRDAInformation"
        Me.LinkLabelRDAInformation.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabelRDAInformation.TabIndex = 1
        Me.LinkLabelRDAInformation.TabStop = True
        Me.LinkLabelRDAInformation.Text = "RDA Information"
        '
        'RDATableAdapter
        '
        Me.RDATableAdapter.ClearBeforeFill = True
        '
        'FormRDA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(309, 530)
        Me.Controls.Add(Me.LinkLabelRDAInformation)
        Me.Controls.Add(EnergyLabel)
        Me.Controls.Add(ProteinLabel)
        Me.Controls.Add(FatLabel)
        Me.Controls.Add(CarbohydrateLabel)
        Me.Controls.Add(FibreLabel)
        Me.Controls.Add(SugarsLabel)
        Me.Controls.Add(CalciumLabel)
        Me.Controls.Add(IronLabel)
        Me.Controls.Add(MagnesiumLabel)
        Me.Controls.Add(PhosphorusLabel)
        Me.Controls.Add(PotassiumLabel)
        Me.Controls.Add(SodiumLabel)
        Me.Controls.Add(ZincLabel)
        Me.Controls.Add(Vitamin_CLabel)
        Me.Controls.Add(ThiaminLabel)
        Me.Controls.Add(RiboflavinLabel)
        Me.Controls.Add(NiacinLabel)
        Me.Controls.Add(Pantothenic_acidLabel)
        Me.Controls.Add(Vitamin_B6Label)
        Me.Controls.Add(Folic_acidLabel)
        Me.Controls.Add(Vitamin_B12Label)
        Me.Controls.Add(Vitamin_ALabel)
        Me.Controls.Add(Vitamin_ELabel)
        Me.Controls.Add(Vitamin_DLabel)
        Me.Controls.Add(GenderLabel)
        Me.Controls.Add(Me.GenderTextBox)
        Me.Controls.Add(Me.EnergyTextBox)
        Me.Controls.Add(Me.ProteinTextBox)
        Me.Controls.Add(Me.FatTextBox)
        Me.Controls.Add(Me.CarbohydrateTextBox)
        Me.Controls.Add(Me.FibreTextBox)
        Me.Controls.Add(Me.SugarsTextBox)
        Me.Controls.Add(Me.CalciumTextBox)
        Me.Controls.Add(Me.IronTextBox)
        Me.Controls.Add(Me.MagnesiumTextBox)
        Me.Controls.Add(Me.PhosphorusTextBox)
        Me.Controls.Add(Me.PotassiumTextBox)
        Me.Controls.Add(Me.SodiumTextBox)
        Me.Controls.Add(Me.ZincTextBox)
        Me.Controls.Add(Me.Vitamin_CTextBox)
        Me.Controls.Add(Me.ThiaminTextBox)
        Me.Controls.Add(Me.RiboflavinTextBox)
        Me.Controls.Add(Me.NiacinTextBox)
        Me.Controls.Add(Me.Pantothenic_acidTextBox)
        Me.Controls.Add(Me.Vitamin_B6TextBox)
        Me.Controls.Add(Me.Folic_acidTextBox)
        Me.Controls.Add(Me.Vitamin_B12TextBox)
        Me.Controls.Add(Me.Vitamin_ATextBox)
        Me.Controls.Add(Me.Vitamin_ETextBox)
        Me.Controls.Add(Me.Vitamin_DTextBox)
        Me.Controls.Add(Me.RDABindingNavigator)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormRDA"
        Me.Text = "Recommended Daily Allowance"
        CType(Me.RDABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RDABindingNavigator.ResumeLayout(False)
        Me.RDABindingNavigator.PerformLayout()
        CType(Me.RDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodDataSetFormRDA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FoodDataSetFormRDA As Naughty_but_Nice_Diet.FoodDataSetFormRDA
    Friend WithEvents RDABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RDATableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormRDATableAdapters.RDATableAdapter
    Friend WithEvents RDABindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents RDABindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GenderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnergyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProteinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CarbohydrateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FibreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SugarsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalciumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IronTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MagnesiumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhosphorusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PotassiumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SodiumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZincTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThiaminTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RiboflavinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NiacinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pantothenic_acidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_B6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Folic_acidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_B12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabelRDAInformation As System.Windows.Forms.LinkLabel

End Class
