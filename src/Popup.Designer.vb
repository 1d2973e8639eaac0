<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Popup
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.leave = New System.Windows.Forms.Button()
        Me.stay = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(45, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Something's here..."
        '
        'leave
        '
        Me.leave.Location = New System.Drawing.Point(23, 80)
        Me.leave.Name = "leave"
        Me.leave.Size = New System.Drawing.Size(75, 23)
        Me.leave.TabIndex = 1
        Me.leave.Text = "Check it out"
        Me.leave.UseVisualStyleBackColor = True
        '
        'stay
        '
        Me.stay.Location = New System.Drawing.Point(117, 80)
        Me.stay.Name = "stay"
        Me.stay.Size = New System.Drawing.Size(75, 23)
        Me.stay.TabIndex = 2
        Me.stay.Text = "Don't"
        Me.stay.UseVisualStyleBackColor = True
        '
        'Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 118)
        Me.Controls.Add(Me.stay)
        Me.Controls.Add(Me.leave)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Popup"
        Me.Text = "Oh?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents leave As Button
    Friend WithEvents stay As Button
End Class
