Partial Class DRV8824EVM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRV8824EVM))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigureParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SchematicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmbCOMPorts = New System.Windows.Forms.ToolStripComboBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.stsComAck = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.grpBoxDebug = New System.Windows.Forms.GroupBox
        Me.txtByte4 = New System.Windows.Forms.TextBox
        Me.txtByte3 = New System.Windows.Forms.TextBox
        Me.txtByte2 = New System.Windows.Forms.TextBox
        Me.txtByte1 = New System.Windows.Forms.TextBox
        Me.txtByte0 = New System.Windows.Forms.TextBox
        Me.btnDebugSend = New System.Windows.Forms.Button
        Me.pnlSecret = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.radThirtySecond = New System.Windows.Forms.RadioButton
        Me.radSixteenth = New System.Windows.Forms.RadioButton
        Me.radEighth = New System.Windows.Forms.RadioButton
        Me.radQuarter = New System.Windows.Forms.RadioButton
        Me.radHalf = New System.Windows.Forms.RadioButton
        Me.radFull = New System.Windows.Forms.RadioButton
        Me.Label80 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label79 = New System.Windows.Forms.Label
        Me.radSlow = New System.Windows.Forms.RadioButton
        Me.radFast = New System.Windows.Forms.RadioButton
        Me.btnEnable = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label78 = New System.Windows.Forms.Label
        Me.radForward = New System.Windows.Forms.RadioButton
        Me.radReverse = New System.Windows.Forms.RadioButton
        Me.btnReset = New System.Windows.Forms.Button
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtCurrent = New System.Windows.Forms.Label
        Me.lblChoppingCurrent = New System.Windows.Forms.Label
        Me.lblCurrentControl = New System.Windows.Forms.Label
        Me.trkCurrentControl = New System.Windows.Forms.TrackBar
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnMoveSteps = New System.Windows.Forms.Button
        Me.Label76 = New System.Windows.Forms.Label
        Me.numNumberSteps = New System.Windows.Forms.NumericUpDown
        Me.btnPulseStep = New System.Windows.Forms.Button
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.rectangleDebug = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.rctnReset = New System.Windows.Forms.PictureBox
        Me.rctnSleep = New System.Windows.Forms.PictureBox
        Me.rctDecay = New System.Windows.Forms.PictureBox
        Me.rctDir = New System.Windows.Forms.PictureBox
        Me.rctMode0 = New System.Windows.Forms.PictureBox
        Me.rctnEnable = New System.Windows.Forms.PictureBox
        Me.rctStep = New System.Windows.Forms.PictureBox
        Me.PictureBox55 = New System.Windows.Forms.PictureBox
        Me.PictureBox56 = New System.Windows.Forms.PictureBox
        Me.rctMode1 = New System.Windows.Forms.PictureBox
        Me.rctMode2 = New System.Windows.Forms.PictureBox
        Me.PictureBox59 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.PictureBox60 = New System.Windows.Forms.PictureBox
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Accela = New System.Windows.Forms.Label
        Me.numTimeBase = New System.Windows.Forms.NumericUpDown
        Me.numAccelRate = New System.Windows.Forms.NumericUpDown
        Me.trkSpeed = New System.Windows.Forms.TrackBar
        Me.Label75 = New System.Windows.Forms.Label
        Me.numSpeed = New System.Windows.Forms.NumericUpDown
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.grpBoxDebug.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.trkCurrentControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.numNumberSteps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctnReset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctnSleep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctDecay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctDir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctMode0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctnEnable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctMode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rctMode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.numTimeBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAccelRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.cmbCOMPorts})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(875, 25)
        Me.MenuStrip1.TabIndex = 74
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigureParametersToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 21)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ConfigureParametersToolStripMenuItem
        '
        Me.ConfigureParametersToolStripMenuItem.Name = "ConfigureParametersToolStripMenuItem"
        Me.ConfigureParametersToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ConfigureParametersToolStripMenuItem.Text = "Configure Parameters"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchematicsToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 21)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'SchematicsToolStripMenuItem
        '
        Me.SchematicsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.SchematicsToolStripMenuItem.Name = "SchematicsToolStripMenuItem"
        Me.SchematicsToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SchematicsToolStripMenuItem.Text = "Schematics"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripMenuItem6.Text = "8824"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripMenuItem7.Text = "8825"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(59, 21)
        Me.ConnectToolStripMenuItem.Text = "Connect"
        '
        'cmbCOMPorts
        '
        Me.cmbCOMPorts.Name = "cmbCOMPorts"
        Me.cmbCOMPorts.Size = New System.Drawing.Size(121, 21)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsComAck, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 562)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(875, 22)
        Me.StatusStrip1.TabIndex = 73
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsComAck
        '
        Me.stsComAck.Name = "stsComAck"
        Me.stsComAck.Size = New System.Drawing.Size(24, 17)
        Me.stsComAck.Text = " - - "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(95, 17)
        Me.ToolStripStatusLabel1.Text = "Relase - July 2011"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(875, 584)
        Me.ShapeContainer1.TabIndex = 76
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.FillGradientColor = System.Drawing.Color.Red
        Me.RectangleShape1.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(220, 25)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(655, 79)
        '
        'grpBoxDebug
        '
        Me.grpBoxDebug.Controls.Add(Me.txtByte4)
        Me.grpBoxDebug.Controls.Add(Me.txtByte3)
        Me.grpBoxDebug.Controls.Add(Me.txtByte2)
        Me.grpBoxDebug.Controls.Add(Me.txtByte1)
        Me.grpBoxDebug.Controls.Add(Me.txtByte0)
        Me.grpBoxDebug.Controls.Add(Me.btnDebugSend)
        Me.grpBoxDebug.Location = New System.Drawing.Point(604, 57)
        Me.grpBoxDebug.Name = "grpBoxDebug"
        Me.grpBoxDebug.Size = New System.Drawing.Size(272, 48)
        Me.grpBoxDebug.TabIndex = 77
        Me.grpBoxDebug.TabStop = False
        Me.grpBoxDebug.Text = "Debug"
        Me.grpBoxDebug.Visible = False
        '
        'txtByte4
        '
        Me.txtByte4.Location = New System.Drawing.Point(153, 19)
        Me.txtByte4.Name = "txtByte4"
        Me.txtByte4.Size = New System.Drawing.Size(28, 20)
        Me.txtByte4.TabIndex = 10
        Me.txtByte4.Text = "0"
        '
        'txtByte3
        '
        Me.txtByte3.Location = New System.Drawing.Point(119, 19)
        Me.txtByte3.Name = "txtByte3"
        Me.txtByte3.Size = New System.Drawing.Size(28, 20)
        Me.txtByte3.TabIndex = 23
        Me.txtByte3.Text = "0"
        '
        'txtByte2
        '
        Me.txtByte2.Location = New System.Drawing.Point(85, 19)
        Me.txtByte2.Name = "txtByte2"
        Me.txtByte2.Size = New System.Drawing.Size(28, 20)
        Me.txtByte2.TabIndex = 9
        Me.txtByte2.Text = "0"
        '
        'txtByte1
        '
        Me.txtByte1.Location = New System.Drawing.Point(51, 19)
        Me.txtByte1.Name = "txtByte1"
        Me.txtByte1.Size = New System.Drawing.Size(28, 20)
        Me.txtByte1.TabIndex = 8
        Me.txtByte1.Text = "0"
        '
        'txtByte0
        '
        Me.txtByte0.Location = New System.Drawing.Point(17, 19)
        Me.txtByte0.Name = "txtByte0"
        Me.txtByte0.Size = New System.Drawing.Size(28, 20)
        Me.txtByte0.TabIndex = 7
        Me.txtByte0.Text = "0"
        '
        'btnDebugSend
        '
        Me.btnDebugSend.Location = New System.Drawing.Point(193, 19)
        Me.btnDebugSend.Name = "btnDebugSend"
        Me.btnDebugSend.Size = New System.Drawing.Size(62, 20)
        Me.btnDebugSend.TabIndex = 6
        Me.btnDebugSend.Text = "Send"
        Me.btnDebugSend.UseVisualStyleBackColor = True
        '
        'pnlSecret
        '
        Me.pnlSecret.BackColor = System.Drawing.Color.White
        Me.pnlSecret.Location = New System.Drawing.Point(18, 33)
        Me.pnlSecret.Name = "pnlSecret"
        Me.pnlSecret.Size = New System.Drawing.Size(23, 23)
        Me.pnlSecret.TabIndex = 71
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Panel5)
        Me.GroupBox8.Controls.Add(Me.Panel4)
        Me.GroupBox8.Controls.Add(Me.btnEnable)
        Me.GroupBox8.Controls.Add(Me.Panel3)
        Me.GroupBox8.Controls.Add(Me.btnReset)
        Me.GroupBox8.Controls.Add(Me.ShapeContainer5)
        Me.GroupBox8.Location = New System.Drawing.Point(481, 124)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(190, 169)
        Me.GroupBox8.TabIndex = 123
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Motor Control"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.radThirtySecond)
        Me.Panel5.Controls.Add(Me.radSixteenth)
        Me.Panel5.Controls.Add(Me.radEighth)
        Me.Panel5.Controls.Add(Me.radQuarter)
        Me.Panel5.Controls.Add(Me.radHalf)
        Me.Panel5.Controls.Add(Me.radFull)
        Me.Panel5.Controls.Add(Me.Label80)
        Me.Panel5.Location = New System.Drawing.Point(95, 50)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(95, 94)
        Me.Panel5.TabIndex = 38
        '
        'radThirtySecond
        '
        Me.radThirtySecond.AutoSize = True
        Me.radThirtySecond.Location = New System.Drawing.Point(47, 58)
        Me.radThirtySecond.Name = "radThirtySecond"
        Me.radThirtySecond.Size = New System.Drawing.Size(48, 17)
        Me.radThirtySecond.TabIndex = 37
        Me.radThirtySecond.Text = "1/32"
        Me.radThirtySecond.UseVisualStyleBackColor = True
        '
        'radSixteenth
        '
        Me.radSixteenth.AutoSize = True
        Me.radSixteenth.Location = New System.Drawing.Point(2, 58)
        Me.radSixteenth.Name = "radSixteenth"
        Me.radSixteenth.Size = New System.Drawing.Size(48, 17)
        Me.radSixteenth.TabIndex = 36
        Me.radSixteenth.Text = "1/16"
        Me.radSixteenth.UseVisualStyleBackColor = True
        '
        'radEighth
        '
        Me.radEighth.AutoSize = True
        Me.radEighth.Location = New System.Drawing.Point(47, 39)
        Me.radEighth.Name = "radEighth"
        Me.radEighth.Size = New System.Drawing.Size(42, 17)
        Me.radEighth.TabIndex = 35
        Me.radEighth.Text = "1/8"
        Me.radEighth.UseVisualStyleBackColor = True
        '
        'radQuarter
        '
        Me.radQuarter.AutoSize = True
        Me.radQuarter.Location = New System.Drawing.Point(1, 39)
        Me.radQuarter.Name = "radQuarter"
        Me.radQuarter.Size = New System.Drawing.Size(42, 17)
        Me.radQuarter.TabIndex = 34
        Me.radQuarter.Text = "1/4"
        Me.radQuarter.UseVisualStyleBackColor = True
        '
        'radHalf
        '
        Me.radHalf.AutoSize = True
        Me.radHalf.Location = New System.Drawing.Point(47, 21)
        Me.radHalf.Name = "radHalf"
        Me.radHalf.Size = New System.Drawing.Size(42, 17)
        Me.radHalf.TabIndex = 30
        Me.radHalf.Text = "1/2"
        Me.radHalf.UseVisualStyleBackColor = True
        '
        'radFull
        '
        Me.radFull.AutoSize = True
        Me.radFull.Checked = True
        Me.radFull.Location = New System.Drawing.Point(1, 21)
        Me.radFull.Name = "radFull"
        Me.radFull.Size = New System.Drawing.Size(41, 17)
        Me.radFull.TabIndex = 28
        Me.radFull.TabStop = True
        Me.radFull.Text = "Full"
        Me.radFull.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(7, 3)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(73, 13)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "Microstepping"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label79)
        Me.Panel4.Controls.Add(Me.radSlow)
        Me.Panel4.Controls.Add(Me.radFast)
        Me.Panel4.Location = New System.Drawing.Point(4, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(87, 58)
        Me.Panel4.TabIndex = 26
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(1, 3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(68, 13)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "Decay Mode"
        '
        'radSlow
        '
        Me.radSlow.AutoSize = True
        Me.radSlow.Checked = True
        Me.radSlow.Location = New System.Drawing.Point(6, 18)
        Me.radSlow.Name = "radSlow"
        Me.radSlow.Size = New System.Drawing.Size(48, 17)
        Me.radSlow.TabIndex = 1
        Me.radSlow.TabStop = True
        Me.radSlow.Text = "Slow"
        Me.radSlow.UseVisualStyleBackColor = True
        '
        'radFast
        '
        Me.radFast.AutoSize = True
        Me.radFast.Location = New System.Drawing.Point(6, 38)
        Me.radFast.Name = "radFast"
        Me.radFast.Size = New System.Drawing.Size(45, 17)
        Me.radFast.TabIndex = 0
        Me.radFast.Text = "Fast"
        Me.radFast.UseVisualStyleBackColor = True
        '
        'btnEnable
        '
        Me.btnEnable.Location = New System.Drawing.Point(6, 20)
        Me.btnEnable.Name = "btnEnable"
        Me.btnEnable.Size = New System.Drawing.Size(90, 29)
        Me.btnEnable.TabIndex = 24
        Me.btnEnable.Text = "Enable Motor"
        Me.btnEnable.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label78)
        Me.Panel3.Controls.Add(Me.radForward)
        Me.Panel3.Controls.Add(Me.radReverse)
        Me.Panel3.Location = New System.Drawing.Point(4, 108)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(87, 58)
        Me.Panel3.TabIndex = 25
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(3, 3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(79, 13)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "Motor Direction"
        '
        'radForward
        '
        Me.radForward.AutoSize = True
        Me.radForward.Location = New System.Drawing.Point(6, 18)
        Me.radForward.Name = "radForward"
        Me.radForward.Size = New System.Drawing.Size(63, 17)
        Me.radForward.TabIndex = 1
        Me.radForward.Text = "Forward"
        Me.radForward.UseVisualStyleBackColor = True
        '
        'radReverse
        '
        Me.radReverse.AutoSize = True
        Me.radReverse.Checked = True
        Me.radReverse.Location = New System.Drawing.Point(6, 38)
        Me.radReverse.Name = "radReverse"
        Me.radReverse.Size = New System.Drawing.Size(65, 17)
        Me.radReverse.TabIndex = 0
        Me.radReverse.TabStop = True
        Me.radReverse.Text = "Reverse"
        Me.radReverse.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(96, 20)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(90, 29)
        Me.btnReset.TabIndex = 27
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer5.Size = New System.Drawing.Size(184, 150)
        Me.ShapeContainer5.TabIndex = 23
        Me.ShapeContainer5.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.FillColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.FillGradientColor = System.Drawing.SystemColors.Control
        Me.RectangleShape2.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(-139, -67)
        Me.RectangleShape2.Name = "rectangleDebug"
        Me.RectangleShape2.Size = New System.Drawing.Size(287, 62)
        Me.RectangleShape2.Visible = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtCurrent)
        Me.GroupBox9.Controls.Add(Me.lblChoppingCurrent)
        Me.GroupBox9.Controls.Add(Me.lblCurrentControl)
        Me.GroupBox9.Controls.Add(Me.trkCurrentControl)
        Me.GroupBox9.Location = New System.Drawing.Point(481, 299)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(382, 77)
        Me.GroupBox9.TabIndex = 124
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Current Control"
        '
        'txtCurrent
        '
        Me.txtCurrent.AutoSize = True
        Me.txtCurrent.Location = New System.Drawing.Point(258, 20)
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Size = New System.Drawing.Size(89, 13)
        Me.txtCurrent.TabIndex = 8
        Me.txtCurrent.Text = "Chopping Current"
        '
        'lblChoppingCurrent
        '
        Me.lblChoppingCurrent.AutoSize = True
        Me.lblChoppingCurrent.BackColor = System.Drawing.Color.Black
        Me.lblChoppingCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblChoppingCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChoppingCurrent.ForeColor = System.Drawing.Color.Chartreuse
        Me.lblChoppingCurrent.Location = New System.Drawing.Point(264, 33)
        Me.lblChoppingCurrent.Name = "lblChoppingCurrent"
        Me.lblChoppingCurrent.Size = New System.Drawing.Size(84, 33)
        Me.lblChoppingCurrent.TabIndex = 7
        Me.lblChoppingCurrent.Text = "00.00"
        '
        'lblCurrentControl
        '
        Me.lblCurrentControl.AutoSize = True
        Me.lblCurrentControl.Location = New System.Drawing.Point(92, 17)
        Me.lblCurrentControl.Name = "lblCurrentControl"
        Me.lblCurrentControl.Size = New System.Drawing.Size(57, 13)
        Me.lblCurrentControl.TabIndex = 2
        Me.lblCurrentControl.Text = "VREF= 0V"
        '
        'trkCurrentControl
        '
        Me.trkCurrentControl.Location = New System.Drawing.Point(6, 27)
        Me.trkCurrentControl.Maximum = 4095
        Me.trkCurrentControl.Name = "trkCurrentControl"
        Me.trkCurrentControl.Size = New System.Drawing.Size(220, 45)
        Me.trkCurrentControl.TabIndex = 1
        Me.trkCurrentControl.TickFrequency = 100
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnMoveSteps)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.numNumberSteps)
        Me.GroupBox7.Controls.Add(Me.btnPulseStep)
        Me.GroupBox7.Controls.Add(Me.ShapeContainer4)
        Me.GroupBox7.Location = New System.Drawing.Point(677, 124)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(186, 169)
        Me.GroupBox7.TabIndex = 122
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Step Control"
        '
        'btnMoveSteps
        '
        Me.btnMoveSteps.Location = New System.Drawing.Point(31, 127)
        Me.btnMoveSteps.Name = "btnMoveSteps"
        Me.btnMoveSteps.Size = New System.Drawing.Size(126, 23)
        Me.btnMoveSteps.TabIndex = 0
        Me.btnMoveSteps.Text = "Move Steps"
        Me.btnMoveSteps.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(102, 72)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(58, 26)
        Me.Label76.TabIndex = 22
        Me.Label76.Text = "# of Steps" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1 - 65535)"
        '
        'numNumberSteps
        '
        Me.numNumberSteps.Location = New System.Drawing.Point(31, 75)
        Me.numNumberSteps.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numNumberSteps.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numNumberSteps.Name = "numNumberSteps"
        Me.numNumberSteps.Size = New System.Drawing.Size(65, 20)
        Me.numNumberSteps.TabIndex = 20
        Me.numNumberSteps.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'btnPulseStep
        '
        Me.btnPulseStep.Location = New System.Drawing.Point(31, 25)
        Me.btnPulseStep.Name = "btnPulseStep"
        Me.btnPulseStep.Size = New System.Drawing.Size(126, 24)
        Me.btnPulseStep.TabIndex = 1
        Me.btnPulseStep.Text = "Pulse Step (1 Step)"
        Me.btnPulseStep.UseVisualStyleBackColor = True
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.rectangleDebug})
        Me.ShapeContainer4.Size = New System.Drawing.Size(180, 150)
        Me.ShapeContainer4.TabIndex = 23
        Me.ShapeContainer4.TabStop = False
        '
        'rectangleDebug
        '
        Me.rectangleDebug.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.rectangleDebug.BorderColor = System.Drawing.SystemColors.Control
        Me.rectangleDebug.FillColor = System.Drawing.SystemColors.Control
        Me.rectangleDebug.FillGradientColor = System.Drawing.SystemColors.Control
        Me.rectangleDebug.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.rectangleDebug.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.rectangleDebug.Location = New System.Drawing.Point(-139, -67)
        Me.rectangleDebug.Name = "rectangleDebug"
        Me.rectangleDebug.Size = New System.Drawing.Size(287, 62)
        Me.rectangleDebug.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureBox15)
        Me.GroupBox5.Controls.Add(Me.PictureBox13)
        Me.GroupBox5.Controls.Add(Me.PictureBox12)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.Label70)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.Label74)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.PictureBox46)
        Me.GroupBox5.Controls.Add(Me.PictureBox47)
        Me.GroupBox5.Controls.Add(Me.rctnReset)
        Me.GroupBox5.Controls.Add(Me.rctnSleep)
        Me.GroupBox5.Controls.Add(Me.rctDecay)
        Me.GroupBox5.Controls.Add(Me.rctDir)
        Me.GroupBox5.Controls.Add(Me.rctMode0)
        Me.GroupBox5.Controls.Add(Me.rctnEnable)
        Me.GroupBox5.Controls.Add(Me.rctStep)
        Me.GroupBox5.Controls.Add(Me.PictureBox55)
        Me.GroupBox5.Controls.Add(Me.PictureBox56)
        Me.GroupBox5.Controls.Add(Me.rctMode1)
        Me.GroupBox5.Controls.Add(Me.rctMode2)
        Me.GroupBox5.Controls.Add(Me.PictureBox59)
        Me.GroupBox5.Controls.Add(Me.PictureBox32)
        Me.GroupBox5.Controls.Add(Me.PictureBox33)
        Me.GroupBox5.Controls.Add(Me.PictureBox34)
        Me.GroupBox5.Controls.Add(Me.PictureBox35)
        Me.GroupBox5.Controls.Add(Me.PictureBox36)
        Me.GroupBox5.Controls.Add(Me.PictureBox37)
        Me.GroupBox5.Controls.Add(Me.PictureBox38)
        Me.GroupBox5.Controls.Add(Me.PictureBox39)
        Me.GroupBox5.Controls.Add(Me.PictureBox40)
        Me.GroupBox5.Controls.Add(Me.PictureBox41)
        Me.GroupBox5.Controls.Add(Me.PictureBox42)
        Me.GroupBox5.Controls.Add(Me.PictureBox43)
        Me.GroupBox5.Controls.Add(Me.PictureBox44)
        Me.GroupBox5.Controls.Add(Me.PictureBox45)
        Me.GroupBox5.Controls.Add(Me.PictureBox60)
        Me.GroupBox5.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox5.Controls.Add(Me.PictureBox31)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 120)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(466, 411)
        Me.GroupBox5.TabIndex = 121
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Pin Control/Information"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Location = New System.Drawing.Point(296, 348)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(36, 20)
        Me.PictureBox15.TabIndex = 120
        Me.PictureBox15.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Location = New System.Drawing.Point(37, 348)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(36, 20)
        Me.PictureBox13.TabIndex = 119
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Red
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Location = New System.Drawing.Point(175, 347)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(36, 20)
        Me.PictureBox12.TabIndex = 118
        Me.PictureBox12.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(336, 349)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 13)
        Me.Label36.TabIndex = 117
        Me.Label36.Text = "Control Pin (Hi)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(211, 348)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 13)
        Me.Label35.TabIndex = 116
        Me.Label35.Text = "Control Pin (Lo)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(79, 348)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 13)
        Me.Label34.TabIndex = 115
        Me.Label34.Text = "Non-Control Pin"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(273, 305)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(19, 13)
        Me.Label61.TabIndex = 113
        Me.Label61.Text = "15"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(273, 253)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(19, 13)
        Me.Label62.TabIndex = 112
        Me.Label62.Text = "18"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(273, 270)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(19, 13)
        Me.Label63.TabIndex = 111
        Me.Label63.Text = "17"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(273, 288)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(19, 13)
        Me.Label64.TabIndex = 110
        Me.Label64.Text = "16"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(273, 158)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(19, 13)
        Me.Label65.TabIndex = 109
        Me.Label65.Text = "23"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(273, 177)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(19, 13)
        Me.Label66.TabIndex = 108
        Me.Label66.Text = "22"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(273, 196)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(19, 13)
        Me.Label67.TabIndex = 107
        Me.Label67.Text = "21"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(273, 215)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(19, 13)
        Me.Label68.TabIndex = 106
        Me.Label68.Text = "20"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(273, 234)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(19, 13)
        Me.Label69.TabIndex = 105
        Me.Label69.Text = "19"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(273, 62)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(19, 13)
        Me.Label70.TabIndex = 104
        Me.Label70.Text = "28"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(273, 82)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(19, 13)
        Me.Label71.TabIndex = 103
        Me.Label71.Text = "27"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(273, 100)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(19, 13)
        Me.Label72.TabIndex = 102
        Me.Label72.Text = "26"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(273, 119)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(19, 13)
        Me.Label73.TabIndex = 101
        Me.Label73.Text = "25"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(273, 138)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(19, 13)
        Me.Label74.TabIndex = 100
        Me.Label74.Text = "24"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(159, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(13, 13)
        Me.Label47.TabIndex = 97
        Me.Label47.Text = "1"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(160, 268)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(19, 13)
        Me.Label48.TabIndex = 96
        Me.Label48.Text = "12"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(160, 286)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 95
        Me.Label49.Text = "13"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(160, 305)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 13)
        Me.Label50.TabIndex = 94
        Me.Label50.Text = "14"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(160, 193)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 13)
        Me.Label51.TabIndex = 93
        Me.Label51.Text = "8"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(160, 212)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 92
        Me.Label52.Text = "9"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(160, 233)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(19, 13)
        Me.Label53.TabIndex = 91
        Me.Label53.Text = "10"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(160, 250)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(19, 13)
        Me.Label54.TabIndex = 90
        Me.Label54.Text = "11"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(160, 156)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 89
        Me.Label55.Text = "6"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(160, 175)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 13)
        Me.Label56.TabIndex = 88
        Me.Label56.Text = "7"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(160, 138)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 87
        Me.Label57.Text = "5"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(160, 120)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 13)
        Me.Label58.TabIndex = 86
        Me.Label58.Text = "4"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(160, 102)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 13)
        Me.Label59.TabIndex = 85
        Me.Label59.Text = "3"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(160, 84)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 13)
        Me.Label60.TabIndex = 84
        Me.Label60.Text = "2"
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox46.Location = New System.Drawing.Point(300, 249)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox46.TabIndex = 43
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox47.Location = New System.Drawing.Point(300, 304)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox47.TabIndex = 42
        Me.PictureBox47.TabStop = False
        '
        'rctnReset
        '
        Me.rctnReset.BackColor = System.Drawing.Color.Red
        Me.rctnReset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctnReset.Location = New System.Drawing.Point(300, 286)
        Me.rctnReset.Name = "rctnReset"
        Me.rctnReset.Size = New System.Drawing.Size(40, 16)
        Me.rctnReset.TabIndex = 41
        Me.rctnReset.TabStop = False
        '
        'rctnSleep
        '
        Me.rctnSleep.BackColor = System.Drawing.Color.Red
        Me.rctnSleep.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctnSleep.Location = New System.Drawing.Point(300, 268)
        Me.rctnSleep.Name = "rctnSleep"
        Me.rctnSleep.Size = New System.Drawing.Size(40, 16)
        Me.rctnSleep.TabIndex = 40
        Me.rctnSleep.TabStop = False
        '
        'rctDecay
        '
        Me.rctDecay.BackColor = System.Drawing.Color.Red
        Me.rctDecay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctDecay.Location = New System.Drawing.Point(300, 231)
        Me.rctDecay.Name = "rctDecay"
        Me.rctDecay.Size = New System.Drawing.Size(40, 16)
        Me.rctDecay.TabIndex = 39
        Me.rctDecay.TabStop = False
        '
        'rctDir
        '
        Me.rctDir.BackColor = System.Drawing.Color.Red
        Me.rctDir.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctDir.Location = New System.Drawing.Point(301, 212)
        Me.rctDir.Name = "rctDir"
        Me.rctDir.Size = New System.Drawing.Size(40, 16)
        Me.rctDir.TabIndex = 38
        Me.rctDir.TabStop = False
        '
        'rctMode0
        '
        Me.rctMode0.BackColor = System.Drawing.Color.Red
        Me.rctMode0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctMode0.Location = New System.Drawing.Point(301, 138)
        Me.rctMode0.Name = "rctMode0"
        Me.rctMode0.Size = New System.Drawing.Size(40, 16)
        Me.rctMode0.TabIndex = 37
        Me.rctMode0.TabStop = False
        '
        'rctnEnable
        '
        Me.rctnEnable.BackColor = System.Drawing.Color.LimeGreen
        Me.rctnEnable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctnEnable.Location = New System.Drawing.Point(301, 194)
        Me.rctnEnable.Name = "rctnEnable"
        Me.rctnEnable.Size = New System.Drawing.Size(40, 16)
        Me.rctnEnable.TabIndex = 36
        Me.rctnEnable.TabStop = False
        '
        'rctStep
        '
        Me.rctStep.BackColor = System.Drawing.Color.Red
        Me.rctStep.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctStep.Location = New System.Drawing.Point(301, 175)
        Me.rctStep.Name = "rctStep"
        Me.rctStep.Size = New System.Drawing.Size(40, 16)
        Me.rctStep.TabIndex = 35
        Me.rctStep.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox55.Location = New System.Drawing.Point(301, 157)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox55.TabIndex = 34
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox56.Location = New System.Drawing.Point(301, 62)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox56.TabIndex = 33
        Me.PictureBox56.TabStop = False
        '
        'rctMode1
        '
        Me.rctMode1.BackColor = System.Drawing.Color.Red
        Me.rctMode1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctMode1.Location = New System.Drawing.Point(301, 119)
        Me.rctMode1.Name = "rctMode1"
        Me.rctMode1.Size = New System.Drawing.Size(40, 16)
        Me.rctMode1.TabIndex = 32
        Me.rctMode1.TabStop = False
        '
        'rctMode2
        '
        Me.rctMode2.BackColor = System.Drawing.Color.Red
        Me.rctMode2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rctMode2.Location = New System.Drawing.Point(301, 100)
        Me.rctMode2.Name = "rctMode2"
        Me.rctMode2.Size = New System.Drawing.Size(40, 16)
        Me.rctMode2.TabIndex = 31
        Me.rctMode2.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox59.Location = New System.Drawing.Point(301, 82)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox59.TabIndex = 30
        Me.PictureBox59.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox32.Location = New System.Drawing.Point(109, 249)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox32.TabIndex = 29
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox33.Location = New System.Drawing.Point(109, 304)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox33.TabIndex = 28
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox34.Location = New System.Drawing.Point(109, 286)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox34.TabIndex = 27
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox35.Location = New System.Drawing.Point(109, 268)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox35.TabIndex = 26
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox36.Location = New System.Drawing.Point(109, 231)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox36.TabIndex = 25
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox37.Location = New System.Drawing.Point(109, 212)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox37.TabIndex = 24
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox38.Location = New System.Drawing.Point(108, 137)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox38.TabIndex = 23
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox39.Location = New System.Drawing.Point(109, 194)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox39.TabIndex = 22
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox40.Location = New System.Drawing.Point(108, 175)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox40.TabIndex = 21
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Location = New System.Drawing.Point(108, 156)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox41.TabIndex = 20
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox42.Location = New System.Drawing.Point(108, 62)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox42.TabIndex = 19
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox43.Location = New System.Drawing.Point(108, 118)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox43.TabIndex = 18
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox44.Location = New System.Drawing.Point(108, 100)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox44.TabIndex = 17
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox45.Location = New System.Drawing.Point(108, 81)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(40, 16)
        Me.PictureBox45.TabIndex = 16
        Me.PictureBox45.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.BackColor = System.Drawing.Color.White
        Me.PictureBox60.Location = New System.Drawing.Point(165, 62)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox60.TabIndex = 98
        Me.PictureBox60.TabStop = False
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(460, 392)
        Me.ShapeContainer3.TabIndex = 114
        Me.ShapeContainer3.TabStop = False
        '
        'OvalShape2
        '
        Me.OvalShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape2.Location = New System.Drawing.Point(187, 45)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(24, 21)
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.DRV8825
        Me.PictureBox31.Location = New System.Drawing.Point(9, 45)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(436, 297)
        Me.PictureBox31.TabIndex = 0
        Me.PictureBox31.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label77)
        Me.GroupBox6.Controls.Add(Me.Accela)
        Me.GroupBox6.Controls.Add(Me.numTimeBase)
        Me.GroupBox6.Controls.Add(Me.numAccelRate)
        Me.GroupBox6.Controls.Add(Me.trkSpeed)
        Me.GroupBox6.Controls.Add(Me.Label75)
        Me.GroupBox6.Controls.Add(Me.numSpeed)
        Me.GroupBox6.Controls.Add(Me.btnStart)
        Me.GroupBox6.Controls.Add(Me.btnUpdate)
        Me.GroupBox6.Location = New System.Drawing.Point(481, 382)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(382, 146)
        Me.GroupBox6.TabIndex = 120
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Speed Control"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(239, 103)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(115, 13)
        Me.Label77.TabIndex = 41
        Me.Label77.Text = "Time Base (0 - 255 ms)"
        '
        'Accela
        '
        Me.Accela.AutoSize = True
        Me.Accela.Location = New System.Drawing.Point(238, 57)
        Me.Accela.Name = "Accela"
        Me.Accela.Size = New System.Drawing.Size(134, 13)
        Me.Accela.TabIndex = 40
        Me.Accela.Text = "Acceleration Rate (0 - 255)"
        '
        'numTimeBase
        '
        Me.numTimeBase.Location = New System.Drawing.Point(252, 119)
        Me.numTimeBase.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numTimeBase.Name = "numTimeBase"
        Me.numTimeBase.Size = New System.Drawing.Size(103, 20)
        Me.numTimeBase.TabIndex = 43
        Me.numTimeBase.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'numAccelRate
        '
        Me.numAccelRate.Location = New System.Drawing.Point(252, 74)
        Me.numAccelRate.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numAccelRate.Name = "numAccelRate"
        Me.numAccelRate.Size = New System.Drawing.Size(103, 20)
        Me.numAccelRate.TabIndex = 42
        Me.numAccelRate.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'trkSpeed
        '
        Me.trkSpeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.trkSpeed.LargeChange = 100
        Me.trkSpeed.Location = New System.Drawing.Point(6, 17)
        Me.trkSpeed.Maximum = 65535
        Me.trkSpeed.Minimum = 61
        Me.trkSpeed.Name = "trkSpeed"
        Me.trkSpeed.Size = New System.Drawing.Size(226, 45)
        Me.trkSpeed.TabIndex = 38
        Me.trkSpeed.TickFrequency = 1600
        Me.trkSpeed.Value = 1000
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(238, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(127, 13)
        Me.Label75.TabIndex = 37
        Me.Label75.Text = "Pulses Per Second (PPS)"
        '
        'numSpeed
        '
        Me.numSpeed.Location = New System.Drawing.Point(252, 29)
        Me.numSpeed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numSpeed.Minimum = New Decimal(New Integer() {61, 0, 0, 0})
        Me.numSpeed.Name = "numSpeed"
        Me.numSpeed.Size = New System.Drawing.Size(103, 20)
        Me.numSpeed.TabIndex = 39
        Me.numSpeed.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'btnStart
        '
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStart.Location = New System.Drawing.Point(20, 68)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(140, 23)
        Me.btnStart.TabIndex = 35
        Me.btnStart.Text = "Start Steps"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(20, 104)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(140, 23)
        Me.btnUpdate.TabIndex = 36
        Me.btnUpdate.Text = "Update Speed"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'SerialPort
        '
        Me.SerialPort.ReadTimeout = 100
        Me.SerialPort.WriteTimeout = 100
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ControlText
        Me.PictureBox3.Image = My.Resources.CalteZaLogo
        Me.PictureBox3.Location = New System.Drawing.Point(0, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(221, 42)
        Me.PictureBox3.TabIndex = 75
        Me.PictureBox3.TabStop = False
        '
        'DRV8824EVM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 584)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.pnlSecret)
        Me.Controls.Add(Me.grpBoxDebug)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DRV8824EVM"
        Me.Text = "DRV8824/25 EVM"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.grpBoxDebug.ResumeLayout(False)
        Me.grpBoxDebug.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.trkCurrentControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.numNumberSteps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctnReset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctnSleep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctDecay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctDir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctMode0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctnEnable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctMode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rctMode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.numTimeBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAccelRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
