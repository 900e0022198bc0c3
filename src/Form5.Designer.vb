<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.mainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.DISCLAIM = New System.Windows.Forms.TextBox
        Me.disclaimerTitleLabel = New System.Windows.Forms.Label
        Me.agreeButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'DISCLAIM
        '
        Me.DISCLAIM.Location = New System.Drawing.Point(64, 132)
        Me.DISCLAIM.Multiline = True
        Me.DISCLAIM.Name = "DISCLAIM"
        Me.DISCLAIM.ReadOnly = True
        Me.DISCLAIM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DISCLAIM.Size = New System.Drawing.Size(380, 84)
        Me.DISCLAIM.TabIndex = 0
        '
        'disclaimerTitleLabel
        '
        Me.disclaimerTitleLabel.AutoSize = True
        Me.disclaimerTitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.disclaimerTitleLabel.Location = New System.Drawing.Point(132, 100)
        Me.disclaimerTitleLabel.Name = "disclaimerTitleLabel"
        Me.disclaimerTitleLabel.Size = New System.Drawing.Size(251, 20)
        Me.disclaimerTitleLabel.TabIndex = 24
        Me.disclaimerTitleLabel.Text = "License and Disclaimer Statement"
        '
        'agreeButton
        '
        Me.agreeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agreeButton.Location = New System.Drawing.Point(188, 228)
        Me.agreeButton.Name = "agreeButton"
        Me.agreeButton.Size = New System.Drawing.Size(152, 24)
        Me.agreeButton.TabIndex = 25
        Me.agreeButton.Text = "I Agree"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(84, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(349, 24)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Welcome to KlikTray for Windows"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(92, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(315, 19)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "The easy way to store your favorite links"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(498, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.agreeButton)
        Me.Controls.Add(Me.disclaimerTitleLabel)
        Me.Controls.Add(Me.DISCLAIM)
        Me.MaximizeBox = False
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.Text = "KlikTray"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DISCLAIM As System.Windows.Forms.TextBox
    Friend WithEvents disclaimerTitleLabel As System.Windows.Forms.Label
    Friend WithEvents agreeButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
