<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info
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
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.AuthorInfo = New System.Windows.Forms.Label()
        Me.DoneButton = New System.Windows.Forms.Button()
        Me.DedicationLabel = New System.Windows.Forms.Label()
        Me.LicenseButton = New System.Windows.Forms.Button()
        Me.SFButton = New System.Windows.Forms.Button()
        Me.HelpLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font("Ubuntu", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(12, 9)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Size = New System.Drawing.Size(85, 29)
        Me.HeaderLabel.TabIndex = 0
        Me.HeaderLabel.Text = "RENVENOR!"
        '
        'VersionLabel
        '
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Location = New System.Drawing.Point(14, 38)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(161, 17)
        Me.VersionLabel.TabIndex = 1
        Me.VersionLabel.Text = "Version info not available"
        '
        'AuthorInfo
        '
        Me.AuthorInfo.AutoSize = True
        Me.AuthorInfo.Location = New System.Drawing.Point(14, 74)
        Me.AuthorInfo.Name = "AuthorInfo"
        Me.AuthorInfo.Size = New System.Drawing.Size(217, 17)
        Me.AuthorInfo.TabIndex = 2
        Me.AuthorInfo.Text = "Made in 2013 by Alex Morgan"
        '
        'DoneButton
        '
        Me.DoneButton.Location = New System.Drawing.Point(12, 218)
        Me.DoneButton.Name = "DoneButton"
        Me.DoneButton.Size = New System.Drawing.Size(220, 30)
        Me.DoneButton.TabIndex = 6
        Me.DoneButton.Text = "Done"
        Me.DoneButton.UseVisualStyleBackColor = True
        '
        'DedicationLabel
        '
        Me.DedicationLabel.AutoSize = True
        Me.DedicationLabel.Location = New System.Drawing.Point(14, 159)
        Me.DedicationLabel.Name = "DedicationLabel"
        Me.DedicationLabel.Size = New System.Drawing.Size(490, 17)
        Me.DedicationLabel.TabIndex = 7
        Me.DedicationLabel.Text = "In loving memory of Chris Palmer, he was young, spunky, egregious, and beautiful."
        '
        'LicenseButton
        '
        Me.LicenseButton.Location = New System.Drawing.Point(395, 218)
        Me.LicenseButton.Name = "LicenseButton"
        Me.LicenseButton.Size = New System.Drawing.Size(108, 30)
        Me.LicenseButton.TabIndex = 8
        Me.LicenseButton.Text = "View License"
        Me.LicenseButton.UseVisualStyleBackColor = True
        '
        'SFButton
        '
        Me.SFButton.Location = New System.Drawing.Point(238, 218)
        Me.SFButton.Name = "SFButton"
        Me.SFButton.Size = New System.Drawing.Size(151, 30)
        Me.SFButton.TabIndex = 10
        Me.SFButton.Text = "sampledev on SourceForge"
        Me.SFButton.UseVisualStyleBackColor = True
        '
        'HelpLabel
        '
        Me.HelpLabel.Location = New System.Drawing.Point(14, 105)
        Me.HelpLabel.Name = "HelpLabel"
        Me.HelpLabel.Size = New System.Drawing.Size(489, 40)
        Me.HelpLabel.TabIndex = 11
        Me.HelpLabel.Text = "This application is provided with no support or warranty, but FAQs and documentati" & _
    "on can be found on the project's SourceForge page."
        '
        'info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 260)
        Me.Controls.Add(Me.HelpLabel)
        Me.Controls.Add(Me.SFButton)
        Me.Controls.Add(Me.LicenseButton)
        Me.Controls.Add(Me.DedicationLabel)
        Me.Controls.Add(Me.DoneButton)
        Me.Controls.Add(Me.AuthorInfo)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Font = New System.Drawing.Font("Ubuntu", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About RENVENOR!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents AuthorInfo As System.Windows.Forms.Label
    Friend WithEvents DoneButton As System.Windows.Forms.Button
    Friend WithEvents DedicationLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseButton As System.Windows.Forms.Button
    Friend WithEvents SFButton As System.Windows.Forms.Button
    Friend WithEvents HelpLabel As System.Windows.Forms.Label
End Class
