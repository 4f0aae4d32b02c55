<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConnecting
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
        Me.LabelConnecting = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelConnecting
        '
        Me.LabelConnecting.AutoSize = True
        Me.LabelConnecting.Location = New System.Drawing.Point(20, 30)
        Me.LabelConnecting.Name = "LabelConnecting"
        Me.LabelConnecting.Size = New System.Drawing.Size(260, 13)
        Me.LabelConnecting.TabIndex = 0
        Me.LabelConnecting.Text = "Loading your food and RDA data, please wait..."
        '
        'FormConnecting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.Controls.Add(Me.LabelConnecting)
        Me.Name = "FormConnecting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Naughty but Nice Diet"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelConnecting As System.Windows.Forms.Label
End Class
