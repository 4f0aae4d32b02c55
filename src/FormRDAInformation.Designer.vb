<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRDAInformation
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
        Me.LabelRDAInformation = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelRDAInformation
        '
        Me.LabelRDAInformation.AutoSize = False
        Me.LabelRDAInformation.Location = New System.Drawing.Point(12, 12)
        Me.LabelRDAInformation.Name = "LabelRDAInformation"
        Me.LabelRDAInformation.Size = New System.Drawing.Size(396, 96)
        Me.LabelRDAInformation.TabIndex = 0
        Me.LabelRDAInformation.Text = "The row holds one person type's recommended daily allowance: the amount of each nutrient that a person of that type should have each day, in the units that the labels show (kcal, g, mg, mcg, mcg_DFE, mcg_RAE). Produce Diet looks for food amounts that give at least these amounts."
        '
        'FormRDAInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 120)
        Me.Controls.Add(Me.LabelRDAInformation)
        Me.Name = "FormRDAInformation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RDA Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelRDAInformation As System.Windows.Forms.Label
End Class
