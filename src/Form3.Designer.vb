<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.btnUpdateProcessList = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.PfcProcesses = New System.Diagnostics.PerformanceCounter()
        Me.PfcMemory = New System.Diagnostics.PerformanceCounter()
        Me.PfcCPU = New System.Diagnostics.PerformanceCounter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMemory = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCPUUsage = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelGraph = New System.Windows.Forms.Panel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.lblProcesses = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PfcProcesses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PfcMemory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PfcCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUpdateProcessList
        '
        Me.btnUpdateProcessList.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateProcessList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUpdateProcessList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.OrangeRed
        Me.btnUpdateProcessList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateProcessList.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateProcessList.ForeColor = System.Drawing.Color.White
        Me.btnUpdateProcessList.Location = New System.Drawing.Point(519, 450)
        Me.btnUpdateProcessList.Name = "btnUpdateProcessList"
        Me.btnUpdateProcessList.Size = New System.Drawing.Size(289, 46)
        Me.btnUpdateProcessList.TabIndex = 79
        Me.btnUpdateProcessList.Text = "show active processes "
        Me.btnUpdateProcessList.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(429, 418)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 650
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Silver
        Me.Label18.Location = New System.Drawing.Point(361, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(201, 24)
        Me.Label18.TabIndex = 77
        Me.Label18.Text = "System performance"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(317, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(38, 54)
        Me.PictureBox2.TabIndex = 76
        Me.PictureBox2.TabStop = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Transparent
        Me.Button29.BackgroundImage = CType(resources.GetObject("Button29.BackgroundImage"), System.Drawing.Image)
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(814, 2)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(53, 35)
        Me.Button29.TabIndex = 75
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button29.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(-16, -7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(902, 73)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(83, 454)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(45, 39)
        Me.TextBox3.TabIndex = 73
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(519, 392)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(45, 39)
        Me.TextBox2.TabIndex = 72
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(83, 393)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(45, 39)
        Me.TextBox1.TabIndex = 71
        '
        'tmrClock
        '
        Me.tmrClock.Enabled = True
        Me.tmrClock.Interval = 650
        '
        'PfcProcesses
        '
        Me.PfcProcesses.CategoryName = "System"
        Me.PfcProcesses.CounterName = "Processes"
        '
        'PfcMemory
        '
        Me.PfcMemory.CategoryName = "Memory"
        Me.PfcMemory.CounterName = "Committed Bytes"
        '
        'PfcCPU
        '
        Me.PfcCPU.CategoryName = "Processor"
        Me.PfcCPU.CounterName = "% Processor Time"
        Me.PfcCPU.InstanceName = "_Total"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(138, 453)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 46)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "active processes "
        '
        'lblMemory
        '
        Me.lblMemory.BackColor = System.Drawing.Color.Transparent
        Me.lblMemory.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemory.ForeColor = System.Drawing.Color.White
        Me.lblMemory.Location = New System.Drawing.Point(658, 394)
        Me.lblMemory.Name = "lblMemory"
        Me.lblMemory.Size = New System.Drawing.Size(150, 38)
        Me.lblMemory.TabIndex = 68
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(570, 393)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 51)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "memory usage "
        '
        'lblCPUUsage
        '
        Me.lblCPUUsage.BackColor = System.Drawing.Color.Transparent
        Me.lblCPUUsage.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPUUsage.ForeColor = System.Drawing.Color.White
        Me.lblCPUUsage.Location = New System.Drawing.Point(233, 393)
        Me.lblCPUUsage.Name = "lblCPUUsage"
        Me.lblCPUUsage.Size = New System.Drawing.Size(135, 39)
        Me.lblCPUUsage.TabIndex = 66
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(133, 392)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 39)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "cpu usage "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelGraph
        '
        Me.PanelGraph.AllowDrop = True
        Me.PanelGraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelGraph.AutoScroll = True
        Me.PanelGraph.BackColor = System.Drawing.Color.Transparent
        Me.PanelGraph.BackgroundImage = My.Resources.Resources.pan5
        Me.PanelGraph.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelGraph.Location = New System.Drawing.Point(12, 80)
        Me.PanelGraph.Margin = New System.Windows.Forms.Padding(6)
        Me.PanelGraph.Name = "PanelGraph"
        Me.PanelGraph.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PanelGraph.Size = New System.Drawing.Size(845, 269)
        Me.PanelGraph.TabIndex = 64
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1
        '
        'lblProcesses
        '
        Me.lblProcesses.BackColor = System.Drawing.Color.Transparent
        Me.lblProcesses.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcesses.ForeColor = System.Drawing.Color.White
        Me.lblProcesses.Location = New System.Drawing.Point(236, 457)
        Me.lblProcesses.Name = "lblProcesses"
        Me.lblProcesses.Size = New System.Drawing.Size(132, 33)
        Me.lblProcesses.TabIndex = 70
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(872, 540)
        Me.Controls.Add(Me.btnUpdateProcessList)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblMemory)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCPUUsage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PanelGraph)
        Me.Controls.Add(Me.lblProcesses)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System performance"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PfcProcesses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PfcMemory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PfcCPU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnUpdateProcessList As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tmrClock As System.Windows.Forms.Timer
    Friend WithEvents PfcProcesses As System.Diagnostics.PerformanceCounter
    Friend WithEvents PfcMemory As System.Diagnostics.PerformanceCounter
    Friend WithEvents PfcCPU As System.Diagnostics.PerformanceCounter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMemory As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCPUUsage As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelGraph As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents lblProcesses As System.Windows.Forms.Label
End Class
