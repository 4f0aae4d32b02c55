<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMinValue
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
        Me.LabelMinValue = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelMinValue
        '
        Me.LabelMinValue.AutoSize = False
        Me.LabelMinValue.Location = New System.Drawing.Point(12, 12)
        Me.LabelMinValue.Name = "LabelMinValue"
        Me.LabelMinValue.Size = New System.Drawing.Size(396, 126)
        Me.LabelMinValue.TabIndex = 0
        Me.LabelMinValue.Text = "Minimum amount: the least of this food that the diet must hold. Maximum amount: the most of this food that the diet may hold. Both count the food's own quantity, as its name states: an amount of 2 for 'Egg, 1 large' is two eggs." & vbCrLf & vbCrLf & "Produce Diet keeps each food's amount between the two, so a food whose maximum is 0 is left out."
        '
        'FormMinValue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 150)
        Me.Controls.Add(Me.LabelMinValue)
        Me.Name = "FormMinValue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Minimum and Maximum Amounts"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelMinValue As System.Windows.Forms.Label
End Class
