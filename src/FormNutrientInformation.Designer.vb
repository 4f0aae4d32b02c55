<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNutrientInformation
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelNutrientInformation = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelNutrientInformation
        '
        Me.LabelNutrientInformation.AutoSize = False
        Me.LabelNutrientInformation.Location = New System.Drawing.Point(12, 12)
        Me.LabelNutrientInformation.Name = "LabelNutrientInformation"
        Me.LabelNutrientInformation.Size = New System.Drawing.Size(396, 166)
        Me.LabelNutrientInformation.TabIndex = 0
        Me.LabelNutrientInformation.Text = "Each value is for the quantity that the food's name states, for example 'Apple, 1 medium' or 'Milk, 100 g'." & vbCrLf & vbCrLf & "Energy is in kcal. Protein, Fat, Carbohydrate, Fibre and Sugars are in g. Calcium, Iron, Magnesium, Phosphorus, Potassium, Sodium, Zinc, Vitamin C, Thiamin/Vit B1, Riboflavin/Vit B2, Niacin, Pantothenic acid, Vitamin B6 and Vitamin E are in mg. Vitamin B12 and Vitamin D are in mcg (for Vitamin D, 1mcg=40IU). Folate is in mcg_DFE (dietary folate equivalents) and Vitamin A in mcg_RAE (retinol activity equivalents)."
        '
        'FormNutrientInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 190)
        Me.Controls.Add(Me.LabelNutrientInformation)
        Me.Name = "FormNutrientInformation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nutrient Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelNutrientInformation As System.Windows.Forms.Label
End Class
