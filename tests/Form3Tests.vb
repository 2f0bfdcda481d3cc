Public Class Form3Tests
    ' Runs the form's messages, and with them its timers, until done() holds or ms have passed.
    Private Shared Function WaitFor(done As Func(Of Boolean), ms As Integer) As Boolean
        Dim clock = Stopwatch.StartNew()
        While Not done() AndAlso clock.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return done()
    End Function

    <Fact>
    Public Sub StartedAsUsersStartItStaysUpWithItsWindow()
        ' The program's own build output, the one the README's start command runs.
        Dim program = AppDomain.CurrentDomain.BaseDirectory.Replace(IO.Path.Combine("tests", "bin"), IO.Path.Combine("src", "bin"))
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(program, "control.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Using running = Process.Start(start)
            Dim exited = running.WaitForExit(5000)
            If Not exited Then running.Kill()
            Assert.False(exited, running.StandardError.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub ShowsReadingsOnEachTick()
        Using form As New control.Form3
            form.Show()
            Assert.True(WaitFor(Function() form.lblProcesses.Text <> "", 3000))
            Assert.Matches("^\d+([.,]\d+)? ?%$", form.lblCPUUsage.Text)
            Assert.Matches("^\d+ KB$", form.lblMemory.Text)
            Assert.Matches("^\d+$", form.lblProcesses.Text)
        End Using
    End Sub

    ' How far from the panel's left edge the graph reaches: the last column on screen that holds a
    ' yellow pixel of the processes line.
    Private Shared Function GraphEnd(form As control.Form3) As Integer
        Dim panel = form.PanelGraph
        Using shot As New Bitmap(panel.Width, panel.Height)
            Using g = Graphics.FromImage(shot)
                g.CopyFromScreen(panel.PointToScreen(Point.Empty), Point.Empty, panel.Size)
            End Using
            For x = panel.Width - 1 To 0 Step -1
                For y = 0 To panel.Height - 1
                    Dim c = shot.GetPixel(x, y)
                    If c.R > 200 AndAlso c.G > 200 AndAlso c.B < 100 Then Return x + 1
                Next
            Next
        End Using
        Return 0
    End Function

    <Fact>
    Public Sub GraphStartsOverFromTheLeftAfter84Ticks()
        Using form As New control.Form3
            form.Show()
            Assert.True(WaitFor(Function() GraphEnd(form) >= 30, 5000))
            Dim hidden = False
            AddHandler form.PanelGraph.VisibleChanged, Sub() hidden = hidden Or Not form.PanelGraph.Visible
            ' Timer1 ticks just before tmrClock, which then sees 84.
            form.Label4.Text = "83"
            Assert.True(WaitFor(Function() hidden AndAlso form.PanelGraph.Visible, 3000))
            Assert.True(WaitFor(Function() GraphEnd(form) = 10, 3000), GraphEnd(form).ToString)
        End Using
    End Sub

    ' Presses a mouse button on the control, moves it by (20, 20) and lets go, as Windows Forms
    ' reports a real drag.
    Private Shared Sub Drag(strip As System.Windows.Forms.Control, button As MouseButtons)
        For Each motion In {("OnMouseDown", 10), ("OnMouseMove", 30), ("OnMouseUp", 30)}
            Dim raise = GetType(System.Windows.Forms.Control).GetMethod(motion.Item1, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            raise.Invoke(strip, {New MouseEventArgs(button, 1, motion.Item2, motion.Item2, 0)})
        Next
    End Sub

    <Fact>
    Public Sub DragsWithTheLeftButtonOnly()
        Using form As New control.Form3
            form.Show()
            Dim start = form.Location
            Drag(form.PictureBox1, MouseButtons.Right)
            Assert.Equal(start, form.Location)
            Drag(form.PictureBox1, MouseButtons.Left)
            Assert.Equal(New Point(start.X + 20, start.Y + 20), form.Location)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheWindow()
        Dim form As New control.Form3
        form.Show()
        form.Button29.PerformClick()
        Assert.True(form.IsDisposed)
        ' The panel's Graphics and the pens are released with the window: a released one refuses use.
        Dim field = Function(name As String) GetType(control.Form3).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
        Assert.ThrowsAny(Of ArgumentException)(Function() field("g").ClipBounds)
        For Each pen In {"penCPU", "penProcs", "penMem"}
            Assert.ThrowsAny(Of ArgumentException)(Function() field(pen).Width)
        Next
    End Sub

    <Fact>
    Public Sub ShowActiveProcessesListsTheRunningProcesses()
        Using form As New control.Form3
            form.Show()
            CType(form.Controls("btnUpdateProcessList"), Button).PerformClick()
            Using list = Application.OpenForms.OfType(Of control.Form4)().Single()
                Assert.True(list.Visible)
                Assert.Contains(Process.GetCurrentProcess().ProcessName, list.lstProcesses.Items.Cast(Of String)())
            End Using
        End Using
    End Sub
End Class
