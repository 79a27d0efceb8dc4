<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tape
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
        Me.RightHanger = New System.Windows.Forms.Panel()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.InfoButtonLabel = New System.Windows.Forms.Label()
        Me.HeightPanel = New System.Windows.Forms.Panel()
        Me.MovePanel = New System.Windows.Forms.Panel()
        Me.WidthPanel = New System.Windows.Forms.Panel()
        Me.EndButtonPanel = New System.Windows.Forms.Panel()
        Me.EndButtonLabel = New System.Windows.Forms.Label()
        Me.Center = New System.Windows.Forms.Panel()
        Me.RightHanger.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.EndButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RightHanger
        '
        Me.RightHanger.BackColor = System.Drawing.Color.LightPink
        Me.RightHanger.Controls.Add(Me.InfoPanel)
        Me.RightHanger.Controls.Add(Me.HeightPanel)
        Me.RightHanger.Controls.Add(Me.MovePanel)
        Me.RightHanger.Controls.Add(Me.WidthPanel)
        Me.RightHanger.Controls.Add(Me.EndButtonPanel)
        Me.RightHanger.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightHanger.Location = New System.Drawing.Point(349, 0)
        Me.RightHanger.Name = "RightHanger"
        Me.RightHanger.Size = New System.Drawing.Size(30, 343)
        Me.RightHanger.TabIndex = 1
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.InfoPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoPanel.Controls.Add(Me.InfoButtonLabel)
        Me.InfoPanel.Location = New System.Drawing.Point(3, 93)
        Me.InfoPanel.Name = "InfoPanel"
        Me.InfoPanel.Size = New System.Drawing.Size(24, 24)
        Me.InfoPanel.TabIndex = 3
        '
        'InfoButtonLabel
        '
        Me.InfoButtonLabel.AutoSize = True
        Me.InfoButtonLabel.Font = New System.Drawing.Font("Ubuntu", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoButtonLabel.ForeColor = System.Drawing.Color.White
        Me.InfoButtonLabel.Location = New System.Drawing.Point(7, 4)
        Me.InfoButtonLabel.Name = "InfoButtonLabel"
        Me.InfoButtonLabel.Size = New System.Drawing.Size(12, 17)
        Me.InfoButtonLabel.TabIndex = 4
        Me.InfoButtonLabel.Text = "i"
        '
        'HeightPanel
        '
        Me.HeightPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.HeightPanel.BackgroundImage = Global.RENVENOR.My.Resources.Resources.Move_UD
        Me.HeightPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HeightPanel.Location = New System.Drawing.Point(3, 123)
        Me.HeightPanel.Name = "HeightPanel"
        Me.HeightPanel.Size = New System.Drawing.Size(24, 24)
        Me.HeightPanel.TabIndex = 2
        '
        'MovePanel
        '
        Me.MovePanel.BackColor = System.Drawing.Color.SteelBlue
        Me.MovePanel.BackgroundImage = Global.RENVENOR.My.Resources.Resources.Move_4_Way
        Me.MovePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MovePanel.Location = New System.Drawing.Point(3, 33)
        Me.MovePanel.Name = "MovePanel"
        Me.MovePanel.Size = New System.Drawing.Size(24, 24)
        Me.MovePanel.TabIndex = 0
        '
        'WidthPanel
        '
        Me.WidthPanel.BackColor = System.Drawing.Color.SteelBlue
        Me.WidthPanel.BackgroundImage = Global.RENVENOR.My.Resources.Resources.Move_LR
        Me.WidthPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WidthPanel.Location = New System.Drawing.Point(3, 63)
        Me.WidthPanel.Name = "WidthPanel"
        Me.WidthPanel.Size = New System.Drawing.Size(24, 24)
        Me.WidthPanel.TabIndex = 1
        '
        'EndButtonPanel
        '
        Me.EndButtonPanel.BackColor = System.Drawing.Color.Red
        Me.EndButtonPanel.Controls.Add(Me.EndButtonLabel)
        Me.EndButtonPanel.Location = New System.Drawing.Point(3, 3)
        Me.EndButtonPanel.Name = "EndButtonPanel"
        Me.EndButtonPanel.Size = New System.Drawing.Size(24, 24)
        Me.EndButtonPanel.TabIndex = 0
        '
        'EndButtonLabel
        '
        Me.EndButtonLabel.AutoSize = True
        Me.EndButtonLabel.Font = New System.Drawing.Font("Ubuntu", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButtonLabel.ForeColor = System.Drawing.Color.White
        Me.EndButtonLabel.Location = New System.Drawing.Point(4, 3)
        Me.EndButtonLabel.Name = "EndButtonLabel"
        Me.EndButtonLabel.Size = New System.Drawing.Size(17, 17)
        Me.EndButtonLabel.TabIndex = 0
        Me.EndButtonLabel.Text = "X"
        '
        'Center
        '
        Me.Center.BackColor = System.Drawing.Color.LightPink
        Me.Center.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Center.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Center.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Center.Location = New System.Drawing.Point(0, 0)
        Me.Center.Name = "Center"
        Me.Center.Size = New System.Drawing.Size(349, 343)
        Me.Center.TabIndex = 2
        '
        'Tape
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 343)
        Me.Controls.Add(Me.Center)
        Me.Controls.Add(Me.RightHanger)
        Me.Font = New System.Drawing.Font("Ubuntu", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Tape"
        Me.Text = "Measuring Tape"
        Me.TransparencyKey = System.Drawing.Color.LightPink
        Me.RightHanger.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        Me.InfoPanel.PerformLayout()
        Me.EndButtonPanel.ResumeLayout(False)
        Me.EndButtonPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RightHanger As System.Windows.Forms.Panel
    Friend WithEvents Center As System.Windows.Forms.Panel
    Friend WithEvents EndButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents EndButtonLabel As System.Windows.Forms.Label
    Friend WithEvents MovePanel As System.Windows.Forms.Panel
    Friend WithEvents WidthPanel As System.Windows.Forms.Panel
    Friend WithEvents HeightPanel As System.Windows.Forms.Panel
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents InfoButtonLabel As System.Windows.Forms.Label
End Class
