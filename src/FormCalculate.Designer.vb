<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCalculate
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
        Me.ButtonViewFoods = New System.Windows.Forms.Button
        Me.ButtonViewNutrients = New System.Windows.Forms.Button
        Me.FoodDataSetFormCalculate = New Naughty_but_Nice_Diet.FoodDataSetFormCalculate
        Me.FoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FoodTableAdapter = New Naughty_but_Nice_Diet.FoodDataSetFormCalculateTableAdapters.FoodTableAdapter
        Me.NutrientAmountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NutrientAmountsTableAdapter = New Naughty_but_Nice_Diet.FoodDataSetFormCalculateTableAdapters.NutrientAmountsTableAdapter
        Me.RDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RDATableAdapter = New Naughty_but_Nice_Diet.FoodDataSetFormCalculateTableAdapters.RDATableAdapter
        CType(Me.FoodDataSetFormCalculate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NutrientAmountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonViewFoods
        '
        Me.ButtonViewFoods.AutoSize = True
        Me.ButtonViewFoods.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonViewFoods.Location = New System.Drawing.Point(41, 28)
        Me.ButtonViewFoods.Name = "ButtonViewFoods"
        Me.ButtonViewFoods.Size = New System.Drawing.Size(85, 23)
        Me.ButtonViewFoods.TabIndex = 0
        Me.ButtonViewFoods.Text = "Food Amounts"
        Me.ButtonViewFoods.UseVisualStyleBackColor = True
        '
        'ButtonViewNutrients
        '
        Me.ButtonViewNutrients.AutoSize = True
        Me.ButtonViewNutrients.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonViewNutrients.Location = New System.Drawing.Point(40, 57)
        Me.ButtonViewNutrients.Name = "ButtonViewNutrients"
        Me.ButtonViewNutrients.Size = New System.Drawing.Size(86, 23)
        Me.ButtonViewNutrients.TabIndex = 1
        Me.ButtonViewNutrients.Text = "Nutrient Totals"
        Me.ButtonViewNutrients.UseVisualStyleBackColor = True
        '
        'FoodDataSetFormCalculate
        '
        Me.FoodDataSetFormCalculate.DataSetName = "FoodDataSetFormCalculate"
        Me.FoodDataSetFormCalculate.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FoodBindingSource
        '
        Me.FoodBindingSource.DataMember = "Food"
        Me.FoodBindingSource.DataSource = Me.FoodDataSetFormCalculate
        '
        'FoodTableAdapter
        '
        Me.FoodTableAdapter.ClearBeforeFill = True
        '
        'NutrientAmountsBindingSource
        '
        Me.NutrientAmountsBindingSource.DataMember = "NutrientAmounts"
        Me.NutrientAmountsBindingSource.DataSource = Me.FoodDataSetFormCalculate
        '
        'NutrientAmountsTableAdapter
        '
        Me.NutrientAmountsTableAdapter.ClearBeforeFill = True
        '
        'RDABindingSource
        '
        Me.RDABindingSource.DataMember = "RDA"
        Me.RDABindingSource.DataSource = Me.FoodDataSetFormCalculate
        '
        'RDATableAdapter
        '
        Me.RDATableAdapter.ClearBeforeFill = True
        '
        'FormCalculate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(167, 108)
        Me.Controls.Add(Me.ButtonViewNutrients)
        Me.Controls.Add(Me.ButtonViewFoods)
        Me.Name = "FormCalculate"
        Me.Text = "Diet:-"
        CType(Me.FoodDataSetFormCalculate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NutrientAmountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonViewFoods As System.Windows.Forms.Button
    Friend WithEvents ButtonViewNutrients As System.Windows.Forms.Button
    Friend WithEvents FoodDataSetFormCalculate As Naughty_but_Nice_Diet.FoodDataSetFormCalculate
    Friend WithEvents FoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FoodTableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormCalculateTableAdapters.FoodTableAdapter
    Friend WithEvents NutrientAmountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NutrientAmountsTableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormCalculateTableAdapters.NutrientAmountsTableAdapter
    Friend WithEvents RDABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RDATableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormCalculateTableAdapters.RDATableAdapter

End Class
