<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pause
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
        Me.Resumer = New System.Windows.Forms.Button()
        Me.Menuu = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Resumer
        '
        Me.Resumer.Location = New System.Drawing.Point(101, 50)
        Me.Resumer.Name = "Resumer"
        Me.Resumer.Size = New System.Drawing.Size(75, 23)
        Me.Resumer.TabIndex = 0
        Me.Resumer.Text = "Resume"
        Me.Resumer.UseVisualStyleBackColor = True
        '
        'Menuu
        '
        Me.Menuu.Location = New System.Drawing.Point(101, 95)
        Me.Menuu.Name = "Menuu"
        Me.Menuu.Size = New System.Drawing.Size(75, 23)
        Me.Menuu.TabIndex = 1
        Me.Menuu.Text = "Main Menu"
        Me.Menuu.UseVisualStyleBackColor = True
        '
        'Pause
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 168)
        Me.Controls.Add(Me.Menuu)
        Me.Controls.Add(Me.Resumer)
        Me.Name = "Pause"
        Me.Text = "Pause"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Resumer As System.Windows.Forms.Button
    Friend WithEvents Menuu As System.Windows.Forms.Button

End Class
