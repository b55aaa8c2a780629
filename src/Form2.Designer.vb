<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.CloseButton = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ProgrammedByLabel = New System.Windows.Forms.Label
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.CopyrightLabel = New System.Windows.Forms.Label
        Me.DistributionLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(44, 74)
        Me.DescriptionLabel.Name = "Label4"
        Me.DescriptionLabel.Size = New System.Drawing.Size(111, 13)
        Me.DescriptionLabel.TabIndex = 32
        Me.DescriptionLabel.Text = "Checks the Processor"
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(82, 110)
        Me.CloseButton.Name = "Button1"
        Me.CloseButton.Size = New System.Drawing.Size(35, 23)
        Me.CloseButton.TabIndex = 31
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Label3"
        '
        'ProgrammedByLabel
        '
        Me.ProgrammedByLabel.AutoSize = True
        Me.ProgrammedByLabel.Location = New System.Drawing.Point(74, 57)
        Me.ProgrammedByLabel.Name = "Label2"
        Me.ProgrammedByLabel.Size = New System.Drawing.Size(93, 13)
        Me.ProgrammedByLabel.TabIndex = 29
        Me.ProgrammedByLabel.Text = "Programmed By:"
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.Location = New System.Drawing.Point(47, 22)
        Me.WebsiteLink.Name = "LinkLabel1"
        Me.WebsiteLink.Size = New System.Drawing.Size(104, 13)
        Me.WebsiteLink.TabIndex = 28
        Me.WebsiteLink.TabStop = True
        Me.WebsiteLink.Text = "Go to SolteVio.com"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(26, 4)
        Me.TitleLabel.Name = "Label1"
        Me.TitleLabel.Size = New System.Drawing.Size(147, 13)
        Me.TitleLabel.TabIndex = 27
        Me.TitleLabel.Text = "Processor (X32 or X64) Bulild"
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.AutoSize = True
        Me.CopyrightLabel.Location = New System.Drawing.Point(5, 91)
        Me.CopyrightLabel.Name = "Label5"
        Me.CopyrightLabel.Size = New System.Drawing.Size(188, 13)
        Me.CopyrightLabel.TabIndex = 33
        Me.CopyrightLabel.Text = "Copyright Text https://SolteVio.com"
        '
        'DistributionLabel
        '
        Me.DistributionLabel.AutoSize = True
        Me.DistributionLabel.Location = New System.Drawing.Point(-2, 41)
        Me.DistributionLabel.Name = "Label6"
        Me.DistributionLabel.Size = New System.Drawing.Size(203, 13)
        Me.DistributionLabel.TabIndex = 34
        Me.DistributionLabel.Text = "This program is 100% free to distribute, "
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(199, 136)
        Me.Controls.Add(Me.DistributionLabel)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ProgrammedByLabel)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.TitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(205, 160)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(205, 160)
        Me.Name = "Form2"
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgrammedByLabel As System.Windows.Forms.Label
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
    Friend WithEvents DistributionLabel As System.Windows.Forms.Label
End Class
