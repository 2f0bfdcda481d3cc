''' <summary>
''' Samples three performance counters on every tmrClock tick, shows them as text in labels and
''' draws one 10-pixel step per tick for each value onto PanelGraph. Drawing uses a single Graphics
''' object created in Load and disposed, with the pens, in FormClosed. Timer1 counts up in Label4,
''' and when that count reaches 84 the graph pauses. At that point the panel is hidden and the x
''' position is reset, and Timer2 restarts sampling on its next tick. Dragging PictureBox1 with the
''' left button moves the form.
''' </summary>
Public Class Form3
    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Private g As Graphics
    ''' <summary>
    ''' Horizontal drawing position, advanced 10 pixels per DrawGraph call and reset to 0 when a
    ''' pause begins.
    ''' </summary>
    Private m_sngX As Single = 0
    Private m_sngY As Single
    Private m_sngCPUY As Single
    Private m_sngProcsY As Single
    Private m_sngMemY As Single
    Private cntr As Integer = 0

    Private penCPU As Pen = New Pen(Color.Orange, 2)
    Private penProcs As Pen = New Pen(Color.Yellow, 3)
    Private penMem As Pen = New Pen(Color.White, 4)

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Created once here and used by every DrawGraph call, so ticks must not draw before Load
        ' runs.
        g = PanelGraph.CreateGraphics()
        m_sngY = PanelGraph.Height
        TextBox1.BackColor = Color.Orange
        TextBox2.BackColor = Color.White
        TextBox3.BackColor = Color.Yellow
    End Sub

    Private Sub tmrClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClock.Tick
        Dim sglCPU, sglProc, sglMem As Single

        ' Dividing by 100 turns the percentage into a fraction, so "p" shows 0.25 as 25% and
        ' DrawGraph can multiply it by the panel height.
        sglCPU = PfcCPU.NextValue() / 100       'get cpu
        sglProc = PfcProcesses.NextValue        'get no of processes
        sglMem = PfcMemory.NextValue() / 1024   'get memory

        lblCPUUsage.Text = sglCPU.ToString("p")   'update cpu label
        lblMemory.Text = sglMem.ToString("f0") & " KB"  'update mem label
        lblProcesses.Text = sglProc.ToString  'update procs label

        DrawGraph(sglCPU, sglProc, sglMem)    'draw graph

        cntr += 1

        ' Label4 holds Timer1's tick count; at 84 sampling stops, the graph restarts at the left
        ' edge and Timer2 takes over.
        If Label4.Text = 84 Then
            tmrClock.Enabled = False
            Timer2.Enabled = True
            m_sngX = 0
            cntr = 0
            PanelGraph.Visible = False
        End If
    End Sub

    Private Sub DrawGraph(ByVal sglCPU As Single, ByVal sglProc As Single, ByVal sglMem As Single)
        Dim sngY As Single = PanelGraph.Height

        ' The baseline sits 50 pixels above the bottom; with height 300 and CPU 0.25 this rises
        ' from 250 to 175, then the next line drops back, giving one spike per tick.
        g.DrawLine(penCPU, m_sngX, m_sngY - 50, m_sngX + 10, (sngY - (sglCPU * sngY) - 50))
        g.DrawLine(penCPU, m_sngX + 10, (sngY - (sglCPU * sngY) - 50), m_sngX + 10, PanelGraph.Height - 50)
        ' Memory and process count are scaled by fixed divisors to a fraction of the height and
        ' drawn as flat segments.
        g.DrawLine(penMem, m_sngX, (sngY - (sglMem / 3929000 * sngY) - 50), m_sngX + 10, (sngY - (sglMem / 3929000 * sngY) - 50))
        g.DrawLine(penProcs, m_sngX, (sngY - (sglProc / 100 * sngY) - 50), m_sngX + 10, (sngY - (sglProc / 100 * sngY)) - 50)

        m_sngX = m_sngX + 10
    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point = New Point
            ' Adding the mouse's movement since the press keeps the grabbed point under the
            ' cursor.
            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        g.Dispose()
        penCPU.Dispose()
        penProcs.Dispose()
        penMem.Dispose()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Val reads non-numeric text as 0.
        Label4.Text = Val(Label4.Text) + 1
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Resetting the count stops the 84 check from firing again at once, and disabling Timer2
        ' makes it run once per pause.
        Label4.Text = 0
        tmrClock.Enabled = True
        Timer2.Enabled = False
        PanelGraph.Visible = True
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub btnUpdateProcessList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateProcessList.Click
        Form4.Show()
    End Sub
End Class
