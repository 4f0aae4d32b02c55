<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNutrientTotals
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
        Me.FoodDataSetFormNutrientTotals1 = New Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotals
        Me.NutrientAmountsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.NutrientAmountsTableAdapter1 = New Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotalsTableAdapters.NutrientAmountsTableAdapter
        Me.NutrientTotalsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.NutrientTotalsTableAdapter1 = New Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotalsTableAdapters.NutrientTotalsTableAdapter
        Me.EnergyTextBox1 = New System.Windows.Forms.TextBox
        Me.ProteinTextBox1 = New System.Windows.Forms.TextBox
        Me.FatTextBox1 = New System.Windows.Forms.TextBox
        Me.CarbohydrateTextBox1 = New System.Windows.Forms.TextBox
        Me.FibreTextBox1 = New System.Windows.Forms.TextBox
        Me.SugarsTextBox1 = New System.Windows.Forms.TextBox
        Me.CalciumTextBox1 = New System.Windows.Forms.TextBox
        Me.IronTextBox1 = New System.Windows.Forms.TextBox
        Me.MagnesiumTextBox1 = New System.Windows.Forms.TextBox
        Me.PhosphorusTextBox1 = New System.Windows.Forms.TextBox
        Me.PotassiumTextBox1 = New System.Windows.Forms.TextBox
        Me.SodiumTextBox1 = New System.Windows.Forms.TextBox
        Me.ZincTextBox1 = New System.Windows.Forms.TextBox
        Me.Vitamin_CTextBox1 = New System.Windows.Forms.TextBox
        Me.ThiaminTextBox1 = New System.Windows.Forms.TextBox
        Me.RiboflavinTextBox1 = New System.Windows.Forms.TextBox
        Me.NiacinTextBox1 = New System.Windows.Forms.TextBox
        Me.Pantothenic_acidTextBox1 = New System.Windows.Forms.TextBox
        Me.Vitamin_B6TextBox1 = New System.Windows.Forms.TextBox
        Me.Folic_acidTextBox1 = New System.Windows.Forms.TextBox
        Me.Vitamin_B12TextBox1 = New System.Windows.Forms.TextBox
        Me.Vitamin_ATextBox1 = New System.Windows.Forms.TextBox
        Me.Vitamin_ETextBox1 = New System.Windows.Forms.TextBox
        Me.Vitamin_DTextBox1 = New System.Windows.Forms.TextBox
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
        CType(Me.FoodDataSetFormNutrientTotals1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NutrientAmountsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NutrientTotalsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IronLabel
        '
        IronLabel.AutoSize = True
        IronLabel.Location = New System.Drawing.Point(30, 197)
        IronLabel.Name = "IronLabel"
        IronLabel.Size = New System.Drawing.Size(45, 13)
        IronLabel.TabIndex = 135
        IronLabel.Text = "Iron mg:"
        '
        'MagnesiumLabel
        '
        MagnesiumLabel.AutoSize = True
        MagnesiumLabel.Location = New System.Drawing.Point(30, 223)
        MagnesiumLabel.Name = "MagnesiumLabel"
        MagnesiumLabel.Size = New System.Drawing.Size(81, 13)
        MagnesiumLabel.TabIndex = 136
        MagnesiumLabel.Text = "Magnesium mg:"
        '
        'PhosphorusLabel
        '
        PhosphorusLabel.AutoSize = True
        PhosphorusLabel.Location = New System.Drawing.Point(30, 249)
        PhosphorusLabel.Name = "PhosphorusLabel"
        PhosphorusLabel.Size = New System.Drawing.Size(83, 13)
        PhosphorusLabel.TabIndex = 137
        PhosphorusLabel.Text = "Phosphorus mg:"
        '
        'PotassiumLabel
        '
        PotassiumLabel.AutoSize = True
        PotassiumLabel.Location = New System.Drawing.Point(30, 275)
        PotassiumLabel.Name = "PotassiumLabel"
        PotassiumLabel.Size = New System.Drawing.Size(75, 13)
        PotassiumLabel.TabIndex = 138
        PotassiumLabel.Text = "Potassium mg:"
        '
        'SodiumLabel
        '
        SodiumLabel.AutoSize = True
        SodiumLabel.Location = New System.Drawing.Point(30, 301)
        SodiumLabel.Name = "SodiumLabel"
        SodiumLabel.Size = New System.Drawing.Size(62, 13)
        SodiumLabel.TabIndex = 139
        SodiumLabel.Text = "Sodium mg:"
        '
        'ZincLabel
        '
        ZincLabel.AutoSize = True
        ZincLabel.Location = New System.Drawing.Point(30, 327)
        ZincLabel.Name = "ZincLabel"
        ZincLabel.Size = New System.Drawing.Size(48, 13)
        ZincLabel.TabIndex = 140
        ZincLabel.Text = "Zinc mg:"
        '
        'Vitamin_CLabel
        '
        Vitamin_CLabel.AutoSize = True
        Vitamin_CLabel.Location = New System.Drawing.Point(30, 353)
        Vitamin_CLabel.Name = "Vitamin_CLabel"
        Vitamin_CLabel.Size = New System.Drawing.Size(71, 13)
        Vitamin_CLabel.TabIndex = 141
        Vitamin_CLabel.Text = "Vitamin C mg:"
        '
        'ThiaminLabel
        '
        ThiaminLabel.AutoSize = True
        ThiaminLabel.Location = New System.Drawing.Point(30, 379)
        ThiaminLabel.Name = "ThiaminLabel"
        ThiaminLabel.Size = New System.Drawing.Size(97, 13)
        ThiaminLabel.TabIndex = 142
        ThiaminLabel.Text = "Thiamin/Vit B1 mg:"
        '
        'RiboflavinLabel
        '
        RiboflavinLabel.AutoSize = True
        RiboflavinLabel.Location = New System.Drawing.Point(30, 405)
        RiboflavinLabel.Name = "RiboflavinLabel"
        RiboflavinLabel.Size = New System.Drawing.Size(107, 13)
        RiboflavinLabel.TabIndex = 143
        RiboflavinLabel.Text = "Riboflavin/Vit B2 mg:"
        '
        'NiacinLabel
        '
        NiacinLabel.AutoSize = True
        NiacinLabel.Location = New System.Drawing.Point(30, 431)
        NiacinLabel.Name = "NiacinLabel"
        NiacinLabel.Size = New System.Drawing.Size(57, 13)
        NiacinLabel.TabIndex = 144
        NiacinLabel.Text = "Niacin mg:"
        '
        'Pantothenic_acidLabel
        '
        Pantothenic_acidLabel.AutoSize = True
        Pantothenic_acidLabel.Location = New System.Drawing.Point(30, 457)
        Pantothenic_acidLabel.Name = "Pantothenic_acidLabel"
        Pantothenic_acidLabel.Size = New System.Drawing.Size(107, 13)
        Pantothenic_acidLabel.TabIndex = 145
        Pantothenic_acidLabel.Text = "Pantothenic acid mg:"
        '
        'Vitamin_B6Label
        '
        Vitamin_B6Label.AutoSize = True
        Vitamin_B6Label.Location = New System.Drawing.Point(30, 483)
        Vitamin_B6Label.Name = "Vitamin_B6Label"
        Vitamin_B6Label.Size = New System.Drawing.Size(77, 13)
        Vitamin_B6Label.TabIndex = 146
        Vitamin_B6Label.Text = "Vitamin B6 mg:"
        '
        'Folic_acidLabel
        '
        Folic_acidLabel.AutoSize = True
        Folic_acidLabel.Location = New System.Drawing.Point(30, 509)
        Folic_acidLabel.Name = "Folic_acidLabel"
        Folic_acidLabel.Size = New System.Drawing.Size(89, 13)
        Folic_acidLabel.TabIndex = 147
        Folic_acidLabel.Text = "Folate mcg_DFE:"
        '
        'Vitamin_B12Label
        '
        Vitamin_B12Label.AutoSize = True
        Vitamin_B12Label.Location = New System.Drawing.Point(30, 535)
        Vitamin_B12Label.Name = "Vitamin_B12Label"
        Vitamin_B12Label.Size = New System.Drawing.Size(89, 13)
        Vitamin_B12Label.TabIndex = 148
        Vitamin_B12Label.Text = "Vitamin B12 mcg:"
        '
        'Vitamin_ALabel
        '
        Vitamin_ALabel.AutoSize = True
        Vitamin_ALabel.Location = New System.Drawing.Point(30, 561)
        Vitamin_ALabel.Name = "Vitamin_ALabel"
        Vitamin_ALabel.Size = New System.Drawing.Size(105, 13)
        Vitamin_ALabel.TabIndex = 149
        Vitamin_ALabel.Text = "Vitamin A mcg_RAE:"
        '
        'Vitamin_ELabel
        '
        Vitamin_ELabel.AutoSize = True
        Vitamin_ELabel.Location = New System.Drawing.Point(30, 587)
        Vitamin_ELabel.Name = "Vitamin_ELabel"
        Vitamin_ELabel.Size = New System.Drawing.Size(71, 13)
        Vitamin_ELabel.TabIndex = 150
        Vitamin_ELabel.Text = "Vitamin E mg:"
        '
        'Vitamin_DLabel
        '
        Vitamin_DLabel.AutoSize = True
        Vitamin_DLabel.Location = New System.Drawing.Point(30, 613)
        Vitamin_DLabel.Name = "Vitamin_DLabel"
        Vitamin_DLabel.Size = New System.Drawing.Size(78, 13)
        Vitamin_DLabel.TabIndex = 151
        Vitamin_DLabel.Text = "Vitamin D mcg:"
        '
        'EnergyLabel
        '
        EnergyLabel.AutoSize = True
        EnergyLabel.Location = New System.Drawing.Point(30, 15)
        EnergyLabel.Name = "EnergyLabel"
        EnergyLabel.Size = New System.Drawing.Size(66, 13)
        EnergyLabel.TabIndex = 152
        EnergyLabel.Text = "Energy kcal:"
        '
        'ProteinLabel
        '
        ProteinLabel.AutoSize = True
        ProteinLabel.Location = New System.Drawing.Point(30, 41)
        ProteinLabel.Name = "ProteinLabel"
        ProteinLabel.Size = New System.Drawing.Size(52, 13)
        ProteinLabel.TabIndex = 153
        ProteinLabel.Text = "Protein g:"
        '
        'FatLabel
        '
        FatLabel.AutoSize = True
        FatLabel.Location = New System.Drawing.Point(30, 67)
        FatLabel.Name = "FatLabel"
        FatLabel.Size = New System.Drawing.Size(34, 13)
        FatLabel.TabIndex = 154
        FatLabel.Text = "Fat g:"
        '
        'CarbohydrateLabel
        '
        CarbohydrateLabel.AutoSize = True
        CarbohydrateLabel.Location = New System.Drawing.Point(30, 93)
        CarbohydrateLabel.Name = "CarbohydrateLabel"
        CarbohydrateLabel.Size = New System.Drawing.Size(82, 13)
        CarbohydrateLabel.TabIndex = 155
        CarbohydrateLabel.Text = "Carbohydrate g:"
        '
        'FibreLabel
        '
        FibreLabel.AutoSize = True
        FibreLabel.Location = New System.Drawing.Point(30, 119)
        FibreLabel.Name = "FibreLabel"
        FibreLabel.Size = New System.Drawing.Size(42, 13)
        FibreLabel.TabIndex = 156
        FibreLabel.Text = "Fibre g:"
        '
        'SugarsLabel
        '
        SugarsLabel.AutoSize = True
        SugarsLabel.Location = New System.Drawing.Point(30, 145)
        SugarsLabel.Name = "SugarsLabel"
        SugarsLabel.Size = New System.Drawing.Size(52, 13)
        SugarsLabel.TabIndex = 157
        SugarsLabel.Text = "Sugars g:"
        '
        'CalciumLabel
        '
        CalciumLabel.AutoSize = True
        CalciumLabel.Location = New System.Drawing.Point(30, 171)
        CalciumLabel.Name = "CalciumLabel"
        CalciumLabel.Size = New System.Drawing.Size(64, 13)
        CalciumLabel.TabIndex = 158
        CalciumLabel.Text = "Calcium mg:"
        '
        'FoodDataSetFormNutrientTotals1
        '
        Me.FoodDataSetFormNutrientTotals1.DataSetName = "FoodDataSetFormNutrientTotals"
        Me.FoodDataSetFormNutrientTotals1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NutrientAmountsBindingSource1
        '
        Me.NutrientAmountsBindingSource1.DataMember = "NutrientAmounts"
        Me.NutrientAmountsBindingSource1.DataSource = Me.FoodDataSetFormNutrientTotals1
        '
        'NutrientAmountsTableAdapter1
        '
        Me.NutrientAmountsTableAdapter1.ClearBeforeFill = True
        '
        'NutrientTotalsBindingSource1
        '
        Me.NutrientTotalsBindingSource1.DataMember = "NutrientTotals"
        Me.NutrientTotalsBindingSource1.DataSource = Me.FoodDataSetFormNutrientTotals1
        '
        'NutrientTotalsTableAdapter1
        '
        Me.NutrientTotalsTableAdapter1.ClearBeforeFill = True
        '
        'EnergyTextBox1
        '
        Me.EnergyTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Energy", True))
        Me.EnergyTextBox1.Location = New System.Drawing.Point(143, 12)
        Me.EnergyTextBox1.Name = "EnergyTextBox1"
        Me.EnergyTextBox1.ReadOnly = True
        Me.EnergyTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.EnergyTextBox1.TabIndex = 3
        '
        'ProteinTextBox1
        '
        Me.ProteinTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Protein", True))
        Me.ProteinTextBox1.Location = New System.Drawing.Point(143, 38)
        Me.ProteinTextBox1.Name = "ProteinTextBox1"
        Me.ProteinTextBox1.ReadOnly = True
        Me.ProteinTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ProteinTextBox1.TabIndex = 5
        '
        'FatTextBox1
        '
        Me.FatTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Fat", True))
        Me.FatTextBox1.Location = New System.Drawing.Point(143, 64)
        Me.FatTextBox1.Name = "FatTextBox1"
        Me.FatTextBox1.ReadOnly = True
        Me.FatTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.FatTextBox1.TabIndex = 7
        '
        'CarbohydrateTextBox1
        '
        Me.CarbohydrateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Carbohydrate", True))
        Me.CarbohydrateTextBox1.Location = New System.Drawing.Point(143, 90)
        Me.CarbohydrateTextBox1.Name = "CarbohydrateTextBox1"
        Me.CarbohydrateTextBox1.ReadOnly = True
        Me.CarbohydrateTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CarbohydrateTextBox1.TabIndex = 9
        '
        'FibreTextBox1
        '
        Me.FibreTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Fibre", True))
        Me.FibreTextBox1.Location = New System.Drawing.Point(143, 116)
        Me.FibreTextBox1.Name = "FibreTextBox1"
        Me.FibreTextBox1.ReadOnly = True
        Me.FibreTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.FibreTextBox1.TabIndex = 11
        '
        'SugarsTextBox1
        '
        Me.SugarsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Sugars", True))
        Me.SugarsTextBox1.Location = New System.Drawing.Point(143, 142)
        Me.SugarsTextBox1.Name = "SugarsTextBox1"
        Me.SugarsTextBox1.ReadOnly = True
        Me.SugarsTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SugarsTextBox1.TabIndex = 13
        '
        'CalciumTextBox1
        '
        Me.CalciumTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Calcium", True))
        Me.CalciumTextBox1.Location = New System.Drawing.Point(143, 168)
        Me.CalciumTextBox1.Name = "CalciumTextBox1"
        Me.CalciumTextBox1.ReadOnly = True
        Me.CalciumTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CalciumTextBox1.TabIndex = 15
        '
        'IronTextBox1
        '
        Me.IronTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Iron", True))
        Me.IronTextBox1.Location = New System.Drawing.Point(143, 194)
        Me.IronTextBox1.Name = "IronTextBox1"
        Me.IronTextBox1.ReadOnly = True
        Me.IronTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.IronTextBox1.TabIndex = 17
        '
        'MagnesiumTextBox1
        '
        Me.MagnesiumTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Magnesium", True))
        Me.MagnesiumTextBox1.Location = New System.Drawing.Point(143, 220)
        Me.MagnesiumTextBox1.Name = "MagnesiumTextBox1"
        Me.MagnesiumTextBox1.ReadOnly = True
        Me.MagnesiumTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MagnesiumTextBox1.TabIndex = 19
        '
        'PhosphorusTextBox1
        '
        Me.PhosphorusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Phosphorus", True))
        Me.PhosphorusTextBox1.Location = New System.Drawing.Point(143, 246)
        Me.PhosphorusTextBox1.Name = "PhosphorusTextBox1"
        Me.PhosphorusTextBox1.ReadOnly = True
        Me.PhosphorusTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.PhosphorusTextBox1.TabIndex = 21
        '
        'PotassiumTextBox1
        '
        Me.PotassiumTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Potassium", True))
        Me.PotassiumTextBox1.Location = New System.Drawing.Point(143, 272)
        Me.PotassiumTextBox1.Name = "PotassiumTextBox1"
        Me.PotassiumTextBox1.ReadOnly = True
        Me.PotassiumTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.PotassiumTextBox1.TabIndex = 23
        '
        'SodiumTextBox1
        '
        Me.SodiumTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Sodium", True))
        Me.SodiumTextBox1.Location = New System.Drawing.Point(143, 298)
        Me.SodiumTextBox1.Name = "SodiumTextBox1"
        Me.SodiumTextBox1.ReadOnly = True
        Me.SodiumTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.SodiumTextBox1.TabIndex = 25
        '
        'ZincTextBox1
        '
        Me.ZincTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Zinc", True))
        Me.ZincTextBox1.Location = New System.Drawing.Point(143, 324)
        Me.ZincTextBox1.Name = "ZincTextBox1"
        Me.ZincTextBox1.ReadOnly = True
        Me.ZincTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ZincTextBox1.TabIndex = 27
        '
        'Vitamin_CTextBox1
        '
        Me.Vitamin_CTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Vitamin_C", True))
        Me.Vitamin_CTextBox1.Location = New System.Drawing.Point(143, 350)
        Me.Vitamin_CTextBox1.Name = "Vitamin_CTextBox1"
        Me.Vitamin_CTextBox1.ReadOnly = True
        Me.Vitamin_CTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_CTextBox1.TabIndex = 29
        '
        'ThiaminTextBox1
        '
        Me.ThiaminTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Thiamin", True))
        Me.ThiaminTextBox1.Location = New System.Drawing.Point(143, 376)
        Me.ThiaminTextBox1.Name = "ThiaminTextBox1"
        Me.ThiaminTextBox1.ReadOnly = True
        Me.ThiaminTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.ThiaminTextBox1.TabIndex = 31
        '
        'RiboflavinTextBox1
        '
        Me.RiboflavinTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Riboflavin", True))
        Me.RiboflavinTextBox1.Location = New System.Drawing.Point(143, 402)
        Me.RiboflavinTextBox1.Name = "RiboflavinTextBox1"
        Me.RiboflavinTextBox1.ReadOnly = True
        Me.RiboflavinTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.RiboflavinTextBox1.TabIndex = 33
        '
        'NiacinTextBox1
        '
        Me.NiacinTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Niacin", True))
        Me.NiacinTextBox1.Location = New System.Drawing.Point(143, 428)
        Me.NiacinTextBox1.Name = "NiacinTextBox1"
        Me.NiacinTextBox1.ReadOnly = True
        Me.NiacinTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.NiacinTextBox1.TabIndex = 35
        '
        'Pantothenic_acidTextBox1
        '
        Me.Pantothenic_acidTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Pantothenic_acid", True))
        Me.Pantothenic_acidTextBox1.Location = New System.Drawing.Point(143, 454)
        Me.Pantothenic_acidTextBox1.Name = "Pantothenic_acidTextBox1"
        Me.Pantothenic_acidTextBox1.ReadOnly = True
        Me.Pantothenic_acidTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Pantothenic_acidTextBox1.TabIndex = 37
        '
        'Vitamin_B6TextBox1
        '
        Me.Vitamin_B6TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Vitamin_B6", True))
        Me.Vitamin_B6TextBox1.Location = New System.Drawing.Point(143, 480)
        Me.Vitamin_B6TextBox1.Name = "Vitamin_B6TextBox1"
        Me.Vitamin_B6TextBox1.ReadOnly = True
        Me.Vitamin_B6TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_B6TextBox1.TabIndex = 39
        '
        'Folic_acidTextBox1
        '
        Me.Folic_acidTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Folic_acid", True))
        Me.Folic_acidTextBox1.Location = New System.Drawing.Point(143, 506)
        Me.Folic_acidTextBox1.Name = "Folic_acidTextBox1"
        Me.Folic_acidTextBox1.ReadOnly = True
        Me.Folic_acidTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Folic_acidTextBox1.TabIndex = 41
        '
        'Vitamin_B12TextBox1
        '
        Me.Vitamin_B12TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Vitamin_B12", True))
        Me.Vitamin_B12TextBox1.Location = New System.Drawing.Point(143, 532)
        Me.Vitamin_B12TextBox1.Name = "Vitamin_B12TextBox1"
        Me.Vitamin_B12TextBox1.ReadOnly = True
        Me.Vitamin_B12TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_B12TextBox1.TabIndex = 43
        '
        'Vitamin_ATextBox1
        '
        Me.Vitamin_ATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Vitamin_A", True))
        Me.Vitamin_ATextBox1.Location = New System.Drawing.Point(143, 558)
        Me.Vitamin_ATextBox1.Name = "Vitamin_ATextBox1"
        Me.Vitamin_ATextBox1.ReadOnly = True
        Me.Vitamin_ATextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_ATextBox1.TabIndex = 45
        '
        'Vitamin_ETextBox1
        '
        Me.Vitamin_ETextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Vitamin_E", True))
        Me.Vitamin_ETextBox1.Location = New System.Drawing.Point(143, 584)
        Me.Vitamin_ETextBox1.Name = "Vitamin_ETextBox1"
        Me.Vitamin_ETextBox1.ReadOnly = True
        Me.Vitamin_ETextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_ETextBox1.TabIndex = 47
        '
        'Vitamin_DTextBox1
        '
        Me.Vitamin_DTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutrientTotalsBindingSource1, "Vitamin_D", True))
        Me.Vitamin_DTextBox1.Location = New System.Drawing.Point(143, 610)
        Me.Vitamin_DTextBox1.Name = "Vitamin_DTextBox1"
        Me.Vitamin_DTextBox1.ReadOnly = True
        Me.Vitamin_DTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Vitamin_DTextBox1.TabIndex = 49
        '
        'FormNutrientTotals
        '
        Me.ClientSize = New System.Drawing.Size(273, 642)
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
        Me.Controls.Add(Me.EnergyTextBox1)
        Me.Controls.Add(Me.ProteinTextBox1)
        Me.Controls.Add(Me.FatTextBox1)
        Me.Controls.Add(Me.CarbohydrateTextBox1)
        Me.Controls.Add(Me.FibreTextBox1)
        Me.Controls.Add(Me.SugarsTextBox1)
        Me.Controls.Add(Me.CalciumTextBox1)
        Me.Controls.Add(Me.IronTextBox1)
        Me.Controls.Add(Me.MagnesiumTextBox1)
        Me.Controls.Add(Me.PhosphorusTextBox1)
        Me.Controls.Add(Me.PotassiumTextBox1)
        Me.Controls.Add(Me.SodiumTextBox1)
        Me.Controls.Add(Me.ZincTextBox1)
        Me.Controls.Add(Me.Vitamin_CTextBox1)
        Me.Controls.Add(Me.ThiaminTextBox1)
        Me.Controls.Add(Me.RiboflavinTextBox1)
        Me.Controls.Add(Me.NiacinTextBox1)
        Me.Controls.Add(Me.Pantothenic_acidTextBox1)
        Me.Controls.Add(Me.Vitamin_B6TextBox1)
        Me.Controls.Add(Me.Folic_acidTextBox1)
        Me.Controls.Add(Me.Vitamin_B12TextBox1)
        Me.Controls.Add(Me.Vitamin_ATextBox1)
        Me.Controls.Add(Me.Vitamin_ETextBox1)
        Me.Controls.Add(Me.Vitamin_DTextBox1)
        Me.Name = "FormNutrientTotals"
        Me.Text = "Daily Nutrient Totals"
        CType(Me.FoodDataSetFormNutrientTotals1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NutrientAmountsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NutrientTotalsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FoodDataSetFormNutrientTotals As Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotals
    Friend WithEvents NutrientAmountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NutrientAmountsTableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotalsTableAdapters.NutrientAmountsTableAdapter
    Friend WithEvents NutrientTotalsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NutrientTotalsTableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotalsTableAdapters.NutrientTotalsTableAdapter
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
    Friend WithEvents FoodDataSetFormNutrientTotals1 As Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotals
    Friend WithEvents NutrientAmountsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents NutrientAmountsTableAdapter1 As Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotalsTableAdapters.NutrientAmountsTableAdapter
    Friend WithEvents NutrientTotalsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents NutrientTotalsTableAdapter1 As Naughty_but_Nice_Diet.FoodDataSetFormNutrientTotalsTableAdapters.NutrientTotalsTableAdapter
    Friend WithEvents EnergyTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProteinTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FatTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CarbohydrateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FibreTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SugarsTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CalciumTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IronTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MagnesiumTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PhosphorusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PotassiumTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SodiumTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ZincTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_CTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ThiaminTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RiboflavinTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NiacinTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Pantothenic_acidTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_B6TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Folic_acidTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_B12TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_ATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_ETextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Vitamin_DTextBox1 As System.Windows.Forms.TextBox
End Class
