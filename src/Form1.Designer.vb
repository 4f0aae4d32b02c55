<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.ButtonFoodDB = New System.Windows.Forms.Button
        Me.ButtonProduceDiet = New System.Windows.Forms.Button
        Me.LinkLabelUpgrade = New System.Windows.Forms.LinkLabel
        Me.LabelUpgrade = New System.Windows.Forms.Label
        Me.ButtonRecNum = New System.Windows.Forms.Button
        Me.TextBoxReceiptNumber = New System.Windows.Forms.TextBox
        Me.LabelReceiptNumber = New System.Windows.Forms.Label
        Me.LabelClose = New System.Windows.Forms.Label
        Me.LinkLabelHomePage = New System.Windows.Forms.LinkLabel
        Me.LinkLabelContribute = New System.Windows.Forms.LinkLabel
        Me.LabelContribute = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonRDA = New System.Windows.Forms.Button
        Me.TimerWeekTime = New System.Windows.Forms.Timer(Me.components)
        Me.TimerError = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.FoodDataSetForm1 = New Naughty_but_Nice_Diet.FoodDataSetForm1
        Me.RDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RDATableAdapter = New Naughty_but_Nice_Diet.FoodDataSetForm1TableAdapters.RDATableAdapter
        Me.FoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FoodTableAdapter = New Naughty_but_Nice_Diet.FoodDataSetForm1TableAdapters.FoodTableAdapter
        CType(Me.FoodDataSetForm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonFoodDB
        '
        Me.ButtonFoodDB.AutoSize = True
        Me.ButtonFoodDB.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonFoodDB.Location = New System.Drawing.Point(156, 83)
        Me.ButtonFoodDB.Name = "ButtonFoodDB"
        Me.ButtonFoodDB.Size = New System.Drawing.Size(67, 23)
        Me.ButtonFoodDB.TabIndex = 1
        Me.ButtonFoodDB.Text = "Food Data"
        Me.ButtonFoodDB.UseVisualStyleBackColor = True
        '
        'ButtonProduceDiet
        '
        Me.ButtonProduceDiet.AutoSize = True
        Me.ButtonProduceDiet.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonProduceDiet.Location = New System.Drawing.Point(150, 141)
        Me.ButtonProduceDiet.Name = "ButtonProduceDiet"
        Me.ButtonProduceDiet.Size = New System.Drawing.Size(79, 23)
        Me.ButtonProduceDiet.TabIndex = 3
        Me.ButtonProduceDiet.Text = "Produce Diet"
        Me.ButtonProduceDiet.UseVisualStyleBackColor = True
        '
        'LinkLabelUpgrade
        '
        Me.LinkLabelUpgrade.AutoSize = True
        Me.LinkLabelUpgrade.Location = New System.Drawing.Point(257, 129)
        Me.LinkLabelUpgrade.Name = "LinkLabelUpgrade"
        Me.LinkLabelUpgrade.Size = New System.Drawing.Size(28, 13)
        Me.LinkLabelUpgrade.TabIndex = 7
        Me.LinkLabelUpgrade.TabStop = True
        Me.LinkLabelUpgrade.Text = "here"
        Me.LinkLabelUpgrade.Visible = False
        '
        'LabelUpgrade
        '
        Me.LabelUpgrade.AutoSize = True
        Me.LabelUpgrade.Location = New System.Drawing.Point(94, 129)
        Me.LabelUpgrade.Name = "LabelUpgrade"
        Me.LabelUpgrade.Size = New System.Drawing.Size(157, 13)
        Me.LabelUpgrade.TabIndex = 6
        Me.LabelUpgrade.Text = "To get the latest upgrade:- click"
        Me.LabelUpgrade.Visible = False
        '
        'ButtonRecNum
        '
        Me.ButtonRecNum.AutoSize = True
        Me.ButtonRecNum.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonRecNum.Location = New System.Drawing.Point(300, 117)
        Me.ButtonRecNum.Name = "ButtonRecNum"
        Me.ButtonRecNum.Size = New System.Drawing.Size(42, 23)
        Me.ButtonRecNum.TabIndex = 10
        Me.ButtonRecNum.Text = "Enter"
        Me.ButtonRecNum.UseVisualStyleBackColor = True
        Me.ButtonRecNum.Visible = False
        '
        'TextBoxReceiptNumber
        '
        Me.TextBoxReceiptNumber.Location = New System.Drawing.Point(105, 119)
        Me.TextBoxReceiptNumber.Name = "TextBoxReceiptNumber"
        Me.TextBoxReceiptNumber.Size = New System.Drawing.Size(195, 20)
        Me.TextBoxReceiptNumber.TabIndex = 9
        Me.TextBoxReceiptNumber.Visible = False
        '
        'LabelReceiptNumber
        '
        Me.LabelReceiptNumber.AutoSize = True
        Me.LabelReceiptNumber.Location = New System.Drawing.Point(37, 122)
        Me.LabelReceiptNumber.Name = "LabelReceiptNumber"
        Me.LabelReceiptNumber.Size = New System.Drawing.Size(68, 13)
        Me.LabelReceiptNumber.TabIndex = 8
        Me.LabelReceiptNumber.Text = "Product Key:"
        Me.LabelReceiptNumber.Visible = False
        '
        'LabelClose
        '
        Me.LabelClose.AutoSize = True
        Me.LabelClose.Location = New System.Drawing.Point(85, 199)
        Me.LabelClose.Name = "LabelClose"
        Me.LabelClose.Size = New System.Drawing.Size(208, 13)
        Me.LabelClose.TabIndex = 5
        Me.LabelClose.Text = "When finished click 'Close' to save all data"
        '
        'LinkLabelHomePage
        '
        Me.LinkLabelHomePage.AutoSize = True
        Me.LinkLabelHomePage.Location = New System.Drawing.Point(163, 268)
        Me.LinkLabelHomePage.Name = "LinkLabelHomePage"
        Me.LinkLabelHomePage.Size = New System.Drawing.Size(46, 13)
        Me.LinkLabelHomePage.TabIndex = 13
        Me.LinkLabelHomePage.TabStop = True
        Me.LinkLabelHomePage.Text = "Website"
        '
        'LinkLabelContribute
        '
        Me.LinkLabelContribute.AutoSize = True
        Me.LinkLabelContribute.Location = New System.Drawing.Point(324, 246)
        Me.LinkLabelContribute.Name = "LinkLabelContribute"
        Me.LinkLabelContribute.Size = New System.Drawing.Size(28, 13)
        Me.LinkLabelContribute.TabIndex = 12
        Me.LinkLabelContribute.TabStop = True
        Me.LinkLabelContribute.Text = "here"
        '
        'LabelContribute
        '
        Me.LabelContribute.AutoSize = True
        Me.LabelContribute.Location = New System.Drawing.Point(21, 246)
        Me.LabelContribute.Name = "LabelContribute"
        Me.LabelContribute.Size = New System.Drawing.Size(297, 13)
        Me.LabelContribute.TabIndex = 11
        Me.LabelContribute.Text = "To contribute to the maintenance costs of this software:- click"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Alba Super", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(88, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The 'Naughty but Nice' Diet"
        '
        'ButtonRDA
        '
        Me.ButtonRDA.AutoSize = True
        Me.ButtonRDA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonRDA.Location = New System.Drawing.Point(169, 112)
        Me.ButtonRDA.Name = "ButtonRDA"
        Me.ButtonRDA.Size = New System.Drawing.Size(40, 23)
        Me.ButtonRDA.TabIndex = 2
        Me.ButtonRDA.Text = "RDA"
        Me.ButtonRDA.UseVisualStyleBackColor = True
        '
        'ButtonReset
        '
        Me.ButtonReset.AutoSize = True
        Me.ButtonReset.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonReset.Location = New System.Drawing.Point(167, 170)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(45, 23)
        Me.ButtonReset.TabIndex = 4
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'FoodDataSetForm1
        '
        Me.FoodDataSetForm1.DataSetName = "FoodDataSetForm1"
        Me.FoodDataSetForm1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RDABindingSource
        '
        Me.RDABindingSource.DataMember = "RDA"
        Me.RDABindingSource.DataSource = Me.FoodDataSetForm1
        '
        'RDATableAdapter
        '
        Me.RDATableAdapter.ClearBeforeFill = True
        '
        'FoodBindingSource
        '
        Me.FoodBindingSource.DataMember = "Food"
        Me.FoodBindingSource.DataSource = Me.FoodDataSetForm1
        '
        'FoodTableAdapter
        '
        Me.FoodTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(378, 310)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonRDA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabelHomePage)
        Me.Controls.Add(Me.LinkLabelContribute)
        Me.Controls.Add(Me.LabelContribute)
        Me.Controls.Add(Me.LabelClose)
        Me.Controls.Add(Me.ButtonRecNum)
        Me.Controls.Add(Me.TextBoxReceiptNumber)
        Me.Controls.Add(Me.LabelReceiptNumber)
        Me.Controls.Add(Me.LinkLabelUpgrade)
        Me.Controls.Add(Me.LabelUpgrade)
        Me.Controls.Add(Me.ButtonProduceDiet)
        Me.Controls.Add(Me.ButtonFoodDB)
        Me.Name = "Form1"
        Me.Text = "'Naughty but Nice' Diet"
        CType(Me.FoodDataSetForm1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonFoodDB As System.Windows.Forms.Button
    Friend WithEvents ButtonProduceDiet As System.Windows.Forms.Button
    Friend WithEvents LinkLabelUpgrade As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelUpgrade As System.Windows.Forms.Label
    Friend WithEvents ButtonRecNum As System.Windows.Forms.Button
    Friend WithEvents TextBoxReceiptNumber As System.Windows.Forms.TextBox
    Friend WithEvents LabelReceiptNumber As System.Windows.Forms.Label
    Friend WithEvents LabelClose As System.Windows.Forms.Label
    Friend WithEvents LinkLabelHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelContribute As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelContribute As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonRDA As System.Windows.Forms.Button
    Friend WithEvents FoodDataSetForm1 As Naughty_but_Nice_Diet.FoodDataSetForm1
    Friend WithEvents RDABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RDATableAdapter As Naughty_but_Nice_Diet.FoodDataSetForm1TableAdapters.RDATableAdapter
    Friend WithEvents TimerWeekTime As System.Windows.Forms.Timer
    Friend WithEvents TimerError As System.Windows.Forms.Timer
    Friend WithEvents FoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FoodTableAdapter As Naughty_but_Nice_Diet.FoodDataSetForm1TableAdapters.FoodTableAdapter
    Friend WithEvents ButtonReset As System.Windows.Forms.Button

End Class
