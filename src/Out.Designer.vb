<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Out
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
        Me.XPosLabel = New System.Windows.Forms.Label()
        Me.YPosLabel = New System.Windows.Forms.Label()
        Me.SizeLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'XPosLabel
        '
        Me.XPosLabel.AutoSize = True
        Me.XPosLabel.Location = New System.Drawing.Point(2, 3)
        Me.XPosLabel.Name = "XPosLabel"
        Me.XPosLabel.Size = New System.Drawing.Size(18, 17)
        Me.XPosLabel.TabIndex = 0
        Me.XPosLabel.Text = "X:"
        '
        'YPosLabel
        '
        Me.YPosLabel.AutoSize = True
        Me.YPosLabel.Location = New System.Drawing.Point(91, 3)
        Me.YPosLabel.Name = "YPosLabel"
        Me.YPosLabel.Size = New System.Drawing.Size(18, 17)
        Me.YPosLabel.TabIndex = 1
        Me.YPosLabel.Text = "Y:"
        '
        'SizeLabel
        '
        Me.SizeLabel.AutoSize = True
        Me.SizeLabel.Location = New System.Drawing.Point(2, 20)
        Me.SizeLabel.Name = "SizeLabel"
        Me.SizeLabel.Size = New System.Drawing.Size(52, 17)
        Me.SizeLabel.TabIndex = 2
        Me.SizeLabel.Text = "0w x 0h"
        '
        'Out
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(166, 40)
        Me.ControlBox = False
        Me.Controls.Add(Me.SizeLabel)
        Me.Controls.Add(Me.YPosLabel)
        Me.Controls.Add(Me.XPosLabel)
        Me.Font = New System.Drawing.Font("Ubuntu", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(2, 2)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Out"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RENVENOR!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XPosLabel As System.Windows.Forms.Label
    Friend WithEvents YPosLabel As System.Windows.Forms.Label
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
End Class
