''' <summary>
''' A draggable, resizable window that reports its own screen position and size on the Out form.
''' Pressing the mouse on MovePanel, WidthPanel or HeightPanel sets that panel's drag flag,
''' MouseMove changes the window's location or size only while the flag is set, and MouseUp clears
''' it. topmdist and leftmdist are shared: a move drag and a resize drag each overwrite them when
''' they start. The Move and Resize handlers copy the new values into Out's labels, so Out must be
''' shown first, which Load does. The red end button stops the program, and the info controls open
''' the info form.
''' </summary>
Public Class Tape
    Private moving As Boolean
    Private topmdist, leftmdist As Integer
    Private WidthMoving As Boolean
    Private origwidth As Integer
    Private HeightMoving As Boolean

    Private Sub Tape_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Places the height grip 3 pixels above the bottom edge, e.g. Height 300 and grip height
        ' 10 give Top 287.
        HeightPanel.Top = Me.Height - HeightPanel.Height - 3
        ' Shown before any move or resize, so the Move and Resize handlers can write to its
        ' labels.
        Out.Show()
    End Sub

    ''' <summary>
    ''' The End statement stops the process at once, so no form closing events run.
    ''' </summary>
    Private Sub EndButtonLabel_Click(sender As Object, e As EventArgs) Handles EndButtonLabel.Click
        End
    End Sub

    Private Sub EndButtonPanel_Click(sender As Object, e As EventArgs) Handles EndButtonPanel.Click
        End
    End Sub

    Private Sub MovePanel_MouseDown(sender As Object, e As MouseEventArgs) Handles MovePanel.MouseDown
        moving = True
        ' Stores the cursor's offset from the window corner, e.g. cursor Y 500 with Top 420 gives
        ' 80, so the grab point stays under the cursor while dragging.
        topmdist = Windows.Forms.Cursor.Position.Y - Me.Top
        leftmdist = Windows.Forms.Cursor.Position.X - Me.Left
    End Sub

    Private Sub MovePanel_MouseEnter(sender As Object, e As EventArgs) Handles MovePanel.MouseEnter
        MovePanel.BackColor = Color.DarkBlue
    End Sub

    Private Sub MovePanel_MouseLeave(sender As Object, e As EventArgs) Handles MovePanel.MouseLeave
        MovePanel.BackColor = Color.SteelBlue
    End Sub

    Private Sub MovePanel_MouseMove(sender As Object, e As MouseEventArgs) Handles MovePanel.MouseMove
        If moving = True Then
            ' Continuing the example, cursor Y 600 gives Top 520, keeping the 80-pixel offset.
            Me.Top = Windows.Forms.Cursor.Position.Y - topmdist
            Me.Left = Windows.Forms.Cursor.Position.X - leftmdist
        End If
    End Sub

    Private Sub MovePanel_MouseUp(sender As Object, e As MouseEventArgs) Handles MovePanel.MouseUp
        moving = False
    End Sub

    Private Sub WidthPanel_MouseDown(sender As Object, e As MouseEventArgs) Handles WidthPanel.MouseDown
        WidthMoving = True
        leftmdist = Windows.Forms.Control.MousePosition.X - Me.Left
        origwidth = Me.Width
    End Sub

    Private Sub WidthPanel_MouseEnter(sender As Object, e As EventArgs) Handles WidthPanel.MouseEnter
        WidthPanel.BackColor = Color.DarkBlue
    End Sub

    Private Sub WidthPanel_MouseLeave(sender As Object, e As EventArgs) Handles WidthPanel.MouseLeave
        WidthPanel.BackColor = Color.SteelBlue
    End Sub

    Private Sub WidthPanel_MouseMove(sender As Object, e As MouseEventArgs) Handles WidthPanel.MouseMove
        If WidthMoving = True Then
            ' The right edge follows the cursor's screen X, e.g. Left 100 and cursor X 450 give
            ' Width 350.
            Me.Width = Windows.Forms.Control.MousePosition.X - Me.Left
        End If
    End Sub

    Private Sub WidthPanel_MouseUp(sender As Object, e As MouseEventArgs) Handles WidthPanel.MouseUp
        WidthMoving = False
    End Sub

    Private Sub HeightPanel_MouseDown(sender As Object, e As MouseEventArgs) Handles HeightPanel.MouseDown
        HeightMoving = True
        topmdist = Windows.Forms.Control.MousePosition.Y - Me.Top
    End Sub

    Private Sub HeightPanel_MouseEnter(sender As Object, e As EventArgs) Handles HeightPanel.MouseEnter
        HeightPanel.BackColor = Color.DarkBlue
    End Sub

    Private Sub HeightPanel_MouseLeave(sender As Object, e As EventArgs) Handles HeightPanel.MouseLeave
        HeightPanel.BackColor = Color.SteelBlue
    End Sub

    Private Sub HeightPanel_MouseMove(sender As Object, e As MouseEventArgs) Handles HeightPanel.MouseMove
        If HeightMoving = True Then
            ' The bottom edge follows the cursor's screen Y, so Height is the cursor Y minus Top.
            Me.Height = Windows.Forms.Control.MousePosition.Y - Me.Top
            ' Moves the grip back to 3 pixels above the new bottom edge, using the same formula as
            ' Load.
            HeightPanel.Top = Me.Height - HeightPanel.Height - 3
        End If
    End Sub

    Private Sub HeightPanel_MouseUp(sender As Object, e As MouseEventArgs) Handles HeightPanel.MouseUp
        HeightMoving = False
    End Sub

    Private Sub Tape_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' Each Top or Left change during a drag fires this handler, so the labels update live.
        Out.XPosLabel.Text = "X: " + Me.Left.ToString
        Out.YPosLabel.Text = "Y: " + Me.Top.ToString
    End Sub

    Private Sub Tape_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' For example, width 350 and height 300 give "350w x 300h".
        Out.SizeLabel.Text = Me.Width.ToString + "w x " + Me.Height.ToString + "h"
    End Sub

    Private Sub InfoButtonLabel_Click(sender As Object, e As EventArgs) Handles InfoButtonLabel.Click
        info.Show()
    End Sub

    Private Sub InfoPanel_Click(sender As Object, e As EventArgs) Handles InfoPanel.Click
        info.Show()
    End Sub

    Private Sub EndButtonPanel_MouseEnter(sender As Object, e As EventArgs) Handles EndButtonPanel.MouseEnter
        EndButtonPanel.BackColor = Color.DarkRed
    End Sub

    Private Sub EndButtonPanel_MouseLeave(sender As Object, e As EventArgs) Handles EndButtonPanel.MouseLeave
        EndButtonPanel.BackColor = Color.Red
    End Sub

    Private Sub EndButtonLabel_MouseEnter(sender As Object, e As EventArgs) Handles EndButtonLabel.MouseEnter
        ' Colors the panel, not the label, so the end button changes color the same way whether
        ' the pointer is over its label or its panel.
        EndButtonPanel.BackColor = Color.DarkRed
    End Sub

    Private Sub EndButtonLabel_MouseLeave(sender As Object, e As EventArgs) Handles EndButtonLabel.MouseLeave
        EndButtonPanel.BackColor = Color.Red
    End Sub
End Class
