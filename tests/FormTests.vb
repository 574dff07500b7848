''' <summary>
''' These tests drive Form1 only through its controls, looked up by name: text is typed into the
''' input boxes, buttons are clicked in code, and the result boxes are then read as text. Button1
''' computes, and Button2 blanks the boxes and restores the NumH and NumT values. One test closes
''' every other open window from a timer and counts each one as a message. The last test starts the
''' built assembly under mono and expects it to still be running after four seconds.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' The form is shown first so that its controls can react to clicks; each caller disposes it
    ''' with a Using block.
    ''' </summary>
    Private Function ShownForm() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Private Sub Fill(f As Form1, depth As String, period As String, height As String, diameter As String)
        f.Controls("Depth").Text = depth
        f.Controls("Period").Text = period
        f.Controls("Wheight").Text = height
        f.Controls("Diameter").Text = diameter
    End Sub

    Private Sub Click(f As Form1, name As String)
        ' PerformClick raises Click only when the button can be selected, so this depends on the
        ' form already being shown.
        CType(f.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ComputeShowsWaveLengthAndMaximumLateralForce()
        Using f = ShownForm()
            Fill(f, "10", "8", "2", "1")
            Click(f, "Button1")
            Assert.Equal("70.85", f.Controls("Length").Text)
            Assert.Equal("7.29", f.Controls("MaxL").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetBlanksTheBoxesAndRestoresTheDivisions()
        Using f = ShownForm()
            Fill(f, "10", "8", "2", "1")
            f.Controls("NumH").Text = "2"
            f.Controls("NumT").Text = "5"
            Click(f, "Button1")
            Click(f, "Button2")
            For Each name In {"Depth", "Period", "Wheight", "Diameter", "Length", "MaxL"}
                Assert.Equal("", f.Controls(name).Text)
            Next
            Assert.Equal("10", f.Controls("NumH").Text)
            Assert.Equal("36", f.Controls("NumT").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ComputeOnTheBlankBoxesOfAResetShowsAMessageAndNoResult()
        ' A Windows Forms timer ticks through the message loop, so it can fire while the click
        ' below is still blocked in a modal window.
        Using f = ShownForm(), closer As New Timer With {.Interval = 200}
            Dim messages = 0
            AddHandler closer.Tick, Sub()
                                        ' ToList copies the open forms before any is closed,
                                        ' because closing a form changes Application.OpenForms
                                        ' during the loop.
                                        For Each w In Application.OpenForms.Cast(Of Form).Where(Function(o) o IsNot f).ToList()
                                            messages += 1
                                            w.Close()
                                        Next
                                    End Sub
            Click(f, "Button2")
            closer.Start()
            Click(f, "Button1")
            ' Exactly one other window must have opened while Button1 ran on the blanked boxes.
            Assert.Equal(1, messages)
            Assert.Equal("", f.Controls("Length").Text)
            Assert.Equal("", f.Controls("MaxL").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndKeepsRunning()
        ' The path is quoted so that spaces in it survive, and UseShellExecute is False so that
        ' mono is started directly.
        Dim start As New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {.UseShellExecute = False}
        Using p = Process.Start(start)
            Dim ended = p.WaitForExit(4000)
            ' If the program exits within 4000 ms, the test fails; if it is still running, it is
            ' killed so it doesn't outlive the test.
            If Not ended Then p.Kill()
            Assert.False(ended)
        End Using
    End Sub

End Class
