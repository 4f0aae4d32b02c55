<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFooda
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
        Dim FoodLabel As System.Windows.Forms.Label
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
        Dim MinValueLabel As System.Windows.Forms.Label
        Dim MaxValueLabel As System.Windows.Forms.Label
        Dim UseThisLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFooda))
        Me.FoodBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.FoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FoodDataSetFormFood = New Naughty_but_Nice_Diet.FoodDataSetFormFood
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
        Me.FoodBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.FoodTextBox = New System.Windows.Forms.TextBox
        Me.EnergyTextBox = New System.Windows.Forms.TextBox
        Me.ProteinTextBox = New System.Windows.Forms.TextBox
        Me.FatTextBox = New System.Windows.Forms.TextBox
        Me.CarbohydrateTextBox = New System.Windows.Forms.TextBox
        Me.FibreTextBox = New System.Windows.Forms.TextBox
        Me.SugarsTextBox = New System.Windows.Forms.TextBox
        Me.CalciumTextBox = New System.Windows.Forms.TextBox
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
        Me.MinValueTextBox = New System.Windows.Forms.TextBox
        Me.MaxValueTextBox = New System.Windows.Forms.TextBox
        Me.UseThisTextBox = New System.Windows.Forms.TextBox
        Me.IronTextBox = New System.Windows.Forms.TextBox
        Me.LinkLabelNutrientInformation = New System.Windows.Forms.LinkLabel
        Me.LabelmcgIU = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.FoodTableAdapter = New Naughty_but_Nice_Diet.FoodDataSetFormFoodTableAdapters.FoodTableAdapter
        FoodLabel = New System.Windows.Forms.Label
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
        MinValueLabel = New System.Windows.Forms.Label
        MaxValueLabel = New System.Windows.Forms.Label
        UseThisLabel = New System.Windows.Forms.Label
        CType(Me.FoodBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FoodBindingNavigator.SuspendLayout()
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodDataSetFormFood, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FoodLabel
        '
        FoodLabel.AutoSize = True
        FoodLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FoodLabel.Location = New System.Drawing.Point(48, 83)
        FoodLabel.Name = "FoodLabel"
        FoodLabel.Size = New System.Drawing.Size(39, 13)
        FoodLabel.TabIndex = 178
        FoodLabel.Text = "Food:"
        '
        'EnergyLabel
        '
        EnergyLabel.AutoSize = True
        EnergyLabel.Location = New System.Drawing.Point(48, 109)
        EnergyLabel.Name = "EnergyLabel"
        EnergyLabel.Size = New System.Drawing.Size(66, 13)
        EnergyLabel.TabIndex = 179
        EnergyLabel.Text = "Energy kcal:"
        '
        'ProteinLabel
        '
        ProteinLabel.AutoSize = True
        ProteinLabel.Location = New System.Drawing.Point(48, 135)
        ProteinLabel.Name = "ProteinLabel"
        ProteinLabel.Size = New System.Drawing.Size(52, 13)
        ProteinLabel.TabIndex = 180
        ProteinLabel.Text = "Protein g:"
        '
        'FatLabel
        '
        FatLabel.AutoSize = True
        FatLabel.Location = New System.Drawing.Point(48, 161)
        FatLabel.Name = "FatLabel"
        FatLabel.Size = New System.Drawing.Size(34, 13)
        FatLabel.TabIndex = 181
        FatLabel.Text = "Fat g:"
        '
        'CarbohydrateLabel
        '
        CarbohydrateLabel.AutoSize = True
        CarbohydrateLabel.Location = New System.Drawing.Point(48, 187)
        CarbohydrateLabel.Name = "CarbohydrateLabel"
        CarbohydrateLabel.Size = New System.Drawing.Size(82, 13)
        CarbohydrateLabel.TabIndex = 182
        CarbohydrateLabel.Text = "Carbohydrate g:"
        '
        'FibreLabel
        '
        FibreLabel.AutoSize = True
        FibreLabel.Location = New System.Drawing.Point(48, 213)
        FibreLabel.Name = "FibreLabel"
        FibreLabel.Size = New System.Drawing.Size(42, 13)
        FibreLabel.TabIndex = 183
        FibreLabel.Text = "Fibre g:"
        '
        'SugarsLabel
        '
        SugarsLabel.AutoSize = True
        SugarsLabel.Location = New System.Drawing.Point(48, 239)
        SugarsLabel.Name = "SugarsLabel"
        SugarsLabel.Size = New System.Drawing.Size(52, 13)
        SugarsLabel.TabIndex = 184
        SugarsLabel.Text = "Sugars g:"
        '
        'CalciumLabel
        '
        CalciumLabel.AutoSize = True
        CalciumLabel.Location = New System.Drawing.Point(48, 265)
        CalciumLabel.Name = "CalciumLabel"
        CalciumLabel.Size = New System.Drawing.Size(64, 13)
        CalciumLabel.TabIndex = 185
        CalciumLabel.Text = "Calcium mg:"
        '
        'IronLabel
        '
        IronLabel.AutoSize = True
        IronLabel.Location = New System.Drawing.Point(48, 291)
        IronLabel.Name = "IronLabel"
        IronLabel.Size = New System.Drawing.Size(45, 13)
        IronLabel.TabIndex = 186
        IronLabel.Text = "Iron mg:"
        '
        'MagnesiumLabel
        '
        MagnesiumLabel.AutoSize = True
        MagnesiumLabel.Location = New System.Drawing.Point(48, 317)
        MagnesiumLabel.Name = "MagnesiumLabel"
        MagnesiumLabel.Size = New System.Drawing.Size(81, 13)
        MagnesiumLabel.TabIndex = 187
        MagnesiumLabel.Text = "Magnesium mg:"
        '
        'PhosphorusLabel
        '
        PhosphorusLabel.AutoSize = True
        PhosphorusLabel.Location = New System.Drawing.Point(48, 343)
        PhosphorusLabel.Name = "PhosphorusLabel"
        PhosphorusLabel.Size = New System.Drawing.Size(83, 13)
        PhosphorusLabel.TabIndex = 188
        PhosphorusLabel.Text = "Phosphorus mg:"
        '
        'PotassiumLabel
        '
        PotassiumLabel.AutoSize = True
        PotassiumLabel.Location = New System.Drawing.Point(48, 369)
        PotassiumLabel.Name = "PotassiumLabel"
        PotassiumLabel.Size = New System.Drawing.Size(75, 13)
        PotassiumLabel.TabIndex = 189
        PotassiumLabel.Text = "Potassium mg:"
        '
        'SodiumLabel
        '
        SodiumLabel.AutoSize = True
        SodiumLabel.Location = New System.Drawing.Point(48, 395)
        SodiumLabel.Name = "SodiumLabel"
        SodiumLabel.Size = New System.Drawing.Size(62, 13)
        SodiumLabel.TabIndex = 190
        SodiumLabel.Text = "Sodium mg:"
        '
        'ZincLabel
        '
        ZincLabel.AutoSize = True
        ZincLabel.Location = New System.Drawing.Point(48, 421)
        ZincLabel.Name = "ZincLabel"
        ZincLabel.Size = New System.Drawing.Size(48, 13)
        ZincLabel.TabIndex = 191
        ZincLabel.Text = "Zinc mg:"
        '
        'Vitamin_CLabel
        '
        Vitamin_CLabel.AutoSize = True
        Vitamin_CLabel.Location = New System.Drawing.Point(48, 447)
        Vitamin_CLabel.Name = "Vitamin_CLabel"
        Vitamin_CLabel.Size = New System.Drawing.Size(71, 13)
        Vitamin_CLabel.TabIndex = 192
        Vitamin_CLabel.Text = "Vitamin C mg:"
        '
        'ThiaminLabel
        '
        ThiaminLabel.AutoSize = True
        ThiaminLabel.Location = New System.Drawing.Point(48, 473)
        ThiaminLabel.Name = "ThiaminLabel"
        ThiaminLabel.Size = New System.Drawing.Size(97, 13)
        ThiaminLabel.TabIndex = 193
        ThiaminLabel.Text = "Thiamin/Vit B1 mg:"
        '
        'RiboflavinLabel
        '
        RiboflavinLabel.AutoSize = True
        RiboflavinLabel.Location = New System.Drawing.Point(48, 499)
        RiboflavinLabel.Name = "RiboflavinLabel"
        RiboflavinLabel.Size = New System.Drawing.Size(107, 13)
        RiboflavinLabel.TabIndex = 194
        RiboflavinLabel.Text = "Riboflavin/Vit B2 mg:"
        '
        'NiacinLabel
        '
        NiacinLabel.AutoSize = True
        NiacinLabel.Location = New System.Drawing.Point(48, 525)
        NiacinLabel.Name = "NiacinLabel"
        NiacinLabel.Size = New System.Drawing.Size(57, 13)
        NiacinLabel.TabIndex = 195
        NiacinLabel.Text = "Niacin mg:"
        '
        'Pantothenic_acidLabel
        '
        Pantothenic_acidLabel.AutoSize = True
        Pantothenic_acidLabel.Location = New System.Drawing.Point(48, 551)
        Pantothenic_acidLabel.Name = "Pantothenic_acidLabel"
        Pantothenic_acidLabel.Size = New System.Drawing.Size(107, 13)
        Pantothenic_acidLabel.TabIndex = 196
        Pantothenic_acidLabel.Text = "Pantothenic acid mg:"
        '
        'Vitamin_B6Label
        '
        Vitamin_B6Label.AutoSize = True
        Vitamin_B6Label.Location = New System.Drawing.Point(48, 577)
        Vitamin_B6Label.Name = "Vitamin_B6Label"
        Vitamin_B6Label.Size = New System.Drawing.Size(77, 13)
        Vitamin_B6Label.TabIndex = 197
        Vitamin_B6Label.Text = "Vitamin B6 mg:"
        '
        'MaxValueLabel
        '
        MaxValueLabel.AutoSize = True
        MaxValueLabel.Location = New System.Drawing.Point(48, 759)
        MaxValueLabel.Name = "MaxValueLabel"
        MaxValueLabel.Size = New System.Drawing.Size(92, 13)
        MaxValueLabel.TabIndex = 204
        MaxValueLabel.Text = "Maximum amount:"
        '
        'Folic_acidLabel
        '
        Folic_acidLabel.AutoSize = True
        Folic_acidLabel.Location = New System.Drawing.Point(48, 603)
        Folic_acidLabel.Name = "Folic_acidLabel"
        Folic_acidLabel.Size = New System.Drawing.Size(89, 13)
        Folic_acidLabel.TabIndex = 198
        Folic_acidLabel.Text = "Folate mcg_DFE:"
        '
        'Vitamin_B12Label
        '
        Vitamin_B12Label.AutoSize = True
        Vitamin_B12Label.Location = New System.Drawing.Point(48, 629)
        Vitamin_B12Label.Name = "Vitamin_B12Label"
        Vitamin_B12Label.Size = New System.Drawing.Size(89, 13)
        Vitamin_B12Label.TabIndex = 199
        Vitamin_B12Label.Text = "Vitamin B12 mcg:"
        '
        'Vitamin_ALabel
        '
        Vitamin_ALabel.AutoSize = True
        Vitamin_ALabel.Location = New System.Drawing.Point(48, 655)
        Vitamin_ALabel.Name = "Vitamin_ALabel"
        Vitamin_ALabel.Size = New System.Drawing.Size(105, 13)
        Vitamin_ALabel.TabIndex = 200
        Vitamin_ALabel.Text = "Vitamin A mcg_RAE:"
        '
        'Vitamin_ELabel
        '
        Vitamin_ELabel.AutoSize = True
        Vitamin_ELabel.Location = New System.Drawing.Point(48, 681)
        Vitamin_ELabel.Name = "Vitamin_ELabel"
        Vitamin_ELabel.Size = New System.Drawing.Size(71, 13)
        Vitamin_ELabel.TabIndex = 201
        Vitamin_ELabel.Text = "Vitamin E mg:"
        '
        'Vitamin_DLabel
        '
        Vitamin_DLabel.AutoSize = True
        Vitamin_DLabel.Location = New System.Drawing.Point(48, 707)
        Vitamin_DLabel.Name = "Vitamin_DLabel"
        Vitamin_DLabel.Size = New System.Drawing.Size(78, 13)
        Vitamin_DLabel.TabIndex = 202
        Vitamin_DLabel.Text = "Vitamin D mcg:"
        '
        'MinValueLabel
        '
        MinValueLabel.AutoSize = True
        MinValueLabel.Location = New System.Drawing.Point(48, 733)
        MinValueLabel.Name = "MinValueLabel"
        MinValueLabel.Size = New System.Drawing.Size(89, 13)
        MinValueLabel.TabIndex = 203
        MinValueLabel.Text = "Minimum amount:"
        '
        'UseThisLabel
        '
        UseThisLabel.AutoSize = True
        UseThisLabel.Location = New System.Drawing.Point(48, 785)
        UseThisLabel.Name = "UseThisLabel"
        UseThisLabel.Size = New System.Drawing.Size(97, 13)
        UseThisLabel.TabIndex = 205
        UseThisLabel.Text = "Use this food (y/n):"
        '
        'FoodBindingNavigator
        '
        Me.FoodBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FoodBindingNavigator.BindingSource = Me.FoodBindingSource
        Me.FoodBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FoodBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FoodBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FoodBindingNavigatorSaveItem})
        Me.FoodBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FoodBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FoodBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FoodBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FoodBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FoodBindingNavigator.Name = "FoodBindingNavigator"
        Me.FoodBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FoodBindingNavigator.Size = New System.Drawing.Size(329, 25)
        Me.FoodBindingNavigator.TabIndex = 3
        Me.FoodBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'FoodBindingSource
        '
        Me.FoodBindingSource.DataMember = "Food"
        Me.FoodBindingSource.DataSource = Me.FoodDataSetFormFood
        '
        'FoodDataSetFormFood
        '
        Me.FoodDataSetFormFood.DataSetName = "FoodDataSetFormFood"
        Me.FoodDataSetFormFood.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FoodBindingNavigatorSaveItem
        '
        Me.FoodBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FoodBindingNavigatorSaveItem.Image = CType(resources.GetObject("FoodBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FoodBindingNavigatorSaveItem.Name = "FoodBindingNavigatorSaveItem"
        Me.FoodBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FoodBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FoodTextBox
        '
        Me.FoodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Food", True))
        Me.FoodTextBox.Location = New System.Drawing.Point(161, 80)
        Me.FoodTextBox.Name = "FoodTextBox"
        Me.FoodTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FoodTextBox.TabIndex = 4
        '
        'EnergyTextBox
        '
        Me.EnergyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Energy", True))
        Me.EnergyTextBox.Location = New System.Drawing.Point(161, 106)
        Me.EnergyTextBox.Name = "EnergyTextBox"
        Me.EnergyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EnergyTextBox.TabIndex = 6
        '
        'ProteinTextBox
        '
        Me.ProteinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Protein", True))
        Me.ProteinTextBox.Location = New System.Drawing.Point(161, 132)
        Me.ProteinTextBox.Name = "ProteinTextBox"
        Me.ProteinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProteinTextBox.TabIndex = 8
        '
        'FatTextBox
        '
        Me.FatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Fat", True))
        Me.FatTextBox.Location = New System.Drawing.Point(161, 158)
        Me.FatTextBox.Name = "FatTextBox"
        Me.FatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FatTextBox.TabIndex = 10
        '
        'CarbohydrateTextBox
        '
        Me.CarbohydrateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Carbohydrate", True))
        Me.CarbohydrateTextBox.Location = New System.Drawing.Point(161, 184)
        Me.CarbohydrateTextBox.Name = "CarbohydrateTextBox"
        Me.CarbohydrateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CarbohydrateTextBox.TabIndex = 12
        '
        'FibreTextBox
        '
        Me.FibreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Fibre", True))
        Me.FibreTextBox.Location = New System.Drawing.Point(161, 210)
        Me.FibreTextBox.Name = "FibreTextBox"
        Me.FibreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FibreTextBox.TabIndex = 14
        '
        'SugarsTextBox
        '
        Me.SugarsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Sugars", True))
        Me.SugarsTextBox.Location = New System.Drawing.Point(161, 236)
        Me.SugarsTextBox.Name = "SugarsTextBox"
        Me.SugarsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SugarsTextBox.TabIndex = 16
        '
        'CalciumTextBox
        '
        Me.CalciumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Calcium", True))
        Me.CalciumTextBox.Location = New System.Drawing.Point(161, 262)
        Me.CalciumTextBox.Name = "CalciumTextBox"
        Me.CalciumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CalciumTextBox.TabIndex = 18
        '
        'MagnesiumTextBox
        '
        Me.MagnesiumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Magnesium", True))
        Me.MagnesiumTextBox.Location = New System.Drawing.Point(161, 314)
        Me.MagnesiumTextBox.Name = "MagnesiumTextBox"
        Me.MagnesiumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MagnesiumTextBox.TabIndex = 22
        '
        'PhosphorusTextBox
        '
        Me.PhosphorusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Phosphorus", True))
        Me.PhosphorusTextBox.Location = New System.Drawing.Point(161, 340)
        Me.PhosphorusTextBox.Name = "PhosphorusTextBox"
        Me.PhosphorusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PhosphorusTextBox.TabIndex = 24
        '
        'PotassiumTextBox
        '
        Me.PotassiumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Potassium", True))
        Me.PotassiumTextBox.Location = New System.Drawing.Point(161, 366)
        Me.PotassiumTextBox.Name = "PotassiumTextBox"
        Me.PotassiumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PotassiumTextBox.TabIndex = 26
        '
        'SodiumTextBox
        '
        Me.SodiumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Sodium", True))
        Me.SodiumTextBox.Location = New System.Drawing.Point(161, 392)
        Me.SodiumTextBox.Name = "SodiumTextBox"
        Me.SodiumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SodiumTextBox.TabIndex = 28
        '
        'ZincTextBox
        '
        Me.ZincTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Zinc", True))
        Me.ZincTextBox.Location = New System.Drawing.Point(161, 418)
        Me.ZincTextBox.Name = "ZincTextBox"
        Me.ZincTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZincTextBox.TabIndex = 30
        '
        'Vitamin_CTextBox
        '
        Me.Vitamin_CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Vitamin_C", True))
        Me.Vitamin_CTextBox.Location = New System.Drawing.Point(161, 444)
        Me.Vitamin_CTextBox.Name = "Vitamin_CTextBox"
        Me.Vitamin_CTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_CTextBox.TabIndex = 32
        '
        'ThiaminTextBox
        '
        Me.ThiaminTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Thiamin", True))
        Me.ThiaminTextBox.Location = New System.Drawing.Point(161, 470)
        Me.ThiaminTextBox.Name = "ThiaminTextBox"
        Me.ThiaminTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ThiaminTextBox.TabIndex = 34
        '
        'RiboflavinTextBox
        '
        Me.RiboflavinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Riboflavin", True))
        Me.RiboflavinTextBox.Location = New System.Drawing.Point(161, 496)
        Me.RiboflavinTextBox.Name = "RiboflavinTextBox"
        Me.RiboflavinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RiboflavinTextBox.TabIndex = 36
        '
        'NiacinTextBox
        '
        Me.NiacinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Niacin", True))
        Me.NiacinTextBox.Location = New System.Drawing.Point(161, 522)
        Me.NiacinTextBox.Name = "NiacinTextBox"
        Me.NiacinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NiacinTextBox.TabIndex = 38
        '
        'Pantothenic_acidTextBox
        '
        Me.Pantothenic_acidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Pantothenic_acid", True))
        Me.Pantothenic_acidTextBox.Location = New System.Drawing.Point(161, 548)
        Me.Pantothenic_acidTextBox.Name = "Pantothenic_acidTextBox"
        Me.Pantothenic_acidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Pantothenic_acidTextBox.TabIndex = 40
        '
        'Vitamin_B6TextBox
        '
        Me.Vitamin_B6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Vitamin_B6", True))
        Me.Vitamin_B6TextBox.Location = New System.Drawing.Point(161, 574)
        Me.Vitamin_B6TextBox.Name = "Vitamin_B6TextBox"
        Me.Vitamin_B6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_B6TextBox.TabIndex = 42
        '
        'Folic_acidTextBox
        '
        Me.Folic_acidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Folic_acid", True))
        Me.Folic_acidTextBox.Location = New System.Drawing.Point(161, 600)
        Me.Folic_acidTextBox.Name = "Folic_acidTextBox"
        Me.Folic_acidTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Folic_acidTextBox.TabIndex = 44
        '
        'Vitamin_B12TextBox
        '
        Me.Vitamin_B12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Vitamin_B12", True))
        Me.Vitamin_B12TextBox.Location = New System.Drawing.Point(161, 626)
        Me.Vitamin_B12TextBox.Name = "Vitamin_B12TextBox"
        Me.Vitamin_B12TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_B12TextBox.TabIndex = 46
        '
        'Vitamin_ATextBox
        '
        Me.Vitamin_ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Vitamin_A", True))
        Me.Vitamin_ATextBox.Location = New System.Drawing.Point(161, 652)
        Me.Vitamin_ATextBox.Name = "Vitamin_ATextBox"
        Me.Vitamin_ATextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_ATextBox.TabIndex = 48
        '
        'Vitamin_ETextBox
        '
        Me.Vitamin_ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Vitamin_E", True))
        Me.Vitamin_ETextBox.Location = New System.Drawing.Point(161, 678)
        Me.Vitamin_ETextBox.Name = "Vitamin_ETextBox"
        Me.Vitamin_ETextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_ETextBox.TabIndex = 50
        '
        'Vitamin_DTextBox
        '
        Me.Vitamin_DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Vitamin_D", True))
        Me.Vitamin_DTextBox.Location = New System.Drawing.Point(161, 704)
        Me.Vitamin_DTextBox.Name = "Vitamin_DTextBox"
        Me.Vitamin_DTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_DTextBox.TabIndex = 52
        '
        'MinValueTextBox
        '
        Me.MinValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "MinValue", True))
        Me.MinValueTextBox.Location = New System.Drawing.Point(161, 730)
        Me.MinValueTextBox.Name = "MinValueTextBox"
        Me.MinValueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MinValueTextBox.TabIndex = 54
        '
        'MaxValueTextBox
        '
        Me.MaxValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "MaxValue", True))
        Me.MaxValueTextBox.Location = New System.Drawing.Point(161, 756)
        Me.MaxValueTextBox.Name = "MaxValueTextBox"
        Me.MaxValueTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MaxValueTextBox.TabIndex = 56
        '
        'UseThisTextBox
        '
        Me.UseThisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "UseThis", True))
        Me.UseThisTextBox.Location = New System.Drawing.Point(161, 782)
        Me.UseThisTextBox.Name = "UseThisTextBox"
        Me.UseThisTextBox.Size = New System.Drawing.Size(14, 20)
        Me.UseThisTextBox.TabIndex = 58
        '
        'IronTextBox
        '
        Me.IronTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FoodBindingSource, "Iron", True))
        Me.IronTextBox.Location = New System.Drawing.Point(161, 288)
        Me.IronTextBox.Name = "IronTextBox"
        Me.IronTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IronTextBox.TabIndex = 20
        '
        'LinkLabelNutrientInformation
        '
        Me.LinkLabelNutrientInformation.AutoSize = True
        Me.LinkLabelNutrientInformation.Location = New System.Drawing.Point(116, 48)
        Me.LinkLabelNutrientInformation.Name = "LinkLabelNutrientInformation"
        Me.LinkLabelNutrientInformation.Size = New System.Drawing.Size(99, 13)
        Me.LinkLabelNutrientInformation.TabIndex = 2
        Me.LinkLabelNutrientInformation.TabStop = True
        Me.LinkLabelNutrientInformation.Text = "Nutrient Information"
        '
        'LabelmcgIU
        '
        Me.LabelmcgIU.AutoSize = True
        Me.LabelmcgIU.Location = New System.Drawing.Point(267, 707)
        Me.LabelmcgIU.Name = "LabelmcgIU"
        Me.LabelmcgIU.Size = New System.Drawing.Size(62, 13)
        Me.LabelmcgIU.TabIndex = 175
        Me.LabelmcgIU.Text = "1mcg=40IU"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(267, 733)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(13, 13)
        Me.LinkLabel1.TabIndex = 60
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 809)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 13, 3, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 13)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "When finished click 'Save Data' (or 'Close' to cancel)"
        '
        'FoodTableAdapter
        '
        Me.FoodTableAdapter.ClearBeforeFill = True
        '
        'FormFooda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(331, 530)
        Me.Controls.Add(MaxValueLabel)
        Me.Controls.Add(Folic_acidLabel)
        Me.Controls.Add(Vitamin_B12Label)
        Me.Controls.Add(Vitamin_ALabel)
        Me.Controls.Add(Vitamin_ELabel)
        Me.Controls.Add(Vitamin_DLabel)
        Me.Controls.Add(MinValueLabel)
        Me.Controls.Add(UseThisLabel)
        Me.Controls.Add(FoodLabel)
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
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LabelmcgIU)
        Me.Controls.Add(Me.LinkLabelNutrientInformation)
        Me.Controls.Add(Me.FoodTextBox)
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
        Me.Controls.Add(Me.MinValueTextBox)
        Me.Controls.Add(Me.MaxValueTextBox)
        Me.Controls.Add(Me.UseThisTextBox)
        Me.Controls.Add(Me.FoodBindingNavigator)
        Me.Name = "FormFooda"
        Me.Text = "Food Nutrients"
        CType(Me.FoodBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FoodBindingNavigator.ResumeLayout(False)
        Me.FoodBindingNavigator.PerformLayout()
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodDataSetFormFood, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FoodBindingSource.Sort = "Food"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FoodDataSetFormFood As Naughty_but_Nice_Diet.FoodDataSetFormFood
    Friend WithEvents FoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FoodTableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormFoodTableAdapters.FoodTableAdapter
    Friend WithEvents FoodBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents FoodBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FoodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnergyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProteinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CarbohydrateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FibreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SugarsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalciumTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents MinValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UseThisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IronTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabelNutrientInformation As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelmcgIU As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
