<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Me.Starter = New System.Windows.Forms.Button()
        Me.Lead = New System.Windows.Forms.Button()
        Me.Closer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Starter
        '
        Me.Starter.Location = New System.Drawing.Point(101, 78)
        Me.Starter.Name = "Starter"
        Me.Starter.Size = New System.Drawing.Size(75, 23)
        Me.Starter.TabIndex = 0
        Me.Starter.Text = "Start Game"
        Me.Starter.UseVisualStyleBackColor = True
        '
        'Lead
        '
        Me.Lead.Location = New System.Drawing.Point(101, 122)
        Me.Lead.Name = "Lead"
        Me.Lead.Size = New System.Drawing.Size(75, 23)
        Me.Lead.TabIndex = 1
        Me.Lead.Text = "Leaderboard"
        Me.Lead.UseVisualStyleBackColor = True
        '
        'Closer
        '
        Me.Closer.Location = New System.Drawing.Point(101, 167)
        Me.Closer.Name = "Closer"
        Me.Closer.Size = New System.Drawing.Size(75, 23)
        Me.Closer.TabIndex = 2
        Me.Closer.Text = "Exit"
        Me.Closer.UseVisualStyleBackColor = True
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.Closer)
        Me.Controls.Add(Me.Lead)
        Me.Controls.Add(Me.Starter)
        Me.MaximumSize = New System.Drawing.Size(300, 300)
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "MainMenu"
        Me.Text = "Main Menu"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Starter As System.Windows.Forms.Button
    Friend WithEvents Lead As System.Windows.Forms.Button
    Friend WithEvents Closer As System.Windows.Forms.Button

End Class
