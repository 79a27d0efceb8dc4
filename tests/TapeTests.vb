''' <summary>
''' Drives the tape in this process through the program's default instances and the handlers
''' their Handles clauses wire: the pointer is moved under Xvfb and xdotool presses its button.
''' </summary>
Public Class TapeTests
    Implements IDisposable

    Private ReadOnly Forms As RENVENOR.My.MyProject.MyForms = RENVENOR.My.MyProject.Forms
    Private ReadOnly Tape As RENVENOR.Tape

    Public Sub New()
        ' Reading the default instance creates the tape form, and Show runs its load handlers; the
        ' pump then lets the X server deliver the window's events.
        Me.Tape = Forms.Tape
        Me.Tape.Show()
        Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next test builds
        ' fresh Tape, Out and info forms instead of reusing moved or resized ones.
        Forms.Tape = Nothing
        Forms.Out = Nothing
        Forms.info = Nothing
        Pump()
    End Sub

    <Fact>
    Public Sub LoadShowsTheReadout()
        Assert.True(Forms.Out.Visible)
        Assert.Equal("X: " & Me.Tape.Left, Forms.Out.XPosLabel.Text)
        Assert.Equal("Y: " & Me.Tape.Top, Forms.Out.YPosLabel.Text)
        ' The tape's starting size is 379 by 343.
        Assert.Equal("379w x 343h", Forms.Out.SizeLabel.Text)
        ' The height handle sits 24 pixels tall plus a 3 pixel margin above the bottom: 343 - 24 -
        ' 3 = 316.
        Assert.Equal(343 - 24 - 3, Me.Tape.HeightPanel.Top)
    End Sub

    <Fact>
    Public Sub MoveDragKeepsTheGrabOffset()
        Dim start = Me.Tape.Location
        Drag(Me.Tape.MovePanel, New Size(40, 30))
        ' Because the grab offset is kept, the form moves by exactly the pointer's offset, and Out
        ' follows it.
        Assert.Equal(start + New Size(40, 30), Me.Tape.Location)
        Assert.Equal("X: " & (start.X + 40), Forms.Out.XPosLabel.Text)
        Assert.Equal("Y: " & (start.Y + 30), Forms.Out.YPosLabel.Text)
    End Sub

    <Fact>
    Public Sub WidthDragPutsTheRightEdgeAtThePointer()
        Dim pointer = Drag(Me.Tape.WidthPanel, New Size(-60, 0))
        ' Releasing at grab.X - 60 makes the width equal to that screen X minus the form's left
        ' edge.
        Assert.Equal(pointer.X - Me.Tape.Left, Me.Tape.Width)
        Assert.Equal(Me.Tape.Width & "w x 343h", Forms.Out.SizeLabel.Text)
    End Sub

    <Fact>
    Public Sub HeightDragPutsTheBottomAtThePointer()
        Dim pointer = Drag(Me.Tape.HeightPanel, New Size(0, -100))
        Assert.Equal(pointer.Y - Me.Tape.Top, Me.Tape.Height)
        Assert.Equal(Me.Tape.Height - 24 - 3, Me.Tape.HeightPanel.Top)
        Assert.Equal("379w x " & Me.Tape.Height & "h", Forms.Out.SizeLabel.Text)
    End Sub

    <Fact>
    Public Sub ButtonsHighlightUnderThePointer()
        For Each handle In {Me.Tape.MovePanel, Me.Tape.WidthPanel, Me.Tape.HeightPanel}
            MoveTo(Centre(handle))
            Assert.Equal(Color.DarkBlue, handle.BackColor)
            MoveTo(Outside)
            Assert.Equal(Color.SteelBlue, handle.BackColor)
        Next
        ' The close button's panel, then its label, which colours the panel too.
        Dim panel = Me.Tape.EndButtonPanel
        ' Point (1, 1) is a corner of the panel outside the label; the label's centre checks that
        ' hovering the label also colours the panel.
        For Each spot In {panel.PointToScreen(New Point(1, 1)), Centre(Me.Tape.EndButtonLabel)}
            MoveTo(spot)
            Assert.Equal(Color.DarkRed, panel.BackColor)
            MoveTo(Outside)
            Assert.Equal(Color.Red, panel.BackColor)
        Next
    End Sub

    <Fact>
    Public Sub InfoShowsTheVersionAndOpensAgain()
        Dim version = "Version " & GetType(RENVENOR.Tape).Assembly.GetName().Version.ToString
        Click(Me.Tape.InfoPanel.PointToScreen(New Point(1, 1)))
        Assert.True(Forms.info.Visible)
        Assert.Equal(version, Forms.info.VersionLabel.Text)
        Click(Centre(Forms.info.DoneButton))
        ' Done must close the info form, not just hide it, so reopening needs a new instance.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is RENVENOR.info)
        Click(Centre(Me.Tape.InfoButtonLabel))
        Assert.True(Forms.info.Visible)
        Assert.Equal(version, Forms.info.VersionLabel.Text)
    End Sub

    ''' <summary>
    ''' The pointer is parked here between hover checks so that no handle stays highlighted.
    ''' </summary>
    Private Shared ReadOnly Outside As New Point(900, 700)

    ''' <summary>
    ''' Presses on the middle of a handle and lets go at an offset, which it returns; then the
    ''' pointer passes over the handle again, which must no longer drag.
    ''' </summary>
    Private Shared Function Drag(handle As Control, offset As Size) As Point
        Dim grab = Centre(handle)
        MoveTo(grab)
        Button("mousedown")
        MoveTo(grab + offset)
        Button("mouseup")
        ' This comes after the release, so if the handle still dragged, the form would follow this
        ' move and the caller's assertions would fail.
        MoveTo(Centre(handle) + New Size(3, 3))
        Return grab + offset
    End Function

    Private Shared Sub Click(p As Point)
        MoveTo(p)
        Button("click")
    End Sub

    Private Shared Function Centre(c As Control) As Point
        Return c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2))
    End Function

    Private Shared Sub MoveTo(p As Point)
        ' The pointer is moved directly, and only button presses go through xdotool, which acts
        ' wherever the pointer is.
        Cursor.Position = p
        Pump()
    End Sub

    Private Shared Sub Button(action As String)
        Xdotool.Run(action & " 1")
        Pump()
    End Sub

    Private Shared Sub Pump()
        ' Twenty rounds of DoEvents with 10 ms sleeps give about 200 ms for X events to arrive and
        ' be handled.
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub
End Class
