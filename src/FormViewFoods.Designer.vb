<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormViewFoods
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
        Me.FoodAmountDataGridView = New System.Windows.Forms.DataGridView
        Me.LabelGreen = New System.Windows.Forms.Label
        Me.LabelRed = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FoodAmountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FoodDataSetFormViewFoods = New Naughty_but_Nice_Diet.FoodDataSetFormViewFoods
        Me.FoodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FoodTableAdapter = New Naughty_but_Nice_Diet.FoodDataSetFormViewFoodsTableAdapters.FoodTableAdapter
        Me.FoodAmountTableAdapter = New Naughty_but_Nice_Diet.FoodDataSetFormViewFoodsTableAdapters.FoodAmountTableAdapter
        CType(Me.FoodAmountDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodAmountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodDataSetFormViewFoods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FoodAmountDataGridView
        '
        Me.FoodAmountDataGridView.AllowUserToAddRows = False
        Me.FoodAmountDataGridView.AllowUserToDeleteRows = False
        Me.FoodAmountDataGridView.AutoGenerateColumns = False
        Me.FoodAmountDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FoodAmountDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.FoodAmountDataGridView.DataSource = Me.FoodAmountBindingSource
        Me.FoodAmountDataGridView.Location = New System.Drawing.Point(47, 41)
        Me.FoodAmountDataGridView.Name = "FoodAmountDataGridView"
        Me.FoodAmountDataGridView.ReadOnly = True
        Me.FoodAmountDataGridView.Size = New System.Drawing.Size(260, 220)
        Me.FoodAmountDataGridView.TabIndex = 0
        '
        'LabelGreen
        '
        Me.LabelGreen.AutoSize = True
        Me.LabelGreen.ForeColor = System.Drawing.Color.LimeGreen
        Me.LabelGreen.Location = New System.Drawing.Point(51, 264)
        Me.LabelGreen.Name = "LabelGreen"
        Me.LabelGreen.Size = New System.Drawing.Size(252, 13)
        Me.LabelGreen.TabIndex = 1
        Me.LabelGreen.Text = "Amounts in green are more than their minimum value"
        Me.LabelGreen.Visible = False
        '
        'LabelRed
        '
        Me.LabelRed.AutoSize = True
        Me.LabelRed.ForeColor = System.Drawing.Color.Red
        Me.LabelRed.Location = New System.Drawing.Point(75, 277)
        Me.LabelRed.Name = "LabelRed"
        Me.LabelRed.Size = New System.Drawing.Size(205, 13)
        Me.LabelRed.TabIndex = 2
        Me.LabelRed.Text = "Amounts in red are at their maximum value"
        Me.LabelRed.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Food"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Food"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Amount"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'FoodAmountBindingSource
        '
        Me.FoodAmountBindingSource.DataMember = "FoodAmount"
        Me.FoodAmountBindingSource.DataSource = Me.FoodDataSetFormViewFoods
        '
        'FoodDataSetFormViewFoods
        '
        Me.FoodDataSetFormViewFoods.DataSetName = "FoodDataSetFormViewFoods"
        Me.FoodDataSetFormViewFoods.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FoodBindingSource
        '
        Me.FoodBindingSource.DataMember = "Food"
        Me.FoodBindingSource.DataSource = Me.FoodDataSetFormViewFoods
        Me.FoodBindingSource.Sort = ""
        '
        'FoodTableAdapter
        '
        Me.FoodTableAdapter.ClearBeforeFill = True
        '
        'FoodAmountTableAdapter
        '
        Me.FoodAmountTableAdapter.ClearBeforeFill = True
        '
        'FormViewFoods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 319)
        Me.Controls.Add(Me.LabelRed)
        Me.Controls.Add(Me.LabelGreen)
        Me.Controls.Add(Me.FoodAmountDataGridView)
        Me.Name = "FormViewFoods"
        Me.Text = "Daily Food Amounts for Diet"
        CType(Me.FoodAmountDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodAmountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodDataSetFormViewFoods, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FoodAmountBindingSource.Sort = "Food"
        CType(Me.FoodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FoodDataSetFormViewFoods As Naughty_but_Nice_Diet.FoodDataSetFormViewFoods
    Friend WithEvents FoodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FoodTableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormViewFoodsTableAdapters.FoodTableAdapter
    Friend WithEvents FoodAmountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FoodAmountTableAdapter As Naughty_but_Nice_Diet.FoodDataSetFormViewFoodsTableAdapters.FoodAmountTableAdapter
    Friend WithEvents FoodAmountDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelGreen As System.Windows.Forms.Label
    Friend WithEvents LabelRed As System.Windows.Forms.Label
End Class
