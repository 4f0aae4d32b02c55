<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReset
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
        Me.LabelReset = New System.Windows.Forms.Label
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.FoodNbNDDataSetFormReset = New Naughty_but_Nice_Diet.FoodNbNDDataSetFormReset
        Me.FoodTableAdapter = New Naughty_but_Nice_Diet.FoodNbNDDataSetFormResetTableAdapters.FoodTableAdapter
        CType(Me.FoodNbNDDataSetFormReset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelReset
        '
        Me.LabelReset.Location = New System.Drawing.Point(12, 12)
        Me.LabelReset.Name = "LabelReset"
        Me.LabelReset.Size = New System.Drawing.Size(316, 40)
        Me.LabelReset.TabIndex = 0
        Me.LabelReset.Text = "Reset sets every food's minimum amount back to 0 and uses every food again (y). Close this window to change nothing."
        '
        'ButtonReset
        '
        Me.ButtonReset.Location = New System.Drawing.Point(128, 60)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(84, 23)
        Me.ButtonReset.TabIndex = 1
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'FoodNbNDDataSetFormReset
        '
        Me.FoodNbNDDataSetFormReset.DataSetName = "FoodNbNDDataSetFormReset"
        Me.FoodNbNDDataSetFormReset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FoodTableAdapter
        '
        Me.FoodTableAdapter.ClearBeforeFill = True
        '
        'FormReset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 95)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.LabelReset)
        Me.Name = "FormReset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reset"
        CType(Me.FoodNbNDDataSetFormReset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelReset As System.Windows.Forms.Label
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents FoodNbNDDataSetFormReset As Naughty_but_Nice_Diet.FoodNbNDDataSetFormReset
    Friend WithEvents FoodTableAdapter As Naughty_but_Nice_Diet.FoodNbNDDataSetFormResetTableAdapters.FoodTableAdapter
End Class
