''' <summary>
''' Starts the built program as a user would, in a child process on the same display, since the
''' close button's End would end this runner too.
''' </summary>
Public Class StartTests

    ' The close button's label, and a corner of its panel outside the label, in the tape window.
    <Theory>
    <InlineData(364, 14)>
    <InlineData(353, 4)>
    Public Sub StartsAndTheCloseButtonEndsIt(x As Integer, y As Integer)
        Dim program = Process.Start("mono", """" & GetType(RENVENOR.Tape).Assembly.Location & """")
        Try
            Dim tape = Xdotool.Run("search --sync --name ""^Measuring Tape$""").Trim
            Assert.NotEmpty(Xdotool.Run("search --sync --name ""^RENVENOR!$""").Trim)
            Xdotool.Run("mousemove --window " & tape & " " & x & " " & y & " click 1")
            Assert.True(program.WaitForExit(10000))
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class

''' <summary>Runs xdotool on this display and returns what it prints, or stops it after 20 s.</summary>
Public Module Xdotool
    Public Function Run(args As String) As String
        Dim info As New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            If Not p.WaitForExit(20000) Then p.Kill()
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function
End Module
