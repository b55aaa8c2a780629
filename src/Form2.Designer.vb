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
        Me.VersionLabel2 = New System.Windows.Forms.Label
        Me.CloseButton2 = New System.Windows.Forms.Button
        Me.CopyrightLabel2 = New System.Windows.Forms.Label
        Me.DescriptionLabel2 = New System.Windows.Forms.Label
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel
        Me.TitleLabel2 = New System.Windows.Forms.Label
        Me.CompanyLabel2 = New System.Windows.Forms.Label
        Me.TrademarkLabel2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'VersionLabel2
        '
        Me.VersionLabel2.AutoSize = True
        Me.VersionLabel2.Location = New System.Drawing.Point(44, 74)
        Me.VersionLabel2.Name = "Label4"
        Me.VersionLabel2.Size = New System.Drawing.Size(111, 13)
        Me.VersionLabel2.TabIndex = 32
        Me.VersionLabel2.Text = "Checks the Processor"
        '
        'CloseButton2
        '
        Me.CloseButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton2.Location = New System.Drawing.Point(82, 110)
        Me.CloseButton2.Name = "Button1"
        Me.CloseButton2.Size = New System.Drawing.Size(35, 23)
        Me.CloseButton2.TabIndex = 31
        Me.CloseButton2.Text = "Close"
        Me.CloseButton2.UseVisualStyleBackColor = True
        '
        'CopyrightLabel2
        '
        Me.CopyrightLabel2.AutoSize = True
        Me.CopyrightLabel2.Location = New System.Drawing.Point(32, 57)
        Me.CopyrightLabel2.Name = "Label3"
        Me.CopyrightLabel2.Size = New System.Drawing.Size(39, 13)
        Me.CopyrightLabel2.TabIndex = 30
        Me.CopyrightLabel2.Text = "Label3"
        '
        'DescriptionLabel2
        '
        Me.DescriptionLabel2.AutoSize = True
        Me.DescriptionLabel2.Location = New System.Drawing.Point(74, 57)
        Me.DescriptionLabel2.Name = "Label2"
        Me.DescriptionLabel2.Size = New System.Drawing.Size(93, 13)
        Me.DescriptionLabel2.TabIndex = 29
        Me.DescriptionLabel2.Text = "Programmed By:"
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
        'TitleLabel2
        '
        Me.TitleLabel2.AutoSize = True
        Me.TitleLabel2.Location = New System.Drawing.Point(26, 4)
        Me.TitleLabel2.Name = "Label1"
        Me.TitleLabel2.Size = New System.Drawing.Size(147, 13)
        Me.TitleLabel2.TabIndex = 27
        Me.TitleLabel2.Text = "Processor (X32 or X64) Bulild"
        '
        'CompanyLabel2
        '
        Me.CompanyLabel2.AutoSize = True
        Me.CompanyLabel2.Location = New System.Drawing.Point(5, 91)
        Me.CompanyLabel2.Name = "Label5"
        Me.CompanyLabel2.Size = New System.Drawing.Size(188, 13)
        Me.CompanyLabel2.TabIndex = 33
        Me.CompanyLabel2.Text = "Copyright Text https://SolteVio.com"
        '
        'TrademarkLabel2
        '
        Me.TrademarkLabel2.AutoSize = True
        Me.TrademarkLabel2.Location = New System.Drawing.Point(-2, 41)
        Me.TrademarkLabel2.Name = "Label6"
        Me.TrademarkLabel2.Size = New System.Drawing.Size(203, 13)
        Me.TrademarkLabel2.TabIndex = 34
        Me.TrademarkLabel2.Text = "This program is 100% free to distribute, "
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(199, 136)
        Me.Controls.Add(Me.TrademarkLabel2)
        Me.Controls.Add(Me.CompanyLabel2)
        Me.Controls.Add(Me.VersionLabel2)
        Me.Controls.Add(Me.CloseButton2)
        Me.Controls.Add(Me.CopyrightLabel2)
        Me.Controls.Add(Me.DescriptionLabel2)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.TitleLabel2)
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
    Friend WithEvents VersionLabel2 As System.Windows.Forms.Label
    Friend WithEvents CloseButton2 As System.Windows.Forms.Button
    Friend WithEvents CopyrightLabel2 As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents WebsiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents CompanyLabel2 As System.Windows.Forms.Label
    Friend WithEvents TrademarkLabel2 As System.Windows.Forms.Label
End Class
