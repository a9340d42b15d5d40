Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VacantRadio = New System.Windows.Forms.RadioButton
        Me.RedRadio = New System.Windows.Forms.RadioButton
        Me.BlueRadio = New System.Windows.Forms.RadioButton
        Me.GreenRadio = New System.Windows.Forms.RadioButton
        Me.Clearbutton = New System.Windows.Forms.Button
        Me.RunButton = New System.Windows.Forms.Button
        Me.StopButton = New System.Windows.Forms.Button
        Me.B1 = New System.Windows.Forms.Button
        Me.P1 = New System.Windows.Forms.Button
        Me.O1 = New System.Windows.Forms.Button
        Me.N1 = New System.Windows.Forms.Button
        Me.M1 = New System.Windows.Forms.Button
        Me.A1 = New System.Windows.Forms.Button
        Me.L1 = New System.Windows.Forms.Button
        Me.K1 = New System.Windows.Forms.Button
        Me.J1 = New System.Windows.Forms.Button
        Me.I1 = New System.Windows.Forms.Button
        Me.H1 = New System.Windows.Forms.Button
        Me.G1 = New System.Windows.Forms.Button
        Me.F1 = New System.Windows.Forms.Button
        Me.E1 = New System.Windows.Forms.Button
        Me.D1 = New System.Windows.Forms.Button
        Me.C1 = New System.Windows.Forms.Button
        Me.C2 = New System.Windows.Forms.Button
        Me.D2 = New System.Windows.Forms.Button
        Me.E2 = New System.Windows.Forms.Button
        Me.F2 = New System.Windows.Forms.Button
        Me.G2 = New System.Windows.Forms.Button
        Me.H2 = New System.Windows.Forms.Button
        Me.I2 = New System.Windows.Forms.Button
        Me.J2 = New System.Windows.Forms.Button
        Me.K2 = New System.Windows.Forms.Button
        Me.L2 = New System.Windows.Forms.Button
        Me.A2 = New System.Windows.Forms.Button
        Me.M2 = New System.Windows.Forms.Button
        Me.N2 = New System.Windows.Forms.Button
        Me.O2 = New System.Windows.Forms.Button
        Me.P2 = New System.Windows.Forms.Button
        Me.B2 = New System.Windows.Forms.Button
        Me.C3 = New System.Windows.Forms.Button
        Me.D3 = New System.Windows.Forms.Button
        Me.E3 = New System.Windows.Forms.Button
        Me.F3 = New System.Windows.Forms.Button
        Me.G3 = New System.Windows.Forms.Button
        Me.H3 = New System.Windows.Forms.Button
        Me.I3 = New System.Windows.Forms.Button
        Me.J3 = New System.Windows.Forms.Button
        Me.K3 = New System.Windows.Forms.Button
        Me.L3 = New System.Windows.Forms.Button
        Me.A3 = New System.Windows.Forms.Button
        Me.M3 = New System.Windows.Forms.Button
        Me.N3 = New System.Windows.Forms.Button
        Me.O3 = New System.Windows.Forms.Button
        Me.P3 = New System.Windows.Forms.Button
        Me.B3 = New System.Windows.Forms.Button
        Me.C4 = New System.Windows.Forms.Button
        Me.D4 = New System.Windows.Forms.Button
        Me.E4 = New System.Windows.Forms.Button
        Me.F4 = New System.Windows.Forms.Button
        Me.G4 = New System.Windows.Forms.Button
        Me.H4 = New System.Windows.Forms.Button
        Me.I4 = New System.Windows.Forms.Button
        Me.J4 = New System.Windows.Forms.Button
        Me.K4 = New System.Windows.Forms.Button
        Me.L4 = New System.Windows.Forms.Button
        Me.A4 = New System.Windows.Forms.Button
        Me.M4 = New System.Windows.Forms.Button
        Me.N4 = New System.Windows.Forms.Button
        Me.O4 = New System.Windows.Forms.Button
        Me.P4 = New System.Windows.Forms.Button
        Me.B4 = New System.Windows.Forms.Button
        Me.C5 = New System.Windows.Forms.Button
        Me.D5 = New System.Windows.Forms.Button
        Me.E5 = New System.Windows.Forms.Button
        Me.F5 = New System.Windows.Forms.Button
        Me.G5 = New System.Windows.Forms.Button
        Me.H5 = New System.Windows.Forms.Button
        Me.I5 = New System.Windows.Forms.Button
        Me.J5 = New System.Windows.Forms.Button
        Me.K5 = New System.Windows.Forms.Button
        Me.L5 = New System.Windows.Forms.Button
        Me.A5 = New System.Windows.Forms.Button
        Me.M5 = New System.Windows.Forms.Button
        Me.N5 = New System.Windows.Forms.Button
        Me.O5 = New System.Windows.Forms.Button
        Me.P5 = New System.Windows.Forms.Button
        Me.B5 = New System.Windows.Forms.Button
        Me.C6 = New System.Windows.Forms.Button
        Me.D6 = New System.Windows.Forms.Button
        Me.E6 = New System.Windows.Forms.Button
        Me.F6 = New System.Windows.Forms.Button
        Me.G6 = New System.Windows.Forms.Button
        Me.H6 = New System.Windows.Forms.Button
        Me.I6 = New System.Windows.Forms.Button
        Me.J6 = New System.Windows.Forms.Button
        Me.K6 = New System.Windows.Forms.Button
        Me.L6 = New System.Windows.Forms.Button
        Me.A6 = New System.Windows.Forms.Button
        Me.M6 = New System.Windows.Forms.Button
        Me.N6 = New System.Windows.Forms.Button
        Me.O6 = New System.Windows.Forms.Button
        Me.P6 = New System.Windows.Forms.Button
        Me.B6 = New System.Windows.Forms.Button
        Me.C7 = New System.Windows.Forms.Button
        Me.D7 = New System.Windows.Forms.Button
        Me.E7 = New System.Windows.Forms.Button
        Me.F7 = New System.Windows.Forms.Button
        Me.G7 = New System.Windows.Forms.Button
        Me.H7 = New System.Windows.Forms.Button
        Me.I7 = New System.Windows.Forms.Button
        Me.J7 = New System.Windows.Forms.Button
        Me.K7 = New System.Windows.Forms.Button
        Me.L7 = New System.Windows.Forms.Button
        Me.A7 = New System.Windows.Forms.Button
        Me.M7 = New System.Windows.Forms.Button
        Me.N7 = New System.Windows.Forms.Button
        Me.O7 = New System.Windows.Forms.Button
        Me.P7 = New System.Windows.Forms.Button
        Me.B7 = New System.Windows.Forms.Button
        Me.C8 = New System.Windows.Forms.Button
        Me.D8 = New System.Windows.Forms.Button
        Me.E8 = New System.Windows.Forms.Button
        Me.F8 = New System.Windows.Forms.Button
        Me.G8 = New System.Windows.Forms.Button
        Me.H8 = New System.Windows.Forms.Button
        Me.I8 = New System.Windows.Forms.Button
        Me.J8 = New System.Windows.Forms.Button
        Me.K8 = New System.Windows.Forms.Button
        Me.L8 = New System.Windows.Forms.Button
        Me.A8 = New System.Windows.Forms.Button
        Me.M8 = New System.Windows.Forms.Button
        Me.N8 = New System.Windows.Forms.Button
        Me.O8 = New System.Windows.Forms.Button
        Me.P8 = New System.Windows.Forms.Button
        Me.B8 = New System.Windows.Forms.Button
        Me.C16 = New System.Windows.Forms.Button
        Me.D16 = New System.Windows.Forms.Button
        Me.E16 = New System.Windows.Forms.Button
        Me.F16 = New System.Windows.Forms.Button
        Me.G16 = New System.Windows.Forms.Button
        Me.H16 = New System.Windows.Forms.Button
        Me.I16 = New System.Windows.Forms.Button
        Me.J16 = New System.Windows.Forms.Button
        Me.K16 = New System.Windows.Forms.Button
        Me.L16 = New System.Windows.Forms.Button
        Me.A16 = New System.Windows.Forms.Button
        Me.M16 = New System.Windows.Forms.Button
        Me.N16 = New System.Windows.Forms.Button
        Me.O16 = New System.Windows.Forms.Button
        Me.P16 = New System.Windows.Forms.Button
        Me.B16 = New System.Windows.Forms.Button
        Me.C15 = New System.Windows.Forms.Button
        Me.D15 = New System.Windows.Forms.Button
        Me.E15 = New System.Windows.Forms.Button
        Me.F15 = New System.Windows.Forms.Button
        Me.G15 = New System.Windows.Forms.Button
        Me.H15 = New System.Windows.Forms.Button
        Me.I15 = New System.Windows.Forms.Button
        Me.J15 = New System.Windows.Forms.Button
        Me.K15 = New System.Windows.Forms.Button
        Me.L15 = New System.Windows.Forms.Button
        Me.A15 = New System.Windows.Forms.Button
        Me.M15 = New System.Windows.Forms.Button
        Me.N15 = New System.Windows.Forms.Button
        Me.O15 = New System.Windows.Forms.Button
        Me.P15 = New System.Windows.Forms.Button
        Me.B15 = New System.Windows.Forms.Button
        Me.C14 = New System.Windows.Forms.Button
        Me.D14 = New System.Windows.Forms.Button
        Me.E14 = New System.Windows.Forms.Button
        Me.F14 = New System.Windows.Forms.Button
        Me.G14 = New System.Windows.Forms.Button
        Me.H14 = New System.Windows.Forms.Button
        Me.I14 = New System.Windows.Forms.Button
        Me.J14 = New System.Windows.Forms.Button
        Me.K14 = New System.Windows.Forms.Button
        Me.L14 = New System.Windows.Forms.Button
        Me.A14 = New System.Windows.Forms.Button
        Me.M14 = New System.Windows.Forms.Button
        Me.N14 = New System.Windows.Forms.Button
        Me.O14 = New System.Windows.Forms.Button
        Me.P14 = New System.Windows.Forms.Button
        Me.B14 = New System.Windows.Forms.Button
        Me.C13 = New System.Windows.Forms.Button
        Me.D13 = New System.Windows.Forms.Button
        Me.E13 = New System.Windows.Forms.Button
        Me.F13 = New System.Windows.Forms.Button
        Me.G13 = New System.Windows.Forms.Button
        Me.H13 = New System.Windows.Forms.Button
        Me.I13 = New System.Windows.Forms.Button
        Me.J13 = New System.Windows.Forms.Button
        Me.K13 = New System.Windows.Forms.Button
        Me.L13 = New System.Windows.Forms.Button
        Me.A13 = New System.Windows.Forms.Button
        Me.M13 = New System.Windows.Forms.Button
        Me.N13 = New System.Windows.Forms.Button
        Me.O13 = New System.Windows.Forms.Button
        Me.P13 = New System.Windows.Forms.Button
        Me.B13 = New System.Windows.Forms.Button
        Me.C12 = New System.Windows.Forms.Button
        Me.D12 = New System.Windows.Forms.Button
        Me.E12 = New System.Windows.Forms.Button
        Me.F12 = New System.Windows.Forms.Button
        Me.G12 = New System.Windows.Forms.Button
        Me.H12 = New System.Windows.Forms.Button
        Me.I12 = New System.Windows.Forms.Button
        Me.J12 = New System.Windows.Forms.Button
        Me.K12 = New System.Windows.Forms.Button
        Me.L12 = New System.Windows.Forms.Button
        Me.A12 = New System.Windows.Forms.Button
        Me.M12 = New System.Windows.Forms.Button
        Me.N12 = New System.Windows.Forms.Button
        Me.O12 = New System.Windows.Forms.Button
        Me.P12 = New System.Windows.Forms.Button
        Me.B12 = New System.Windows.Forms.Button
        Me.C11 = New System.Windows.Forms.Button
        Me.D11 = New System.Windows.Forms.Button
        Me.E11 = New System.Windows.Forms.Button
        Me.F11 = New System.Windows.Forms.Button
        Me.G11 = New System.Windows.Forms.Button
        Me.H11 = New System.Windows.Forms.Button
        Me.I11 = New System.Windows.Forms.Button
        Me.J11 = New System.Windows.Forms.Button
        Me.K11 = New System.Windows.Forms.Button
        Me.L11 = New System.Windows.Forms.Button
        Me.A11 = New System.Windows.Forms.Button
        Me.M11 = New System.Windows.Forms.Button
        Me.N11 = New System.Windows.Forms.Button
        Me.O11 = New System.Windows.Forms.Button
        Me.P11 = New System.Windows.Forms.Button
        Me.B11 = New System.Windows.Forms.Button
        Me.C10 = New System.Windows.Forms.Button
        Me.D10 = New System.Windows.Forms.Button
        Me.E10 = New System.Windows.Forms.Button
        Me.F10 = New System.Windows.Forms.Button
        Me.G10 = New System.Windows.Forms.Button
        Me.H10 = New System.Windows.Forms.Button
        Me.I10 = New System.Windows.Forms.Button
        Me.J10 = New System.Windows.Forms.Button
        Me.K10 = New System.Windows.Forms.Button
        Me.L10 = New System.Windows.Forms.Button
        Me.A10 = New System.Windows.Forms.Button
        Me.M10 = New System.Windows.Forms.Button
        Me.N10 = New System.Windows.Forms.Button
        Me.O10 = New System.Windows.Forms.Button
        Me.P10 = New System.Windows.Forms.Button
        Me.B10 = New System.Windows.Forms.Button
        Me.C9 = New System.Windows.Forms.Button
        Me.D9 = New System.Windows.Forms.Button
        Me.E9 = New System.Windows.Forms.Button
        Me.F9 = New System.Windows.Forms.Button
        Me.G9 = New System.Windows.Forms.Button
        Me.H9 = New System.Windows.Forms.Button
        Me.I9 = New System.Windows.Forms.Button
        Me.J9 = New System.Windows.Forms.Button
        Me.K9 = New System.Windows.Forms.Button
        Me.L9 = New System.Windows.Forms.Button
        Me.A9 = New System.Windows.Forms.Button
        Me.M9 = New System.Windows.Forms.Button
        Me.N9 = New System.Windows.Forms.Button
        Me.O9 = New System.Windows.Forms.Button
        Me.P9 = New System.Windows.Forms.Button
        Me.B9 = New System.Windows.Forms.Button
        Me.IterationText = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.RunCount = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PBCount = New System.Windows.Forms.ProgressBar
        Me.lblProgressBar = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RulesToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(517, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadMenu, Me.SaveMenu, Me.ExitMenu})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'LoadMenu
        '
        Me.LoadMenu.Name = "LoadMenu"
        Me.LoadMenu.Size = New System.Drawing.Size(109, 22)
        Me.LoadMenu.Text = "Load"
        '
        'SaveMenu
        '
        Me.SaveMenu.Name = "SaveMenu"
        Me.SaveMenu.Size = New System.Drawing.Size(109, 22)
        Me.SaveMenu.Text = "Save"
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Size = New System.Drawing.Size(109, 22)
        Me.ExitMenu.Text = "Exit"
        '
        'RulesToolStripMenuItem
        '
        Me.RulesToolStripMenuItem.Name = "RulesToolStripMenuItem"
        Me.RulesToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.RulesToolStripMenuItem.Text = "Rules"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'VacantRadio
        '
        Me.VacantRadio.AutoSize = True
        Me.VacantRadio.Location = New System.Drawing.Point(404, 74)
        Me.VacantRadio.Name = "VacantRadio"
        Me.VacantRadio.Size = New System.Drawing.Size(89, 17)
        Me.VacantRadio.TabIndex = 1
        Me.VacantRadio.TabStop = True
        Me.VacantRadio.Text = "Make Vacant"
        Me.VacantRadio.UseVisualStyleBackColor = True
        '
        'RedRadio
        '
        Me.RedRadio.AutoSize = True
        Me.RedRadio.Location = New System.Drawing.Point(404, 108)
        Me.RedRadio.Name = "RedRadio"
        Me.RedRadio.Size = New System.Drawing.Size(75, 17)
        Me.RedRadio.TabIndex = 2
        Me.RedRadio.TabStop = True
        Me.RedRadio.Text = "Make Red"
        Me.RedRadio.UseVisualStyleBackColor = True
        '
        'BlueRadio
        '
        Me.BlueRadio.AutoSize = True
        Me.BlueRadio.Location = New System.Drawing.Point(404, 142)
        Me.BlueRadio.Name = "BlueRadio"
        Me.BlueRadio.Size = New System.Drawing.Size(76, 17)
        Me.BlueRadio.TabIndex = 3
        Me.BlueRadio.TabStop = True
        Me.BlueRadio.Text = "Make Blue"
        Me.BlueRadio.UseVisualStyleBackColor = True
        '
        'GreenRadio
        '
        Me.GreenRadio.AutoSize = True
        Me.GreenRadio.Location = New System.Drawing.Point(404, 176)
        Me.GreenRadio.Name = "GreenRadio"
        Me.GreenRadio.Size = New System.Drawing.Size(84, 17)
        Me.GreenRadio.TabIndex = 4
        Me.GreenRadio.TabStop = True
        Me.GreenRadio.Text = "Make Green"
        Me.GreenRadio.UseVisualStyleBackColor = True
        '
        'Clearbutton
        '
        Me.Clearbutton.Location = New System.Drawing.Point(412, 217)
        Me.Clearbutton.Name = "Clearbutton"
        Me.Clearbutton.Size = New System.Drawing.Size(66, 29)
        Me.Clearbutton.TabIndex = 5
        Me.Clearbutton.Text = "Clear"
        Me.Clearbutton.UseVisualStyleBackColor = True
        '
        'RunButton
        '
        Me.RunButton.Location = New System.Drawing.Point(402, 264)
        Me.RunButton.Name = "RunButton"
        Me.RunButton.Size = New System.Drawing.Size(76, 43)
        Me.RunButton.TabIndex = 6
        Me.RunButton.Text = "RUN"
        Me.RunButton.UseVisualStyleBackColor = True
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(402, 330)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(76, 43)
        Me.StopButton.TabIndex = 8
        Me.StopButton.Text = "STOP"
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.Color.White
        Me.B1.Location = New System.Drawing.Point(40, 44)
        Me.B1.Margin = New System.Windows.Forms.Padding(0)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(22, 22)
        Me.B1.TabIndex = 27
        Me.B1.UseVisualStyleBackColor = False
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.White
        Me.P1.Location = New System.Drawing.Point(348, 44)
        Me.P1.Margin = New System.Windows.Forms.Padding(0)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(22, 22)
        Me.P1.TabIndex = 251
        Me.P1.UseVisualStyleBackColor = False
        '
        'O1
        '
        Me.O1.BackColor = System.Drawing.Color.White
        Me.O1.Location = New System.Drawing.Point(326, 44)
        Me.O1.Margin = New System.Windows.Forms.Padding(0)
        Me.O1.Name = "O1"
        Me.O1.Size = New System.Drawing.Size(22, 22)
        Me.O1.TabIndex = 235
        Me.O1.UseVisualStyleBackColor = False
        '
        'N1
        '
        Me.N1.BackColor = System.Drawing.Color.White
        Me.N1.Location = New System.Drawing.Point(304, 44)
        Me.N1.Margin = New System.Windows.Forms.Padding(0)
        Me.N1.Name = "N1"
        Me.N1.Size = New System.Drawing.Size(22, 22)
        Me.N1.TabIndex = 219
        Me.N1.UseVisualStyleBackColor = False
        '
        'M1
        '
        Me.M1.BackColor = System.Drawing.Color.White
        Me.M1.Location = New System.Drawing.Point(282, 44)
        Me.M1.Margin = New System.Windows.Forms.Padding(0)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(22, 22)
        Me.M1.TabIndex = 203
        Me.M1.UseVisualStyleBackColor = False
        '
        'A1
        '
        Me.A1.BackColor = System.Drawing.Color.White
        Me.A1.Location = New System.Drawing.Point(18, 44)
        Me.A1.Margin = New System.Windows.Forms.Padding(0)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(22, 22)
        Me.A1.TabIndex = 11
        Me.A1.UseVisualStyleBackColor = False
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.Location = New System.Drawing.Point(260, 44)
        Me.L1.Margin = New System.Windows.Forms.Padding(0)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(22, 22)
        Me.L1.TabIndex = 187
        Me.L1.UseVisualStyleBackColor = False
        '
        'K1
        '
        Me.K1.BackColor = System.Drawing.Color.White
        Me.K1.Location = New System.Drawing.Point(238, 44)
        Me.K1.Margin = New System.Windows.Forms.Padding(0)
        Me.K1.Name = "K1"
        Me.K1.Size = New System.Drawing.Size(22, 22)
        Me.K1.TabIndex = 171
        Me.K1.UseVisualStyleBackColor = False
        '
        'J1
        '
        Me.J1.BackColor = System.Drawing.Color.White
        Me.J1.Location = New System.Drawing.Point(216, 44)
        Me.J1.Margin = New System.Windows.Forms.Padding(0)
        Me.J1.Name = "J1"
        Me.J1.Size = New System.Drawing.Size(22, 22)
        Me.J1.TabIndex = 155
        Me.J1.UseVisualStyleBackColor = False
        '
        'I1
        '
        Me.I1.BackColor = System.Drawing.Color.White
        Me.I1.Location = New System.Drawing.Point(194, 44)
        Me.I1.Margin = New System.Windows.Forms.Padding(0)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(22, 22)
        Me.I1.TabIndex = 139
        Me.I1.UseVisualStyleBackColor = False
        '
        'H1
        '
        Me.H1.BackColor = System.Drawing.Color.White
        Me.H1.Location = New System.Drawing.Point(172, 44)
        Me.H1.Margin = New System.Windows.Forms.Padding(0)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(22, 22)
        Me.H1.TabIndex = 123
        Me.H1.UseVisualStyleBackColor = False
        '
        'G1
        '
        Me.G1.BackColor = System.Drawing.Color.White
        Me.G1.Location = New System.Drawing.Point(150, 44)
        Me.G1.Margin = New System.Windows.Forms.Padding(0)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(22, 22)
        Me.G1.TabIndex = 107
        Me.G1.UseVisualStyleBackColor = False
        '
        'F1
        '
        Me.F1.BackColor = System.Drawing.Color.White
        Me.F1.Location = New System.Drawing.Point(128, 44)
        Me.F1.Margin = New System.Windows.Forms.Padding(0)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(22, 22)
        Me.F1.TabIndex = 91
        Me.F1.UseVisualStyleBackColor = False
        '
        'E1
        '
        Me.E1.BackColor = System.Drawing.Color.White
        Me.E1.Location = New System.Drawing.Point(106, 44)
        Me.E1.Margin = New System.Windows.Forms.Padding(0)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(22, 22)
        Me.E1.TabIndex = 75
        Me.E1.UseVisualStyleBackColor = False
        '
        'D1
        '
        Me.D1.BackColor = System.Drawing.Color.White
        Me.D1.Location = New System.Drawing.Point(84, 44)
        Me.D1.Margin = New System.Windows.Forms.Padding(0)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(22, 22)
        Me.D1.TabIndex = 59
        Me.D1.UseVisualStyleBackColor = False
        '
        'C1
        '
        Me.C1.BackColor = System.Drawing.Color.White
        Me.C1.Location = New System.Drawing.Point(62, 44)
        Me.C1.Margin = New System.Windows.Forms.Padding(0)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(22, 22)
        Me.C1.TabIndex = 43
        Me.C1.UseVisualStyleBackColor = False
        '
        'C2
        '
        Me.C2.BackColor = System.Drawing.Color.White
        Me.C2.Location = New System.Drawing.Point(62, 66)
        Me.C2.Margin = New System.Windows.Forms.Padding(0)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(22, 22)
        Me.C2.TabIndex = 44
        Me.C2.UseVisualStyleBackColor = False
        '
        'D2
        '
        Me.D2.BackColor = System.Drawing.Color.White
        Me.D2.Location = New System.Drawing.Point(84, 66)
        Me.D2.Margin = New System.Windows.Forms.Padding(0)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(22, 22)
        Me.D2.TabIndex = 60
        Me.D2.UseVisualStyleBackColor = False
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.Color.White
        Me.E2.Location = New System.Drawing.Point(106, 66)
        Me.E2.Margin = New System.Windows.Forms.Padding(0)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(22, 22)
        Me.E2.TabIndex = 76
        Me.E2.UseVisualStyleBackColor = False
        '
        'F2
        '
        Me.F2.BackColor = System.Drawing.Color.White
        Me.F2.Location = New System.Drawing.Point(128, 66)
        Me.F2.Margin = New System.Windows.Forms.Padding(0)
        Me.F2.Name = "F2"
        Me.F2.Size = New System.Drawing.Size(22, 22)
        Me.F2.TabIndex = 92
        Me.F2.UseVisualStyleBackColor = False
        '
        'G2
        '
        Me.G2.BackColor = System.Drawing.Color.White
        Me.G2.Location = New System.Drawing.Point(150, 66)
        Me.G2.Margin = New System.Windows.Forms.Padding(0)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(22, 22)
        Me.G2.TabIndex = 108
        Me.G2.UseVisualStyleBackColor = False
        '
        'H2
        '
        Me.H2.BackColor = System.Drawing.Color.White
        Me.H2.Location = New System.Drawing.Point(172, 66)
        Me.H2.Margin = New System.Windows.Forms.Padding(0)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(22, 22)
        Me.H2.TabIndex = 124
        Me.H2.UseVisualStyleBackColor = False
        '
        'I2
        '
        Me.I2.BackColor = System.Drawing.Color.White
        Me.I2.Location = New System.Drawing.Point(194, 66)
        Me.I2.Margin = New System.Windows.Forms.Padding(0)
        Me.I2.Name = "I2"
        Me.I2.Size = New System.Drawing.Size(22, 22)
        Me.I2.TabIndex = 140
        Me.I2.UseVisualStyleBackColor = False
        '
        'J2
        '
        Me.J2.BackColor = System.Drawing.Color.White
        Me.J2.Location = New System.Drawing.Point(216, 66)
        Me.J2.Margin = New System.Windows.Forms.Padding(0)
        Me.J2.Name = "J2"
        Me.J2.Size = New System.Drawing.Size(22, 22)
        Me.J2.TabIndex = 156
        Me.J2.UseVisualStyleBackColor = False
        '
        'K2
        '
        Me.K2.BackColor = System.Drawing.Color.White
        Me.K2.Location = New System.Drawing.Point(238, 66)
        Me.K2.Margin = New System.Windows.Forms.Padding(0)
        Me.K2.Name = "K2"
        Me.K2.Size = New System.Drawing.Size(22, 22)
        Me.K2.TabIndex = 172
        Me.K2.UseVisualStyleBackColor = False
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.White
        Me.L2.Location = New System.Drawing.Point(260, 66)
        Me.L2.Margin = New System.Windows.Forms.Padding(0)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(22, 22)
        Me.L2.TabIndex = 188
        Me.L2.UseVisualStyleBackColor = False
        '
        'A2
        '
        Me.A2.BackColor = System.Drawing.Color.White
        Me.A2.Location = New System.Drawing.Point(18, 66)
        Me.A2.Margin = New System.Windows.Forms.Padding(0)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(22, 22)
        Me.A2.TabIndex = 12
        Me.A2.UseVisualStyleBackColor = False
        '
        'M2
        '
        Me.M2.BackColor = System.Drawing.Color.White
        Me.M2.Location = New System.Drawing.Point(282, 66)
        Me.M2.Margin = New System.Windows.Forms.Padding(0)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(22, 22)
        Me.M2.TabIndex = 204
        Me.M2.UseVisualStyleBackColor = False
        '
        'N2
        '
        Me.N2.BackColor = System.Drawing.Color.White
        Me.N2.Location = New System.Drawing.Point(304, 66)
        Me.N2.Margin = New System.Windows.Forms.Padding(0)
        Me.N2.Name = "N2"
        Me.N2.Size = New System.Drawing.Size(22, 22)
        Me.N2.TabIndex = 220
        Me.N2.UseVisualStyleBackColor = False
        '
        'O2
        '
        Me.O2.BackColor = System.Drawing.Color.White
        Me.O2.Location = New System.Drawing.Point(326, 66)
        Me.O2.Margin = New System.Windows.Forms.Padding(0)
        Me.O2.Name = "O2"
        Me.O2.Size = New System.Drawing.Size(22, 22)
        Me.O2.TabIndex = 236
        Me.O2.UseVisualStyleBackColor = False
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.White
        Me.P2.Location = New System.Drawing.Point(348, 66)
        Me.P2.Margin = New System.Windows.Forms.Padding(0)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(22, 22)
        Me.P2.TabIndex = 252
        Me.P2.UseVisualStyleBackColor = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.Color.White
        Me.B2.Location = New System.Drawing.Point(40, 66)
        Me.B2.Margin = New System.Windows.Forms.Padding(0)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(22, 22)
        Me.B2.TabIndex = 28
        Me.B2.UseVisualStyleBackColor = False
        '
        'C3
        '
        Me.C3.BackColor = System.Drawing.Color.White
        Me.C3.Location = New System.Drawing.Point(62, 88)
        Me.C3.Margin = New System.Windows.Forms.Padding(0)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(22, 22)
        Me.C3.TabIndex = 45
        Me.C3.UseVisualStyleBackColor = False
        '
        'D3
        '
        Me.D3.BackColor = System.Drawing.Color.White
        Me.D3.Location = New System.Drawing.Point(84, 88)
        Me.D3.Margin = New System.Windows.Forms.Padding(0)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(22, 22)
        Me.D3.TabIndex = 61
        Me.D3.UseVisualStyleBackColor = False
        '
        'E3
        '
        Me.E3.BackColor = System.Drawing.Color.White
        Me.E3.Location = New System.Drawing.Point(106, 88)
        Me.E3.Margin = New System.Windows.Forms.Padding(0)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(22, 22)
        Me.E3.TabIndex = 77
        Me.E3.UseVisualStyleBackColor = False
        '
        'F3
        '
        Me.F3.BackColor = System.Drawing.Color.White
        Me.F3.Location = New System.Drawing.Point(128, 88)
        Me.F3.Margin = New System.Windows.Forms.Padding(0)
        Me.F3.Name = "F3"
        Me.F3.Size = New System.Drawing.Size(22, 22)
        Me.F3.TabIndex = 93
        Me.F3.UseVisualStyleBackColor = False
        '
        'G3
        '
        Me.G3.BackColor = System.Drawing.Color.White
        Me.G3.Location = New System.Drawing.Point(150, 88)
        Me.G3.Margin = New System.Windows.Forms.Padding(0)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(22, 22)
        Me.G3.TabIndex = 109
        Me.G3.UseVisualStyleBackColor = False
        '
        'H3
        '
        Me.H3.BackColor = System.Drawing.Color.White
        Me.H3.Location = New System.Drawing.Point(172, 88)
        Me.H3.Margin = New System.Windows.Forms.Padding(0)
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(22, 22)
        Me.H3.TabIndex = 125
        Me.H3.UseVisualStyleBackColor = False
        '
        'I3
        '
        Me.I3.BackColor = System.Drawing.Color.White
        Me.I3.Location = New System.Drawing.Point(194, 88)
        Me.I3.Margin = New System.Windows.Forms.Padding(0)
        Me.I3.Name = "I3"
        Me.I3.Size = New System.Drawing.Size(22, 22)
        Me.I3.TabIndex = 141
        Me.I3.UseVisualStyleBackColor = False
        '
        'J3
        '
        Me.J3.BackColor = System.Drawing.Color.White
        Me.J3.Location = New System.Drawing.Point(216, 88)
        Me.J3.Margin = New System.Windows.Forms.Padding(0)
        Me.J3.Name = "J3"
        Me.J3.Size = New System.Drawing.Size(22, 22)
        Me.J3.TabIndex = 157
        Me.J3.UseVisualStyleBackColor = False
        '
        'K3
        '
        Me.K3.BackColor = System.Drawing.Color.White
        Me.K3.Location = New System.Drawing.Point(238, 88)
        Me.K3.Margin = New System.Windows.Forms.Padding(0)
        Me.K3.Name = "K3"
        Me.K3.Size = New System.Drawing.Size(22, 22)
        Me.K3.TabIndex = 173
        Me.K3.UseVisualStyleBackColor = False
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.White
        Me.L3.Location = New System.Drawing.Point(260, 88)
        Me.L3.Margin = New System.Windows.Forms.Padding(0)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(22, 22)
        Me.L3.TabIndex = 189
        Me.L3.UseVisualStyleBackColor = False
        '
        'A3
        '
        Me.A3.BackColor = System.Drawing.Color.White
        Me.A3.Location = New System.Drawing.Point(18, 88)
        Me.A3.Margin = New System.Windows.Forms.Padding(0)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(22, 22)
        Me.A3.TabIndex = 13
        Me.A3.UseVisualStyleBackColor = False
        '
        'M3
        '
        Me.M3.BackColor = System.Drawing.Color.White
        Me.M3.Location = New System.Drawing.Point(282, 88)
        Me.M3.Margin = New System.Windows.Forms.Padding(0)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(22, 22)
        Me.M3.TabIndex = 205
        Me.M3.UseVisualStyleBackColor = False
        '
        'N3
        '
        Me.N3.BackColor = System.Drawing.Color.White
        Me.N3.Location = New System.Drawing.Point(304, 88)
        Me.N3.Margin = New System.Windows.Forms.Padding(0)
        Me.N3.Name = "N3"
        Me.N3.Size = New System.Drawing.Size(22, 22)
        Me.N3.TabIndex = 221
        Me.N3.UseVisualStyleBackColor = False
        '
        'O3
        '
        Me.O3.BackColor = System.Drawing.Color.White
        Me.O3.Location = New System.Drawing.Point(326, 88)
        Me.O3.Margin = New System.Windows.Forms.Padding(0)
        Me.O3.Name = "O3"
        Me.O3.Size = New System.Drawing.Size(22, 22)
        Me.O3.TabIndex = 237
        Me.O3.UseVisualStyleBackColor = False
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.White
        Me.P3.Location = New System.Drawing.Point(348, 88)
        Me.P3.Margin = New System.Windows.Forms.Padding(0)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(22, 22)
        Me.P3.TabIndex = 253
        Me.P3.UseVisualStyleBackColor = False
        '
        'B3
        '
        Me.B3.BackColor = System.Drawing.Color.White
        Me.B3.Location = New System.Drawing.Point(40, 88)
        Me.B3.Margin = New System.Windows.Forms.Padding(0)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(22, 22)
        Me.B3.TabIndex = 29
        Me.B3.UseVisualStyleBackColor = False
        '
        'C4
        '
        Me.C4.BackColor = System.Drawing.Color.White
        Me.C4.Location = New System.Drawing.Point(62, 110)
        Me.C4.Margin = New System.Windows.Forms.Padding(0)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(22, 22)
        Me.C4.TabIndex = 46
        Me.C4.UseVisualStyleBackColor = False
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.Color.White
        Me.D4.Location = New System.Drawing.Point(84, 110)
        Me.D4.Margin = New System.Windows.Forms.Padding(0)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(22, 22)
        Me.D4.TabIndex = 62
        Me.D4.UseVisualStyleBackColor = False
        '
        'E4
        '
        Me.E4.BackColor = System.Drawing.Color.White
        Me.E4.Location = New System.Drawing.Point(106, 110)
        Me.E4.Margin = New System.Windows.Forms.Padding(0)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(22, 22)
        Me.E4.TabIndex = 78
        Me.E4.UseVisualStyleBackColor = False
        '
        'F4
        '
        Me.F4.BackColor = System.Drawing.Color.White
        Me.F4.Location = New System.Drawing.Point(128, 110)
        Me.F4.Margin = New System.Windows.Forms.Padding(0)
        Me.F4.Name = "F4"
        Me.F4.Size = New System.Drawing.Size(22, 22)
        Me.F4.TabIndex = 94
        Me.F4.UseVisualStyleBackColor = False
        '
        'G4
        '
        Me.G4.BackColor = System.Drawing.Color.White
        Me.G4.Location = New System.Drawing.Point(150, 110)
        Me.G4.Margin = New System.Windows.Forms.Padding(0)
        Me.G4.Name = "G4"
        Me.G4.Size = New System.Drawing.Size(22, 22)
        Me.G4.TabIndex = 110
        Me.G4.UseVisualStyleBackColor = False
        '
        'H4
        '
        Me.H4.BackColor = System.Drawing.Color.White
        Me.H4.Location = New System.Drawing.Point(172, 110)
        Me.H4.Margin = New System.Windows.Forms.Padding(0)
        Me.H4.Name = "H4"
        Me.H4.Size = New System.Drawing.Size(22, 22)
        Me.H4.TabIndex = 126
        Me.H4.UseVisualStyleBackColor = False
        '
        'I4
        '
        Me.I4.BackColor = System.Drawing.Color.White
        Me.I4.Location = New System.Drawing.Point(194, 110)
        Me.I4.Margin = New System.Windows.Forms.Padding(0)
        Me.I4.Name = "I4"
        Me.I4.Size = New System.Drawing.Size(22, 22)
        Me.I4.TabIndex = 142
        Me.I4.UseVisualStyleBackColor = False
        '
        'J4
        '
        Me.J4.BackColor = System.Drawing.Color.White
        Me.J4.Location = New System.Drawing.Point(216, 110)
        Me.J4.Margin = New System.Windows.Forms.Padding(0)
        Me.J4.Name = "J4"
        Me.J4.Size = New System.Drawing.Size(22, 22)
        Me.J4.TabIndex = 158
        Me.J4.UseVisualStyleBackColor = False
        '
        'K4
        '
        Me.K4.BackColor = System.Drawing.Color.White
        Me.K4.Location = New System.Drawing.Point(238, 110)
        Me.K4.Margin = New System.Windows.Forms.Padding(0)
        Me.K4.Name = "K4"
        Me.K4.Size = New System.Drawing.Size(22, 22)
        Me.K4.TabIndex = 174
        Me.K4.UseVisualStyleBackColor = False
        '
        'L4
        '
        Me.L4.BackColor = System.Drawing.Color.White
        Me.L4.Location = New System.Drawing.Point(260, 110)
        Me.L4.Margin = New System.Windows.Forms.Padding(0)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(22, 22)
        Me.L4.TabIndex = 190
        Me.L4.UseVisualStyleBackColor = False
        '
        'A4
        '
        Me.A4.BackColor = System.Drawing.Color.White
        Me.A4.Location = New System.Drawing.Point(18, 110)
        Me.A4.Margin = New System.Windows.Forms.Padding(0)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(22, 22)
        Me.A4.TabIndex = 14
        Me.A4.UseVisualStyleBackColor = False
        '
        'M4
        '
        Me.M4.BackColor = System.Drawing.Color.White
        Me.M4.Location = New System.Drawing.Point(282, 110)
        Me.M4.Margin = New System.Windows.Forms.Padding(0)
        Me.M4.Name = "M4"
        Me.M4.Size = New System.Drawing.Size(22, 22)
        Me.M4.TabIndex = 206
        Me.M4.UseVisualStyleBackColor = False
        '
        'N4
        '
        Me.N4.BackColor = System.Drawing.Color.White
        Me.N4.Location = New System.Drawing.Point(304, 110)
        Me.N4.Margin = New System.Windows.Forms.Padding(0)
        Me.N4.Name = "N4"
        Me.N4.Size = New System.Drawing.Size(22, 22)
        Me.N4.TabIndex = 222
        Me.N4.UseVisualStyleBackColor = False
        '
        'O4
        '
        Me.O4.BackColor = System.Drawing.Color.White
        Me.O4.Location = New System.Drawing.Point(326, 110)
        Me.O4.Margin = New System.Windows.Forms.Padding(0)
        Me.O4.Name = "O4"
        Me.O4.Size = New System.Drawing.Size(22, 22)
        Me.O4.TabIndex = 238
        Me.O4.UseVisualStyleBackColor = False
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.White
        Me.P4.Location = New System.Drawing.Point(348, 110)
        Me.P4.Margin = New System.Windows.Forms.Padding(0)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(22, 22)
        Me.P4.TabIndex = 254
        Me.P4.UseVisualStyleBackColor = False
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.Color.White
        Me.B4.Location = New System.Drawing.Point(40, 110)
        Me.B4.Margin = New System.Windows.Forms.Padding(0)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(22, 22)
        Me.B4.TabIndex = 30
        Me.B4.UseVisualStyleBackColor = False
        '
        'C5
        '
        Me.C5.BackColor = System.Drawing.Color.White
        Me.C5.Location = New System.Drawing.Point(62, 132)
        Me.C5.Margin = New System.Windows.Forms.Padding(0)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(22, 22)
        Me.C5.TabIndex = 47
        Me.C5.UseVisualStyleBackColor = False
        '
        'D5
        '
        Me.D5.BackColor = System.Drawing.Color.White
        Me.D5.Location = New System.Drawing.Point(84, 132)
        Me.D5.Margin = New System.Windows.Forms.Padding(0)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(22, 22)
        Me.D5.TabIndex = 63
        Me.D5.UseVisualStyleBackColor = False
        '
        'E5
        '
        Me.E5.BackColor = System.Drawing.Color.White
        Me.E5.Location = New System.Drawing.Point(106, 132)
        Me.E5.Margin = New System.Windows.Forms.Padding(0)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(22, 22)
        Me.E5.TabIndex = 79
        Me.E5.UseVisualStyleBackColor = False
        '
        'F5
        '
        Me.F5.BackColor = System.Drawing.Color.White
        Me.F5.Location = New System.Drawing.Point(128, 132)
        Me.F5.Margin = New System.Windows.Forms.Padding(0)
        Me.F5.Name = "F5"
        Me.F5.Size = New System.Drawing.Size(22, 22)
        Me.F5.TabIndex = 95
        Me.F5.UseVisualStyleBackColor = False
        '
        'G5
        '
        Me.G5.BackColor = System.Drawing.Color.White
        Me.G5.Location = New System.Drawing.Point(150, 132)
        Me.G5.Margin = New System.Windows.Forms.Padding(0)
        Me.G5.Name = "G5"
        Me.G5.Size = New System.Drawing.Size(22, 22)
        Me.G5.TabIndex = 111
        Me.G5.UseVisualStyleBackColor = False
        '
        'H5
        '
        Me.H5.BackColor = System.Drawing.Color.White
        Me.H5.Location = New System.Drawing.Point(172, 132)
        Me.H5.Margin = New System.Windows.Forms.Padding(0)
        Me.H5.Name = "H5"
        Me.H5.Size = New System.Drawing.Size(22, 22)
        Me.H5.TabIndex = 127
        Me.H5.UseVisualStyleBackColor = False
        '
        'I5
        '
        Me.I5.BackColor = System.Drawing.Color.White
        Me.I5.Location = New System.Drawing.Point(194, 132)
        Me.I5.Margin = New System.Windows.Forms.Padding(0)
        Me.I5.Name = "I5"
        Me.I5.Size = New System.Drawing.Size(22, 22)
        Me.I5.TabIndex = 143
        Me.I5.UseVisualStyleBackColor = False
        '
        'J5
        '
        Me.J5.BackColor = System.Drawing.Color.White
        Me.J5.Location = New System.Drawing.Point(216, 132)
        Me.J5.Margin = New System.Windows.Forms.Padding(0)
        Me.J5.Name = "J5"
        Me.J5.Size = New System.Drawing.Size(22, 22)
        Me.J5.TabIndex = 159
        Me.J5.UseVisualStyleBackColor = False
        '
        'K5
        '
        Me.K5.BackColor = System.Drawing.Color.White
        Me.K5.Location = New System.Drawing.Point(238, 132)
        Me.K5.Margin = New System.Windows.Forms.Padding(0)
        Me.K5.Name = "K5"
        Me.K5.Size = New System.Drawing.Size(22, 22)
        Me.K5.TabIndex = 175
        Me.K5.UseVisualStyleBackColor = False
        '
        'L5
        '
        Me.L5.BackColor = System.Drawing.Color.White
        Me.L5.Location = New System.Drawing.Point(260, 132)
        Me.L5.Margin = New System.Windows.Forms.Padding(0)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(22, 22)
        Me.L5.TabIndex = 191
        Me.L5.UseVisualStyleBackColor = False
        '
        'A5
        '
        Me.A5.BackColor = System.Drawing.Color.White
        Me.A5.Location = New System.Drawing.Point(18, 132)
        Me.A5.Margin = New System.Windows.Forms.Padding(0)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(22, 22)
        Me.A5.TabIndex = 15
        Me.A5.UseVisualStyleBackColor = False
        '
        'M5
        '
        Me.M5.BackColor = System.Drawing.Color.White
        Me.M5.Location = New System.Drawing.Point(282, 132)
        Me.M5.Margin = New System.Windows.Forms.Padding(0)
        Me.M5.Name = "M5"
        Me.M5.Size = New System.Drawing.Size(22, 22)
        Me.M5.TabIndex = 207
        Me.M5.UseVisualStyleBackColor = False
        '
        'N5
        '
        Me.N5.BackColor = System.Drawing.Color.White
        Me.N5.Location = New System.Drawing.Point(304, 132)
        Me.N5.Margin = New System.Windows.Forms.Padding(0)
        Me.N5.Name = "N5"
        Me.N5.Size = New System.Drawing.Size(22, 22)
        Me.N5.TabIndex = 223
        Me.N5.UseVisualStyleBackColor = False
        '
        'O5
        '
        Me.O5.BackColor = System.Drawing.Color.White
        Me.O5.Location = New System.Drawing.Point(326, 132)
        Me.O5.Margin = New System.Windows.Forms.Padding(0)
        Me.O5.Name = "O5"
        Me.O5.Size = New System.Drawing.Size(22, 22)
        Me.O5.TabIndex = 239
        Me.O5.UseVisualStyleBackColor = False
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.White
        Me.P5.Location = New System.Drawing.Point(348, 132)
        Me.P5.Margin = New System.Windows.Forms.Padding(0)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(22, 22)
        Me.P5.TabIndex = 255
        Me.P5.UseVisualStyleBackColor = False
        '
        'B5
        '
        Me.B5.BackColor = System.Drawing.Color.White
        Me.B5.Location = New System.Drawing.Point(40, 132)
        Me.B5.Margin = New System.Windows.Forms.Padding(0)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(22, 22)
        Me.B5.TabIndex = 31
        Me.B5.UseVisualStyleBackColor = False
        '
        'C6
        '
        Me.C6.BackColor = System.Drawing.Color.White
        Me.C6.Location = New System.Drawing.Point(62, 154)
        Me.C6.Margin = New System.Windows.Forms.Padding(0)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(22, 22)
        Me.C6.TabIndex = 48
        Me.C6.UseVisualStyleBackColor = False
        '
        'D6
        '
        Me.D6.BackColor = System.Drawing.Color.White
        Me.D6.Location = New System.Drawing.Point(84, 154)
        Me.D6.Margin = New System.Windows.Forms.Padding(0)
        Me.D6.Name = "D6"
        Me.D6.Size = New System.Drawing.Size(22, 22)
        Me.D6.TabIndex = 64
        Me.D6.UseVisualStyleBackColor = False
        '
        'E6
        '
        Me.E6.BackColor = System.Drawing.Color.White
        Me.E6.Location = New System.Drawing.Point(106, 154)
        Me.E6.Margin = New System.Windows.Forms.Padding(0)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(22, 22)
        Me.E6.TabIndex = 80
        Me.E6.UseVisualStyleBackColor = False
        '
        'F6
        '
        Me.F6.BackColor = System.Drawing.Color.White
        Me.F6.Location = New System.Drawing.Point(128, 154)
        Me.F6.Margin = New System.Windows.Forms.Padding(0)
        Me.F6.Name = "F6"
        Me.F6.Size = New System.Drawing.Size(22, 22)
        Me.F6.TabIndex = 96
        Me.F6.UseVisualStyleBackColor = False
        '
        'G6
        '
        Me.G6.BackColor = System.Drawing.Color.White
        Me.G6.Location = New System.Drawing.Point(150, 154)
        Me.G6.Margin = New System.Windows.Forms.Padding(0)
        Me.G6.Name = "G6"
        Me.G6.Size = New System.Drawing.Size(22, 22)
        Me.G6.TabIndex = 112
        Me.G6.UseVisualStyleBackColor = False
        '
        'H6
        '
        Me.H6.BackColor = System.Drawing.Color.White
        Me.H6.Location = New System.Drawing.Point(172, 154)
        Me.H6.Margin = New System.Windows.Forms.Padding(0)
        Me.H6.Name = "H6"
        Me.H6.Size = New System.Drawing.Size(22, 22)
        Me.H6.TabIndex = 128
        Me.H6.UseVisualStyleBackColor = False
        '
        'I6
        '
        Me.I6.BackColor = System.Drawing.Color.White
        Me.I6.Location = New System.Drawing.Point(194, 154)
        Me.I6.Margin = New System.Windows.Forms.Padding(0)
        Me.I6.Name = "I6"
        Me.I6.Size = New System.Drawing.Size(22, 22)
        Me.I6.TabIndex = 144
        Me.I6.UseVisualStyleBackColor = False
        '
        'J6
        '
        Me.J6.BackColor = System.Drawing.Color.White
        Me.J6.Location = New System.Drawing.Point(216, 154)
        Me.J6.Margin = New System.Windows.Forms.Padding(0)
        Me.J6.Name = "J6"
        Me.J6.Size = New System.Drawing.Size(22, 22)
        Me.J6.TabIndex = 160
        Me.J6.UseVisualStyleBackColor = False
        '
        'K6
        '
        Me.K6.BackColor = System.Drawing.Color.White
        Me.K6.Location = New System.Drawing.Point(238, 154)
        Me.K6.Margin = New System.Windows.Forms.Padding(0)
        Me.K6.Name = "K6"
        Me.K6.Size = New System.Drawing.Size(22, 22)
        Me.K6.TabIndex = 176
        Me.K6.UseVisualStyleBackColor = False
        '
        'L6
        '
        Me.L6.BackColor = System.Drawing.Color.White
        Me.L6.Location = New System.Drawing.Point(260, 154)
        Me.L6.Margin = New System.Windows.Forms.Padding(0)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(22, 22)
        Me.L6.TabIndex = 192
        Me.L6.UseVisualStyleBackColor = False
        '
        'A6
        '
        Me.A6.BackColor = System.Drawing.Color.White
        Me.A6.Location = New System.Drawing.Point(18, 154)
        Me.A6.Margin = New System.Windows.Forms.Padding(0)
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(22, 22)
        Me.A6.TabIndex = 16
        Me.A6.UseVisualStyleBackColor = False
        '
        'M6
        '
        Me.M6.BackColor = System.Drawing.Color.White
        Me.M6.Location = New System.Drawing.Point(282, 154)
        Me.M6.Margin = New System.Windows.Forms.Padding(0)
        Me.M6.Name = "M6"
        Me.M6.Size = New System.Drawing.Size(22, 22)
        Me.M6.TabIndex = 208
        Me.M6.UseVisualStyleBackColor = False
        '
        'N6
        '
        Me.N6.BackColor = System.Drawing.Color.White
        Me.N6.Location = New System.Drawing.Point(304, 154)
        Me.N6.Margin = New System.Windows.Forms.Padding(0)
        Me.N6.Name = "N6"
        Me.N6.Size = New System.Drawing.Size(22, 22)
        Me.N6.TabIndex = 224
        Me.N6.UseVisualStyleBackColor = False
        '
        'O6
        '
        Me.O6.BackColor = System.Drawing.Color.White
        Me.O6.Location = New System.Drawing.Point(326, 154)
        Me.O6.Margin = New System.Windows.Forms.Padding(0)
        Me.O6.Name = "O6"
        Me.O6.Size = New System.Drawing.Size(22, 22)
        Me.O6.TabIndex = 240
        Me.O6.UseVisualStyleBackColor = False
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.White
        Me.P6.Location = New System.Drawing.Point(348, 154)
        Me.P6.Margin = New System.Windows.Forms.Padding(0)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(22, 22)
        Me.P6.TabIndex = 256
        Me.P6.UseVisualStyleBackColor = False
        '
        'B6
        '
        Me.B6.BackColor = System.Drawing.Color.White
        Me.B6.Location = New System.Drawing.Point(40, 154)
        Me.B6.Margin = New System.Windows.Forms.Padding(0)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(22, 22)
        Me.B6.TabIndex = 32
        Me.B6.UseVisualStyleBackColor = False
        '
        'C7
        '
        Me.C7.BackColor = System.Drawing.Color.White
        Me.C7.Location = New System.Drawing.Point(62, 176)
        Me.C7.Margin = New System.Windows.Forms.Padding(0)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(22, 22)
        Me.C7.TabIndex = 49
        Me.C7.UseVisualStyleBackColor = False
        '
        'D7
        '
        Me.D7.BackColor = System.Drawing.Color.White
        Me.D7.Location = New System.Drawing.Point(84, 176)
        Me.D7.Margin = New System.Windows.Forms.Padding(0)
        Me.D7.Name = "D7"
        Me.D7.Size = New System.Drawing.Size(22, 22)
        Me.D7.TabIndex = 65
        Me.D7.UseVisualStyleBackColor = False
        '
        'E7
        '
        Me.E7.BackColor = System.Drawing.Color.White
        Me.E7.Location = New System.Drawing.Point(106, 176)
        Me.E7.Margin = New System.Windows.Forms.Padding(0)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(22, 22)
        Me.E7.TabIndex = 81
        Me.E7.UseVisualStyleBackColor = False
        '
        'F7
        '
        Me.F7.BackColor = System.Drawing.Color.White
        Me.F7.Location = New System.Drawing.Point(128, 176)
        Me.F7.Margin = New System.Windows.Forms.Padding(0)
        Me.F7.Name = "F7"
        Me.F7.Size = New System.Drawing.Size(22, 22)
        Me.F7.TabIndex = 97
        Me.F7.UseVisualStyleBackColor = False
        '
        'G7
        '
        Me.G7.BackColor = System.Drawing.Color.White
        Me.G7.Location = New System.Drawing.Point(150, 176)
        Me.G7.Margin = New System.Windows.Forms.Padding(0)
        Me.G7.Name = "G7"
        Me.G7.Size = New System.Drawing.Size(22, 22)
        Me.G7.TabIndex = 113
        Me.G7.UseVisualStyleBackColor = False
        '
        'H7
        '
        Me.H7.BackColor = System.Drawing.Color.White
        Me.H7.Location = New System.Drawing.Point(172, 176)
        Me.H7.Margin = New System.Windows.Forms.Padding(0)
        Me.H7.Name = "H7"
        Me.H7.Size = New System.Drawing.Size(22, 22)
        Me.H7.TabIndex = 129
        Me.H7.UseVisualStyleBackColor = False
        '
        'I7
        '
        Me.I7.BackColor = System.Drawing.Color.White
        Me.I7.Location = New System.Drawing.Point(194, 176)
        Me.I7.Margin = New System.Windows.Forms.Padding(0)
        Me.I7.Name = "I7"
        Me.I7.Size = New System.Drawing.Size(22, 22)
        Me.I7.TabIndex = 145
        Me.I7.UseVisualStyleBackColor = False
        '
        'J7
        '
        Me.J7.BackColor = System.Drawing.Color.White
        Me.J7.Location = New System.Drawing.Point(216, 176)
        Me.J7.Margin = New System.Windows.Forms.Padding(0)
        Me.J7.Name = "J7"
        Me.J7.Size = New System.Drawing.Size(22, 22)
        Me.J7.TabIndex = 161
        Me.J7.UseVisualStyleBackColor = False
        '
        'K7
        '
        Me.K7.BackColor = System.Drawing.Color.White
        Me.K7.Location = New System.Drawing.Point(238, 176)
        Me.K7.Margin = New System.Windows.Forms.Padding(0)
        Me.K7.Name = "K7"
        Me.K7.Size = New System.Drawing.Size(22, 22)
        Me.K7.TabIndex = 177
        Me.K7.UseVisualStyleBackColor = False
        '
        'L7
        '
        Me.L7.BackColor = System.Drawing.Color.White
        Me.L7.Location = New System.Drawing.Point(260, 176)
        Me.L7.Margin = New System.Windows.Forms.Padding(0)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(22, 22)
        Me.L7.TabIndex = 193
        Me.L7.UseVisualStyleBackColor = False
        '
        'A7
        '
        Me.A7.BackColor = System.Drawing.Color.White
        Me.A7.Location = New System.Drawing.Point(18, 176)
        Me.A7.Margin = New System.Windows.Forms.Padding(0)
        Me.A7.Name = "A7"
        Me.A7.Size = New System.Drawing.Size(22, 22)
        Me.A7.TabIndex = 17
        Me.A7.UseVisualStyleBackColor = False
        '
        'M7
        '
        Me.M7.BackColor = System.Drawing.Color.White
        Me.M7.Location = New System.Drawing.Point(282, 176)
        Me.M7.Margin = New System.Windows.Forms.Padding(0)
        Me.M7.Name = "M7"
        Me.M7.Size = New System.Drawing.Size(22, 22)
        Me.M7.TabIndex = 209
        Me.M7.UseVisualStyleBackColor = False
        '
        'N7
        '
        Me.N7.BackColor = System.Drawing.Color.White
        Me.N7.Location = New System.Drawing.Point(304, 176)
        Me.N7.Margin = New System.Windows.Forms.Padding(0)
        Me.N7.Name = "N7"
        Me.N7.Size = New System.Drawing.Size(22, 22)
        Me.N7.TabIndex = 225
        Me.N7.UseVisualStyleBackColor = False
        '
        'O7
        '
        Me.O7.BackColor = System.Drawing.Color.White
        Me.O7.Location = New System.Drawing.Point(326, 176)
        Me.O7.Margin = New System.Windows.Forms.Padding(0)
        Me.O7.Name = "O7"
        Me.O7.Size = New System.Drawing.Size(22, 22)
        Me.O7.TabIndex = 241
        Me.O7.UseVisualStyleBackColor = False
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.White
        Me.P7.Location = New System.Drawing.Point(348, 176)
        Me.P7.Margin = New System.Windows.Forms.Padding(0)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(22, 22)
        Me.P7.TabIndex = 257
        Me.P7.UseVisualStyleBackColor = False
        '
        'B7
        '
        Me.B7.BackColor = System.Drawing.Color.White
        Me.B7.Location = New System.Drawing.Point(40, 176)
        Me.B7.Margin = New System.Windows.Forms.Padding(0)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(22, 22)
        Me.B7.TabIndex = 33
        Me.B7.UseVisualStyleBackColor = False
        '
        'C8
        '
        Me.C8.BackColor = System.Drawing.Color.White
        Me.C8.Location = New System.Drawing.Point(62, 198)
        Me.C8.Margin = New System.Windows.Forms.Padding(0)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(22, 22)
        Me.C8.TabIndex = 50
        Me.C8.UseVisualStyleBackColor = False
        '
        'D8
        '
        Me.D8.BackColor = System.Drawing.Color.White
        Me.D8.Location = New System.Drawing.Point(84, 198)
        Me.D8.Margin = New System.Windows.Forms.Padding(0)
        Me.D8.Name = "D8"
        Me.D8.Size = New System.Drawing.Size(22, 22)
        Me.D8.TabIndex = 66
        Me.D8.UseVisualStyleBackColor = False
        '
        'E8
        '
        Me.E8.BackColor = System.Drawing.Color.White
        Me.E8.Location = New System.Drawing.Point(106, 198)
        Me.E8.Margin = New System.Windows.Forms.Padding(0)
        Me.E8.Name = "E8"
        Me.E8.Size = New System.Drawing.Size(22, 22)
        Me.E8.TabIndex = 82
        Me.E8.UseVisualStyleBackColor = False
        '
        'F8
        '
        Me.F8.BackColor = System.Drawing.Color.White
        Me.F8.Location = New System.Drawing.Point(128, 198)
        Me.F8.Margin = New System.Windows.Forms.Padding(0)
        Me.F8.Name = "F8"
        Me.F8.Size = New System.Drawing.Size(22, 22)
        Me.F8.TabIndex = 98
        Me.F8.UseVisualStyleBackColor = False
        '
        'G8
        '
        Me.G8.BackColor = System.Drawing.Color.White
        Me.G8.Location = New System.Drawing.Point(150, 198)
        Me.G8.Margin = New System.Windows.Forms.Padding(0)
        Me.G8.Name = "G8"
        Me.G8.Size = New System.Drawing.Size(22, 22)
        Me.G8.TabIndex = 114
        Me.G8.UseVisualStyleBackColor = False
        '
        'H8
        '
        Me.H8.BackColor = System.Drawing.Color.White
        Me.H8.Location = New System.Drawing.Point(172, 198)
        Me.H8.Margin = New System.Windows.Forms.Padding(0)
        Me.H8.Name = "H8"
        Me.H8.Size = New System.Drawing.Size(22, 22)
        Me.H8.TabIndex = 130
        Me.H8.UseVisualStyleBackColor = False
        '
        'I8
        '
        Me.I8.BackColor = System.Drawing.Color.White
        Me.I8.Location = New System.Drawing.Point(194, 198)
        Me.I8.Margin = New System.Windows.Forms.Padding(0)
        Me.I8.Name = "I8"
        Me.I8.Size = New System.Drawing.Size(22, 22)
        Me.I8.TabIndex = 146
        Me.I8.UseVisualStyleBackColor = False
        '
        'J8
        '
        Me.J8.BackColor = System.Drawing.Color.White
        Me.J8.Location = New System.Drawing.Point(216, 198)
        Me.J8.Margin = New System.Windows.Forms.Padding(0)
        Me.J8.Name = "J8"
        Me.J8.Size = New System.Drawing.Size(22, 22)
        Me.J8.TabIndex = 162
        Me.J8.UseVisualStyleBackColor = False
        '
        'K8
        '
        Me.K8.BackColor = System.Drawing.Color.White
        Me.K8.Location = New System.Drawing.Point(238, 198)
        Me.K8.Margin = New System.Windows.Forms.Padding(0)
        Me.K8.Name = "K8"
        Me.K8.Size = New System.Drawing.Size(22, 22)
        Me.K8.TabIndex = 178
        Me.K8.UseVisualStyleBackColor = False
        '
        'L8
        '
        Me.L8.BackColor = System.Drawing.Color.White
        Me.L8.Location = New System.Drawing.Point(260, 198)
        Me.L8.Margin = New System.Windows.Forms.Padding(0)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(22, 22)
        Me.L8.TabIndex = 194
        Me.L8.UseVisualStyleBackColor = False
        '
        'A8
        '
        Me.A8.BackColor = System.Drawing.Color.White
        Me.A8.Location = New System.Drawing.Point(18, 198)
        Me.A8.Margin = New System.Windows.Forms.Padding(0)
        Me.A8.Name = "A8"
        Me.A8.Size = New System.Drawing.Size(22, 22)
        Me.A8.TabIndex = 18
        Me.A8.UseVisualStyleBackColor = False
        '
        'M8
        '
        Me.M8.BackColor = System.Drawing.Color.White
        Me.M8.Location = New System.Drawing.Point(282, 198)
        Me.M8.Margin = New System.Windows.Forms.Padding(0)
        Me.M8.Name = "M8"
        Me.M8.Size = New System.Drawing.Size(22, 22)
        Me.M8.TabIndex = 210
        Me.M8.UseVisualStyleBackColor = False
        '
        'N8
        '
        Me.N8.BackColor = System.Drawing.Color.White
        Me.N8.Location = New System.Drawing.Point(304, 198)
        Me.N8.Margin = New System.Windows.Forms.Padding(0)
        Me.N8.Name = "N8"
        Me.N8.Size = New System.Drawing.Size(22, 22)
        Me.N8.TabIndex = 226
        Me.N8.UseVisualStyleBackColor = False
        '
        'O8
        '
        Me.O8.BackColor = System.Drawing.Color.White
        Me.O8.Location = New System.Drawing.Point(326, 198)
        Me.O8.Margin = New System.Windows.Forms.Padding(0)
        Me.O8.Name = "O8"
        Me.O8.Size = New System.Drawing.Size(22, 22)
        Me.O8.TabIndex = 242
        Me.O8.UseVisualStyleBackColor = False
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.White
        Me.P8.Location = New System.Drawing.Point(348, 198)
        Me.P8.Margin = New System.Windows.Forms.Padding(0)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(22, 22)
        Me.P8.TabIndex = 258
        Me.P8.UseVisualStyleBackColor = False
        '
        'B8
        '
        Me.B8.BackColor = System.Drawing.Color.White
        Me.B8.Location = New System.Drawing.Point(40, 198)
        Me.B8.Margin = New System.Windows.Forms.Padding(0)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(22, 22)
        Me.B8.TabIndex = 34
        Me.B8.UseVisualStyleBackColor = False
        '
        'C16
        '
        Me.C16.BackColor = System.Drawing.Color.White
        Me.C16.Location = New System.Drawing.Point(62, 374)
        Me.C16.Margin = New System.Windows.Forms.Padding(0)
        Me.C16.Name = "C16"
        Me.C16.Size = New System.Drawing.Size(22, 22)
        Me.C16.TabIndex = 58
        Me.C16.UseVisualStyleBackColor = False
        '
        'D16
        '
        Me.D16.BackColor = System.Drawing.Color.White
        Me.D16.Location = New System.Drawing.Point(84, 374)
        Me.D16.Margin = New System.Windows.Forms.Padding(0)
        Me.D16.Name = "D16"
        Me.D16.Size = New System.Drawing.Size(22, 22)
        Me.D16.TabIndex = 74
        Me.D16.UseVisualStyleBackColor = False
        '
        'E16
        '
        Me.E16.BackColor = System.Drawing.Color.White
        Me.E16.Location = New System.Drawing.Point(106, 374)
        Me.E16.Margin = New System.Windows.Forms.Padding(0)
        Me.E16.Name = "E16"
        Me.E16.Size = New System.Drawing.Size(22, 22)
        Me.E16.TabIndex = 90
        Me.E16.UseVisualStyleBackColor = False
        '
        'F16
        '
        Me.F16.BackColor = System.Drawing.Color.White
        Me.F16.Location = New System.Drawing.Point(128, 374)
        Me.F16.Margin = New System.Windows.Forms.Padding(0)
        Me.F16.Name = "F16"
        Me.F16.Size = New System.Drawing.Size(22, 22)
        Me.F16.TabIndex = 106
        Me.F16.UseVisualStyleBackColor = False
        '
        'G16
        '
        Me.G16.BackColor = System.Drawing.Color.White
        Me.G16.Location = New System.Drawing.Point(150, 374)
        Me.G16.Margin = New System.Windows.Forms.Padding(0)
        Me.G16.Name = "G16"
        Me.G16.Size = New System.Drawing.Size(22, 22)
        Me.G16.TabIndex = 122
        Me.G16.UseVisualStyleBackColor = False
        '
        'H16
        '
        Me.H16.BackColor = System.Drawing.Color.White
        Me.H16.Location = New System.Drawing.Point(172, 374)
        Me.H16.Margin = New System.Windows.Forms.Padding(0)
        Me.H16.Name = "H16"
        Me.H16.Size = New System.Drawing.Size(22, 22)
        Me.H16.TabIndex = 138
        Me.H16.UseVisualStyleBackColor = False
        '
        'I16
        '
        Me.I16.BackColor = System.Drawing.Color.White
        Me.I16.Location = New System.Drawing.Point(194, 374)
        Me.I16.Margin = New System.Windows.Forms.Padding(0)
        Me.I16.Name = "I16"
        Me.I16.Size = New System.Drawing.Size(22, 22)
        Me.I16.TabIndex = 154
        Me.I16.UseVisualStyleBackColor = False
        '
        'J16
        '
        Me.J16.BackColor = System.Drawing.Color.White
        Me.J16.Location = New System.Drawing.Point(216, 374)
        Me.J16.Margin = New System.Windows.Forms.Padding(0)
        Me.J16.Name = "J16"
        Me.J16.Size = New System.Drawing.Size(22, 22)
        Me.J16.TabIndex = 170
        Me.J16.UseVisualStyleBackColor = False
        '
        'K16
        '
        Me.K16.BackColor = System.Drawing.Color.White
        Me.K16.Location = New System.Drawing.Point(238, 374)
        Me.K16.Margin = New System.Windows.Forms.Padding(0)
        Me.K16.Name = "K16"
        Me.K16.Size = New System.Drawing.Size(22, 22)
        Me.K16.TabIndex = 186
        Me.K16.UseVisualStyleBackColor = False
        '
        'L16
        '
        Me.L16.BackColor = System.Drawing.Color.White
        Me.L16.Location = New System.Drawing.Point(260, 374)
        Me.L16.Margin = New System.Windows.Forms.Padding(0)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(22, 22)
        Me.L16.TabIndex = 202
        Me.L16.UseVisualStyleBackColor = False
        '
        'A16
        '
        Me.A16.BackColor = System.Drawing.Color.White
        Me.A16.Location = New System.Drawing.Point(18, 374)
        Me.A16.Margin = New System.Windows.Forms.Padding(0)
        Me.A16.Name = "A16"
        Me.A16.Size = New System.Drawing.Size(22, 22)
        Me.A16.TabIndex = 26
        Me.A16.UseVisualStyleBackColor = False
        '
        'M16
        '
        Me.M16.BackColor = System.Drawing.Color.White
        Me.M16.Location = New System.Drawing.Point(282, 374)
        Me.M16.Margin = New System.Windows.Forms.Padding(0)
        Me.M16.Name = "M16"
        Me.M16.Size = New System.Drawing.Size(22, 22)
        Me.M16.TabIndex = 218
        Me.M16.UseVisualStyleBackColor = False
        '
        'N16
        '
        Me.N16.BackColor = System.Drawing.Color.White
        Me.N16.Location = New System.Drawing.Point(304, 374)
        Me.N16.Margin = New System.Windows.Forms.Padding(0)
        Me.N16.Name = "N16"
        Me.N16.Size = New System.Drawing.Size(22, 22)
        Me.N16.TabIndex = 234
        Me.N16.UseVisualStyleBackColor = False
        '
        'O16
        '
        Me.O16.BackColor = System.Drawing.Color.White
        Me.O16.Location = New System.Drawing.Point(326, 374)
        Me.O16.Margin = New System.Windows.Forms.Padding(0)
        Me.O16.Name = "O16"
        Me.O16.Size = New System.Drawing.Size(22, 22)
        Me.O16.TabIndex = 250
        Me.O16.UseVisualStyleBackColor = False
        '
        'P16
        '
        Me.P16.BackColor = System.Drawing.Color.White
        Me.P16.Location = New System.Drawing.Point(348, 374)
        Me.P16.Margin = New System.Windows.Forms.Padding(0)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(22, 22)
        Me.P16.TabIndex = 266
        Me.P16.UseVisualStyleBackColor = False
        '
        'B16
        '
        Me.B16.BackColor = System.Drawing.Color.White
        Me.B16.Location = New System.Drawing.Point(40, 374)
        Me.B16.Margin = New System.Windows.Forms.Padding(0)
        Me.B16.Name = "B16"
        Me.B16.Size = New System.Drawing.Size(22, 22)
        Me.B16.TabIndex = 42
        Me.B16.UseVisualStyleBackColor = False
        '
        'C15
        '
        Me.C15.BackColor = System.Drawing.Color.White
        Me.C15.Location = New System.Drawing.Point(62, 352)
        Me.C15.Margin = New System.Windows.Forms.Padding(0)
        Me.C15.Name = "C15"
        Me.C15.Size = New System.Drawing.Size(22, 22)
        Me.C15.TabIndex = 57
        Me.C15.UseVisualStyleBackColor = False
        '
        'D15
        '
        Me.D15.BackColor = System.Drawing.Color.White
        Me.D15.Location = New System.Drawing.Point(84, 352)
        Me.D15.Margin = New System.Windows.Forms.Padding(0)
        Me.D15.Name = "D15"
        Me.D15.Size = New System.Drawing.Size(22, 22)
        Me.D15.TabIndex = 73
        Me.D15.UseVisualStyleBackColor = False
        '
        'E15
        '
        Me.E15.BackColor = System.Drawing.Color.White
        Me.E15.Location = New System.Drawing.Point(106, 352)
        Me.E15.Margin = New System.Windows.Forms.Padding(0)
        Me.E15.Name = "E15"
        Me.E15.Size = New System.Drawing.Size(22, 22)
        Me.E15.TabIndex = 89
        Me.E15.UseVisualStyleBackColor = False
        '
        'F15
        '
        Me.F15.BackColor = System.Drawing.Color.White
        Me.F15.Location = New System.Drawing.Point(128, 352)
        Me.F15.Margin = New System.Windows.Forms.Padding(0)
        Me.F15.Name = "F15"
        Me.F15.Size = New System.Drawing.Size(22, 22)
        Me.F15.TabIndex = 105
        Me.F15.UseVisualStyleBackColor = False
        '
        'G15
        '
        Me.G15.BackColor = System.Drawing.Color.White
        Me.G15.Location = New System.Drawing.Point(150, 352)
        Me.G15.Margin = New System.Windows.Forms.Padding(0)
        Me.G15.Name = "G15"
        Me.G15.Size = New System.Drawing.Size(22, 22)
        Me.G15.TabIndex = 121
        Me.G15.UseVisualStyleBackColor = False
        '
        'H15
        '
        Me.H15.BackColor = System.Drawing.Color.White
        Me.H15.Location = New System.Drawing.Point(172, 352)
        Me.H15.Margin = New System.Windows.Forms.Padding(0)
        Me.H15.Name = "H15"
        Me.H15.Size = New System.Drawing.Size(22, 22)
        Me.H15.TabIndex = 137
        Me.H15.UseVisualStyleBackColor = False
        '
        'I15
        '
        Me.I15.BackColor = System.Drawing.Color.White
        Me.I15.Location = New System.Drawing.Point(194, 352)
        Me.I15.Margin = New System.Windows.Forms.Padding(0)
        Me.I15.Name = "I15"
        Me.I15.Size = New System.Drawing.Size(22, 22)
        Me.I15.TabIndex = 153
        Me.I15.UseVisualStyleBackColor = False
        '
        'J15
        '
        Me.J15.BackColor = System.Drawing.Color.White
        Me.J15.Location = New System.Drawing.Point(216, 352)
        Me.J15.Margin = New System.Windows.Forms.Padding(0)
        Me.J15.Name = "J15"
        Me.J15.Size = New System.Drawing.Size(22, 22)
        Me.J15.TabIndex = 169
        Me.J15.UseVisualStyleBackColor = False
        '
        'K15
        '
        Me.K15.BackColor = System.Drawing.Color.White
        Me.K15.Location = New System.Drawing.Point(238, 352)
        Me.K15.Margin = New System.Windows.Forms.Padding(0)
        Me.K15.Name = "K15"
        Me.K15.Size = New System.Drawing.Size(22, 22)
        Me.K15.TabIndex = 185
        Me.K15.UseVisualStyleBackColor = False
        '
        'L15
        '
        Me.L15.BackColor = System.Drawing.Color.White
        Me.L15.Location = New System.Drawing.Point(260, 352)
        Me.L15.Margin = New System.Windows.Forms.Padding(0)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(22, 22)
        Me.L15.TabIndex = 201
        Me.L15.UseVisualStyleBackColor = False
        '
        'A15
        '
        Me.A15.BackColor = System.Drawing.Color.White
        Me.A15.Location = New System.Drawing.Point(18, 352)
        Me.A15.Margin = New System.Windows.Forms.Padding(0)
        Me.A15.Name = "A15"
        Me.A15.Size = New System.Drawing.Size(22, 22)
        Me.A15.TabIndex = 25
        Me.A15.UseVisualStyleBackColor = False
        '
        'M15
        '
        Me.M15.BackColor = System.Drawing.Color.White
        Me.M15.Location = New System.Drawing.Point(282, 352)
        Me.M15.Margin = New System.Windows.Forms.Padding(0)
        Me.M15.Name = "M15"
        Me.M15.Size = New System.Drawing.Size(22, 22)
        Me.M15.TabIndex = 217
        Me.M15.UseVisualStyleBackColor = False
        '
        'N15
        '
        Me.N15.BackColor = System.Drawing.Color.White
        Me.N15.Location = New System.Drawing.Point(304, 352)
        Me.N15.Margin = New System.Windows.Forms.Padding(0)
        Me.N15.Name = "N15"
        Me.N15.Size = New System.Drawing.Size(22, 22)
        Me.N15.TabIndex = 233
        Me.N15.UseVisualStyleBackColor = False
        '
        'O15
        '
        Me.O15.BackColor = System.Drawing.Color.White
        Me.O15.Location = New System.Drawing.Point(326, 352)
        Me.O15.Margin = New System.Windows.Forms.Padding(0)
        Me.O15.Name = "O15"
        Me.O15.Size = New System.Drawing.Size(22, 22)
        Me.O15.TabIndex = 249
        Me.O15.UseVisualStyleBackColor = False
        '
        'P15
        '
        Me.P15.BackColor = System.Drawing.Color.White
        Me.P15.Location = New System.Drawing.Point(348, 352)
        Me.P15.Margin = New System.Windows.Forms.Padding(0)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(22, 22)
        Me.P15.TabIndex = 265
        Me.P15.UseVisualStyleBackColor = False
        '
        'B15
        '
        Me.B15.BackColor = System.Drawing.Color.White
        Me.B15.Location = New System.Drawing.Point(40, 352)
        Me.B15.Margin = New System.Windows.Forms.Padding(0)
        Me.B15.Name = "B15"
        Me.B15.Size = New System.Drawing.Size(22, 22)
        Me.B15.TabIndex = 41
        Me.B15.UseVisualStyleBackColor = False
        '
        'C14
        '
        Me.C14.BackColor = System.Drawing.Color.White
        Me.C14.Location = New System.Drawing.Point(62, 330)
        Me.C14.Margin = New System.Windows.Forms.Padding(0)
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(22, 22)
        Me.C14.TabIndex = 56
        Me.C14.UseVisualStyleBackColor = False
        '
        'D14
        '
        Me.D14.BackColor = System.Drawing.Color.White
        Me.D14.Location = New System.Drawing.Point(84, 330)
        Me.D14.Margin = New System.Windows.Forms.Padding(0)
        Me.D14.Name = "D14"
        Me.D14.Size = New System.Drawing.Size(22, 22)
        Me.D14.TabIndex = 72
        Me.D14.UseVisualStyleBackColor = False
        '
        'E14
        '
        Me.E14.BackColor = System.Drawing.Color.White
        Me.E14.Location = New System.Drawing.Point(106, 330)
        Me.E14.Margin = New System.Windows.Forms.Padding(0)
        Me.E14.Name = "E14"
        Me.E14.Size = New System.Drawing.Size(22, 22)
        Me.E14.TabIndex = 88
        Me.E14.UseVisualStyleBackColor = False
        '
        'F14
        '
        Me.F14.BackColor = System.Drawing.Color.White
        Me.F14.Location = New System.Drawing.Point(128, 330)
        Me.F14.Margin = New System.Windows.Forms.Padding(0)
        Me.F14.Name = "F14"
        Me.F14.Size = New System.Drawing.Size(22, 22)
        Me.F14.TabIndex = 104
        Me.F14.UseVisualStyleBackColor = False
        '
        'G14
        '
        Me.G14.BackColor = System.Drawing.Color.White
        Me.G14.Location = New System.Drawing.Point(150, 330)
        Me.G14.Margin = New System.Windows.Forms.Padding(0)
        Me.G14.Name = "G14"
        Me.G14.Size = New System.Drawing.Size(22, 22)
        Me.G14.TabIndex = 120
        Me.G14.UseVisualStyleBackColor = False
        '
        'H14
        '
        Me.H14.BackColor = System.Drawing.Color.White
        Me.H14.Location = New System.Drawing.Point(172, 330)
        Me.H14.Margin = New System.Windows.Forms.Padding(0)
        Me.H14.Name = "H14"
        Me.H14.Size = New System.Drawing.Size(22, 22)
        Me.H14.TabIndex = 136
        Me.H14.UseVisualStyleBackColor = False
        '
        'I14
        '
        Me.I14.BackColor = System.Drawing.Color.White
        Me.I14.Location = New System.Drawing.Point(194, 330)
        Me.I14.Margin = New System.Windows.Forms.Padding(0)
        Me.I14.Name = "I14"
        Me.I14.Size = New System.Drawing.Size(22, 22)
        Me.I14.TabIndex = 152
        Me.I14.UseVisualStyleBackColor = False
        '
        'J14
        '
        Me.J14.BackColor = System.Drawing.Color.White
        Me.J14.Location = New System.Drawing.Point(216, 330)
        Me.J14.Margin = New System.Windows.Forms.Padding(0)
        Me.J14.Name = "J14"
        Me.J14.Size = New System.Drawing.Size(22, 22)
        Me.J14.TabIndex = 168
        Me.J14.UseVisualStyleBackColor = False
        '
        'K14
        '
        Me.K14.BackColor = System.Drawing.Color.White
        Me.K14.Location = New System.Drawing.Point(238, 330)
        Me.K14.Margin = New System.Windows.Forms.Padding(0)
        Me.K14.Name = "K14"
        Me.K14.Size = New System.Drawing.Size(22, 22)
        Me.K14.TabIndex = 184
        Me.K14.UseVisualStyleBackColor = False
        '
        'L14
        '
        Me.L14.BackColor = System.Drawing.Color.White
        Me.L14.Location = New System.Drawing.Point(260, 330)
        Me.L14.Margin = New System.Windows.Forms.Padding(0)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(22, 22)
        Me.L14.TabIndex = 200
        Me.L14.UseVisualStyleBackColor = False
        '
        'A14
        '
        Me.A14.BackColor = System.Drawing.Color.White
        Me.A14.Location = New System.Drawing.Point(18, 330)
        Me.A14.Margin = New System.Windows.Forms.Padding(0)
        Me.A14.Name = "A14"
        Me.A14.Size = New System.Drawing.Size(22, 22)
        Me.A14.TabIndex = 24
        Me.A14.UseVisualStyleBackColor = False
        '
        'M14
        '
        Me.M14.BackColor = System.Drawing.Color.White
        Me.M14.Location = New System.Drawing.Point(282, 330)
        Me.M14.Margin = New System.Windows.Forms.Padding(0)
        Me.M14.Name = "M14"
        Me.M14.Size = New System.Drawing.Size(22, 22)
        Me.M14.TabIndex = 216
        Me.M14.UseVisualStyleBackColor = False
        '
        'N14
        '
        Me.N14.BackColor = System.Drawing.Color.White
        Me.N14.Location = New System.Drawing.Point(304, 330)
        Me.N14.Margin = New System.Windows.Forms.Padding(0)
        Me.N14.Name = "N14"
        Me.N14.Size = New System.Drawing.Size(22, 22)
        Me.N14.TabIndex = 232
        Me.N14.UseVisualStyleBackColor = False
        '
        'O14
        '
        Me.O14.BackColor = System.Drawing.Color.White
        Me.O14.Location = New System.Drawing.Point(326, 330)
        Me.O14.Margin = New System.Windows.Forms.Padding(0)
        Me.O14.Name = "O14"
        Me.O14.Size = New System.Drawing.Size(22, 22)
        Me.O14.TabIndex = 248
        Me.O14.UseVisualStyleBackColor = False
        '
        'P14
        '
        Me.P14.BackColor = System.Drawing.Color.White
        Me.P14.Location = New System.Drawing.Point(348, 330)
        Me.P14.Margin = New System.Windows.Forms.Padding(0)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(22, 22)
        Me.P14.TabIndex = 264
        Me.P14.UseVisualStyleBackColor = False
        '
        'B14
        '
        Me.B14.BackColor = System.Drawing.Color.White
        Me.B14.Location = New System.Drawing.Point(40, 330)
        Me.B14.Margin = New System.Windows.Forms.Padding(0)
        Me.B14.Name = "B14"
        Me.B14.Size = New System.Drawing.Size(22, 22)
        Me.B14.TabIndex = 40
        Me.B14.UseVisualStyleBackColor = False
        '
        'C13
        '
        Me.C13.BackColor = System.Drawing.Color.White
        Me.C13.Location = New System.Drawing.Point(62, 308)
        Me.C13.Margin = New System.Windows.Forms.Padding(0)
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(22, 22)
        Me.C13.TabIndex = 55
        Me.C13.UseVisualStyleBackColor = False
        '
        'D13
        '
        Me.D13.BackColor = System.Drawing.Color.White
        Me.D13.Location = New System.Drawing.Point(84, 308)
        Me.D13.Margin = New System.Windows.Forms.Padding(0)
        Me.D13.Name = "D13"
        Me.D13.Size = New System.Drawing.Size(22, 22)
        Me.D13.TabIndex = 71
        Me.D13.UseVisualStyleBackColor = False
        '
        'E13
        '
        Me.E13.BackColor = System.Drawing.Color.White
        Me.E13.Location = New System.Drawing.Point(106, 308)
        Me.E13.Margin = New System.Windows.Forms.Padding(0)
        Me.E13.Name = "E13"
        Me.E13.Size = New System.Drawing.Size(22, 22)
        Me.E13.TabIndex = 87
        Me.E13.UseVisualStyleBackColor = False
        '
        'F13
        '
        Me.F13.BackColor = System.Drawing.Color.White
        Me.F13.Location = New System.Drawing.Point(128, 308)
        Me.F13.Margin = New System.Windows.Forms.Padding(0)
        Me.F13.Name = "F13"
        Me.F13.Size = New System.Drawing.Size(22, 22)
        Me.F13.TabIndex = 103
        Me.F13.UseVisualStyleBackColor = False
        '
        'G13
        '
        Me.G13.BackColor = System.Drawing.Color.White
        Me.G13.Location = New System.Drawing.Point(150, 308)
        Me.G13.Margin = New System.Windows.Forms.Padding(0)
        Me.G13.Name = "G13"
        Me.G13.Size = New System.Drawing.Size(22, 22)
        Me.G13.TabIndex = 119
        Me.G13.UseVisualStyleBackColor = False
        '
        'H13
        '
        Me.H13.BackColor = System.Drawing.Color.White
        Me.H13.Location = New System.Drawing.Point(172, 308)
        Me.H13.Margin = New System.Windows.Forms.Padding(0)
        Me.H13.Name = "H13"
        Me.H13.Size = New System.Drawing.Size(22, 22)
        Me.H13.TabIndex = 135
        Me.H13.UseVisualStyleBackColor = False
        '
        'I13
        '
        Me.I13.BackColor = System.Drawing.Color.White
        Me.I13.Location = New System.Drawing.Point(194, 308)
        Me.I13.Margin = New System.Windows.Forms.Padding(0)
        Me.I13.Name = "I13"
        Me.I13.Size = New System.Drawing.Size(22, 22)
        Me.I13.TabIndex = 151
        Me.I13.UseVisualStyleBackColor = False
        '
        'J13
        '
        Me.J13.BackColor = System.Drawing.Color.White
        Me.J13.Location = New System.Drawing.Point(216, 308)
        Me.J13.Margin = New System.Windows.Forms.Padding(0)
        Me.J13.Name = "J13"
        Me.J13.Size = New System.Drawing.Size(22, 22)
        Me.J13.TabIndex = 167
        Me.J13.UseVisualStyleBackColor = False
        '
        'K13
        '
        Me.K13.BackColor = System.Drawing.Color.White
        Me.K13.Location = New System.Drawing.Point(238, 308)
        Me.K13.Margin = New System.Windows.Forms.Padding(0)
        Me.K13.Name = "K13"
        Me.K13.Size = New System.Drawing.Size(22, 22)
        Me.K13.TabIndex = 183
        Me.K13.UseVisualStyleBackColor = False
        '
        'L13
        '
        Me.L13.BackColor = System.Drawing.Color.White
        Me.L13.Location = New System.Drawing.Point(260, 308)
        Me.L13.Margin = New System.Windows.Forms.Padding(0)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(22, 22)
        Me.L13.TabIndex = 199
        Me.L13.UseVisualStyleBackColor = False
        '
        'A13
        '
        Me.A13.BackColor = System.Drawing.Color.White
        Me.A13.Location = New System.Drawing.Point(18, 308)
        Me.A13.Margin = New System.Windows.Forms.Padding(0)
        Me.A13.Name = "A13"
        Me.A13.Size = New System.Drawing.Size(22, 22)
        Me.A13.TabIndex = 23
        Me.A13.UseVisualStyleBackColor = False
        '
        'M13
        '
        Me.M13.BackColor = System.Drawing.Color.White
        Me.M13.Location = New System.Drawing.Point(282, 308)
        Me.M13.Margin = New System.Windows.Forms.Padding(0)
        Me.M13.Name = "M13"
        Me.M13.Size = New System.Drawing.Size(22, 22)
        Me.M13.TabIndex = 215
        Me.M13.UseVisualStyleBackColor = False
        '
        'N13
        '
        Me.N13.BackColor = System.Drawing.Color.White
        Me.N13.Location = New System.Drawing.Point(304, 308)
        Me.N13.Margin = New System.Windows.Forms.Padding(0)
        Me.N13.Name = "N13"
        Me.N13.Size = New System.Drawing.Size(22, 22)
        Me.N13.TabIndex = 231
        Me.N13.UseVisualStyleBackColor = False
        '
        'O13
        '
        Me.O13.BackColor = System.Drawing.Color.White
        Me.O13.Location = New System.Drawing.Point(326, 308)
        Me.O13.Margin = New System.Windows.Forms.Padding(0)
        Me.O13.Name = "O13"
        Me.O13.Size = New System.Drawing.Size(22, 22)
        Me.O13.TabIndex = 247
        Me.O13.UseVisualStyleBackColor = False
        '
        'P13
        '
        Me.P13.BackColor = System.Drawing.Color.White
        Me.P13.Location = New System.Drawing.Point(348, 308)
        Me.P13.Margin = New System.Windows.Forms.Padding(0)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(22, 22)
        Me.P13.TabIndex = 263
        Me.P13.UseVisualStyleBackColor = False
        '
        'B13
        '
        Me.B13.BackColor = System.Drawing.Color.White
        Me.B13.Location = New System.Drawing.Point(40, 308)
        Me.B13.Margin = New System.Windows.Forms.Padding(0)
        Me.B13.Name = "B13"
        Me.B13.Size = New System.Drawing.Size(22, 22)
        Me.B13.TabIndex = 39
        Me.B13.UseVisualStyleBackColor = False
        '
        'C12
        '
        Me.C12.BackColor = System.Drawing.Color.White
        Me.C12.Location = New System.Drawing.Point(62, 286)
        Me.C12.Margin = New System.Windows.Forms.Padding(0)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(22, 22)
        Me.C12.TabIndex = 54
        Me.C12.UseVisualStyleBackColor = False
        '
        'D12
        '
        Me.D12.BackColor = System.Drawing.Color.White
        Me.D12.Location = New System.Drawing.Point(84, 286)
        Me.D12.Margin = New System.Windows.Forms.Padding(0)
        Me.D12.Name = "D12"
        Me.D12.Size = New System.Drawing.Size(22, 22)
        Me.D12.TabIndex = 70
        Me.D12.UseVisualStyleBackColor = False
        '
        'E12
        '
        Me.E12.BackColor = System.Drawing.Color.White
        Me.E12.Location = New System.Drawing.Point(106, 286)
        Me.E12.Margin = New System.Windows.Forms.Padding(0)
        Me.E12.Name = "E12"
        Me.E12.Size = New System.Drawing.Size(22, 22)
        Me.E12.TabIndex = 86
        Me.E12.UseVisualStyleBackColor = False
        '
        'F12
        '
        Me.F12.BackColor = System.Drawing.Color.White
        Me.F12.Location = New System.Drawing.Point(128, 286)
        Me.F12.Margin = New System.Windows.Forms.Padding(0)
        Me.F12.Name = "F12"
        Me.F12.Size = New System.Drawing.Size(22, 22)
        Me.F12.TabIndex = 102
        Me.F12.UseVisualStyleBackColor = False
        '
        'G12
        '
        Me.G12.BackColor = System.Drawing.Color.White
        Me.G12.Location = New System.Drawing.Point(150, 286)
        Me.G12.Margin = New System.Windows.Forms.Padding(0)
        Me.G12.Name = "G12"
        Me.G12.Size = New System.Drawing.Size(22, 22)
        Me.G12.TabIndex = 118
        Me.G12.UseVisualStyleBackColor = False
        '
        'H12
        '
        Me.H12.BackColor = System.Drawing.Color.White
        Me.H12.Location = New System.Drawing.Point(172, 286)
        Me.H12.Margin = New System.Windows.Forms.Padding(0)
        Me.H12.Name = "H12"
        Me.H12.Size = New System.Drawing.Size(22, 22)
        Me.H12.TabIndex = 134
        Me.H12.UseVisualStyleBackColor = False
        '
        'I12
        '
        Me.I12.BackColor = System.Drawing.Color.White
        Me.I12.Location = New System.Drawing.Point(194, 286)
        Me.I12.Margin = New System.Windows.Forms.Padding(0)
        Me.I12.Name = "I12"
        Me.I12.Size = New System.Drawing.Size(22, 22)
        Me.I12.TabIndex = 150
        Me.I12.UseVisualStyleBackColor = False
        '
        'J12
        '
        Me.J12.BackColor = System.Drawing.Color.White
        Me.J12.Location = New System.Drawing.Point(216, 286)
        Me.J12.Margin = New System.Windows.Forms.Padding(0)
        Me.J12.Name = "J12"
        Me.J12.Size = New System.Drawing.Size(22, 22)
        Me.J12.TabIndex = 166
        Me.J12.UseVisualStyleBackColor = False
        '
        'K12
        '
        Me.K12.BackColor = System.Drawing.Color.White
        Me.K12.Location = New System.Drawing.Point(238, 286)
        Me.K12.Margin = New System.Windows.Forms.Padding(0)
        Me.K12.Name = "K12"
        Me.K12.Size = New System.Drawing.Size(22, 22)
        Me.K12.TabIndex = 182
        Me.K12.UseVisualStyleBackColor = False
        '
        'L12
        '
        Me.L12.BackColor = System.Drawing.Color.White
        Me.L12.Location = New System.Drawing.Point(260, 286)
        Me.L12.Margin = New System.Windows.Forms.Padding(0)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(22, 22)
        Me.L12.TabIndex = 198
        Me.L12.UseVisualStyleBackColor = False
        '
        'A12
        '
        Me.A12.BackColor = System.Drawing.Color.White
        Me.A12.Location = New System.Drawing.Point(18, 286)
        Me.A12.Margin = New System.Windows.Forms.Padding(0)
        Me.A12.Name = "A12"
        Me.A12.Size = New System.Drawing.Size(22, 22)
        Me.A12.TabIndex = 22
        Me.A12.UseVisualStyleBackColor = False
        '
        'M12
        '
        Me.M12.BackColor = System.Drawing.Color.White
        Me.M12.Location = New System.Drawing.Point(282, 286)
        Me.M12.Margin = New System.Windows.Forms.Padding(0)
        Me.M12.Name = "M12"
        Me.M12.Size = New System.Drawing.Size(22, 22)
        Me.M12.TabIndex = 214
        Me.M12.UseVisualStyleBackColor = False
        '
        'N12
        '
        Me.N12.BackColor = System.Drawing.Color.White
        Me.N12.Location = New System.Drawing.Point(304, 286)
        Me.N12.Margin = New System.Windows.Forms.Padding(0)
        Me.N12.Name = "N12"
        Me.N12.Size = New System.Drawing.Size(22, 22)
        Me.N12.TabIndex = 230
        Me.N12.UseVisualStyleBackColor = False
        '
        'O12
        '
        Me.O12.BackColor = System.Drawing.Color.White
        Me.O12.Location = New System.Drawing.Point(326, 286)
        Me.O12.Margin = New System.Windows.Forms.Padding(0)
        Me.O12.Name = "O12"
        Me.O12.Size = New System.Drawing.Size(22, 22)
        Me.O12.TabIndex = 246
        Me.O12.UseVisualStyleBackColor = False
        '
        'P12
        '
        Me.P12.BackColor = System.Drawing.Color.White
        Me.P12.Location = New System.Drawing.Point(348, 286)
        Me.P12.Margin = New System.Windows.Forms.Padding(0)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(22, 22)
        Me.P12.TabIndex = 262
        Me.P12.UseVisualStyleBackColor = False
        '
        'B12
        '
        Me.B12.BackColor = System.Drawing.Color.White
        Me.B12.Location = New System.Drawing.Point(40, 286)
        Me.B12.Margin = New System.Windows.Forms.Padding(0)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(22, 22)
        Me.B12.TabIndex = 38
        Me.B12.UseVisualStyleBackColor = False
        '
        'C11
        '
        Me.C11.BackColor = System.Drawing.Color.White
        Me.C11.Location = New System.Drawing.Point(62, 264)
        Me.C11.Margin = New System.Windows.Forms.Padding(0)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(22, 22)
        Me.C11.TabIndex = 53
        Me.C11.UseVisualStyleBackColor = False
        '
        'D11
        '
        Me.D11.BackColor = System.Drawing.Color.White
        Me.D11.Location = New System.Drawing.Point(84, 264)
        Me.D11.Margin = New System.Windows.Forms.Padding(0)
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(22, 22)
        Me.D11.TabIndex = 69
        Me.D11.UseVisualStyleBackColor = False
        '
        'E11
        '
        Me.E11.BackColor = System.Drawing.Color.White
        Me.E11.Location = New System.Drawing.Point(106, 264)
        Me.E11.Margin = New System.Windows.Forms.Padding(0)
        Me.E11.Name = "E11"
        Me.E11.Size = New System.Drawing.Size(22, 22)
        Me.E11.TabIndex = 85
        Me.E11.UseVisualStyleBackColor = False
        '
        'F11
        '
        Me.F11.BackColor = System.Drawing.Color.White
        Me.F11.Location = New System.Drawing.Point(128, 264)
        Me.F11.Margin = New System.Windows.Forms.Padding(0)
        Me.F11.Name = "F11"
        Me.F11.Size = New System.Drawing.Size(22, 22)
        Me.F11.TabIndex = 101
        Me.F11.UseVisualStyleBackColor = False
        '
        'G11
        '
        Me.G11.BackColor = System.Drawing.Color.White
        Me.G11.Location = New System.Drawing.Point(150, 264)
        Me.G11.Margin = New System.Windows.Forms.Padding(0)
        Me.G11.Name = "G11"
        Me.G11.Size = New System.Drawing.Size(22, 22)
        Me.G11.TabIndex = 117
        Me.G11.UseVisualStyleBackColor = False
        '
        'H11
        '
        Me.H11.BackColor = System.Drawing.Color.White
        Me.H11.Location = New System.Drawing.Point(172, 264)
        Me.H11.Margin = New System.Windows.Forms.Padding(0)
        Me.H11.Name = "H11"
        Me.H11.Size = New System.Drawing.Size(22, 22)
        Me.H11.TabIndex = 133
        Me.H11.UseVisualStyleBackColor = False
        '
        'I11
        '
        Me.I11.BackColor = System.Drawing.Color.White
        Me.I11.Location = New System.Drawing.Point(194, 264)
        Me.I11.Margin = New System.Windows.Forms.Padding(0)
        Me.I11.Name = "I11"
        Me.I11.Size = New System.Drawing.Size(22, 22)
        Me.I11.TabIndex = 149
        Me.I11.UseVisualStyleBackColor = False
        '
        'J11
        '
        Me.J11.BackColor = System.Drawing.Color.White
        Me.J11.Location = New System.Drawing.Point(216, 264)
        Me.J11.Margin = New System.Windows.Forms.Padding(0)
        Me.J11.Name = "J11"
        Me.J11.Size = New System.Drawing.Size(22, 22)
        Me.J11.TabIndex = 165
        Me.J11.UseVisualStyleBackColor = False
        '
        'K11
        '
        Me.K11.BackColor = System.Drawing.Color.White
        Me.K11.Location = New System.Drawing.Point(238, 264)
        Me.K11.Margin = New System.Windows.Forms.Padding(0)
        Me.K11.Name = "K11"
        Me.K11.Size = New System.Drawing.Size(22, 22)
        Me.K11.TabIndex = 181
        Me.K11.UseVisualStyleBackColor = False
        '
        'L11
        '
        Me.L11.BackColor = System.Drawing.Color.White
        Me.L11.Location = New System.Drawing.Point(260, 264)
        Me.L11.Margin = New System.Windows.Forms.Padding(0)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(22, 22)
        Me.L11.TabIndex = 197
        Me.L11.UseVisualStyleBackColor = False
        '
        'A11
        '
        Me.A11.BackColor = System.Drawing.Color.White
        Me.A11.Location = New System.Drawing.Point(18, 264)
        Me.A11.Margin = New System.Windows.Forms.Padding(0)
        Me.A11.Name = "A11"
        Me.A11.Size = New System.Drawing.Size(22, 22)
        Me.A11.TabIndex = 21
        Me.A11.UseVisualStyleBackColor = False
        '
        'M11
        '
        Me.M11.BackColor = System.Drawing.Color.White
        Me.M11.Location = New System.Drawing.Point(282, 264)
        Me.M11.Margin = New System.Windows.Forms.Padding(0)
        Me.M11.Name = "M11"
        Me.M11.Size = New System.Drawing.Size(22, 22)
        Me.M11.TabIndex = 213
        Me.M11.UseVisualStyleBackColor = False
        '
        'N11
        '
        Me.N11.BackColor = System.Drawing.Color.White
        Me.N11.Location = New System.Drawing.Point(304, 264)
        Me.N11.Margin = New System.Windows.Forms.Padding(0)
        Me.N11.Name = "N11"
        Me.N11.Size = New System.Drawing.Size(22, 22)
        Me.N11.TabIndex = 229
        Me.N11.UseVisualStyleBackColor = False
        '
        'O11
        '
        Me.O11.BackColor = System.Drawing.Color.White
        Me.O11.Location = New System.Drawing.Point(326, 264)
        Me.O11.Margin = New System.Windows.Forms.Padding(0)
        Me.O11.Name = "O11"
        Me.O11.Size = New System.Drawing.Size(22, 22)
        Me.O11.TabIndex = 245
        Me.O11.UseVisualStyleBackColor = False
        '
        'P11
        '
        Me.P11.BackColor = System.Drawing.Color.White
        Me.P11.Location = New System.Drawing.Point(348, 264)
        Me.P11.Margin = New System.Windows.Forms.Padding(0)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(22, 22)
        Me.P11.TabIndex = 261
        Me.P11.UseVisualStyleBackColor = False
        '
        'B11
        '
        Me.B11.BackColor = System.Drawing.Color.White
        Me.B11.Location = New System.Drawing.Point(40, 264)
        Me.B11.Margin = New System.Windows.Forms.Padding(0)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(22, 22)
        Me.B11.TabIndex = 37
        Me.B11.UseVisualStyleBackColor = False
        '
        'C10
        '
        Me.C10.BackColor = System.Drawing.Color.White
        Me.C10.Location = New System.Drawing.Point(62, 242)
        Me.C10.Margin = New System.Windows.Forms.Padding(0)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(22, 22)
        Me.C10.TabIndex = 52
        Me.C10.UseVisualStyleBackColor = False
        '
        'D10
        '
        Me.D10.BackColor = System.Drawing.Color.White
        Me.D10.Location = New System.Drawing.Point(84, 242)
        Me.D10.Margin = New System.Windows.Forms.Padding(0)
        Me.D10.Name = "D10"
        Me.D10.Size = New System.Drawing.Size(22, 22)
        Me.D10.TabIndex = 68
        Me.D10.UseVisualStyleBackColor = False
        '
        'E10
        '
        Me.E10.BackColor = System.Drawing.Color.White
        Me.E10.Location = New System.Drawing.Point(106, 242)
        Me.E10.Margin = New System.Windows.Forms.Padding(0)
        Me.E10.Name = "E10"
        Me.E10.Size = New System.Drawing.Size(22, 22)
        Me.E10.TabIndex = 84
        Me.E10.UseVisualStyleBackColor = False
        '
        'F10
        '
        Me.F10.BackColor = System.Drawing.Color.White
        Me.F10.Location = New System.Drawing.Point(128, 242)
        Me.F10.Margin = New System.Windows.Forms.Padding(0)
        Me.F10.Name = "F10"
        Me.F10.Size = New System.Drawing.Size(22, 22)
        Me.F10.TabIndex = 100
        Me.F10.UseVisualStyleBackColor = False
        '
        'G10
        '
        Me.G10.BackColor = System.Drawing.Color.White
        Me.G10.Location = New System.Drawing.Point(150, 242)
        Me.G10.Margin = New System.Windows.Forms.Padding(0)
        Me.G10.Name = "G10"
        Me.G10.Size = New System.Drawing.Size(22, 22)
        Me.G10.TabIndex = 116
        Me.G10.UseVisualStyleBackColor = False
        '
        'H10
        '
        Me.H10.BackColor = System.Drawing.Color.White
        Me.H10.Location = New System.Drawing.Point(172, 242)
        Me.H10.Margin = New System.Windows.Forms.Padding(0)
        Me.H10.Name = "H10"
        Me.H10.Size = New System.Drawing.Size(22, 22)
        Me.H10.TabIndex = 132
        Me.H10.UseVisualStyleBackColor = False
        '
        'I10
        '
        Me.I10.BackColor = System.Drawing.Color.White
        Me.I10.Location = New System.Drawing.Point(194, 242)
        Me.I10.Margin = New System.Windows.Forms.Padding(0)
        Me.I10.Name = "I10"
        Me.I10.Size = New System.Drawing.Size(22, 22)
        Me.I10.TabIndex = 148
        Me.I10.UseVisualStyleBackColor = False
        '
        'J10
        '
        Me.J10.BackColor = System.Drawing.Color.White
        Me.J10.Location = New System.Drawing.Point(216, 242)
        Me.J10.Margin = New System.Windows.Forms.Padding(0)
        Me.J10.Name = "J10"
        Me.J10.Size = New System.Drawing.Size(22, 22)
        Me.J10.TabIndex = 164
        Me.J10.UseVisualStyleBackColor = False
        '
        'K10
        '
        Me.K10.BackColor = System.Drawing.Color.White
        Me.K10.Location = New System.Drawing.Point(238, 242)
        Me.K10.Margin = New System.Windows.Forms.Padding(0)
        Me.K10.Name = "K10"
        Me.K10.Size = New System.Drawing.Size(22, 22)
        Me.K10.TabIndex = 180
        Me.K10.UseVisualStyleBackColor = False
        '
        'L10
        '
        Me.L10.BackColor = System.Drawing.Color.White
        Me.L10.Location = New System.Drawing.Point(260, 242)
        Me.L10.Margin = New System.Windows.Forms.Padding(0)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(22, 22)
        Me.L10.TabIndex = 196
        Me.L10.UseVisualStyleBackColor = False
        '
        'A10
        '
        Me.A10.BackColor = System.Drawing.Color.White
        Me.A10.Location = New System.Drawing.Point(18, 242)
        Me.A10.Margin = New System.Windows.Forms.Padding(0)
        Me.A10.Name = "A10"
        Me.A10.Size = New System.Drawing.Size(22, 22)
        Me.A10.TabIndex = 20
        Me.A10.UseVisualStyleBackColor = False
        '
        'M10
        '
        Me.M10.BackColor = System.Drawing.Color.White
        Me.M10.Location = New System.Drawing.Point(282, 242)
        Me.M10.Margin = New System.Windows.Forms.Padding(0)
        Me.M10.Name = "M10"
        Me.M10.Size = New System.Drawing.Size(22, 22)
        Me.M10.TabIndex = 212
        Me.M10.UseVisualStyleBackColor = False
        '
        'N10
        '
        Me.N10.BackColor = System.Drawing.Color.White
        Me.N10.Location = New System.Drawing.Point(304, 242)
        Me.N10.Margin = New System.Windows.Forms.Padding(0)
        Me.N10.Name = "N10"
        Me.N10.Size = New System.Drawing.Size(22, 22)
        Me.N10.TabIndex = 228
        Me.N10.UseVisualStyleBackColor = False
        '
        'O10
        '
        Me.O10.BackColor = System.Drawing.Color.White
        Me.O10.Location = New System.Drawing.Point(326, 242)
        Me.O10.Margin = New System.Windows.Forms.Padding(0)
        Me.O10.Name = "O10"
        Me.O10.Size = New System.Drawing.Size(22, 22)
        Me.O10.TabIndex = 244
        Me.O10.UseVisualStyleBackColor = False
        '
        'P10
        '
        Me.P10.BackColor = System.Drawing.Color.White
        Me.P10.Location = New System.Drawing.Point(348, 242)
        Me.P10.Margin = New System.Windows.Forms.Padding(0)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(22, 22)
        Me.P10.TabIndex = 260
        Me.P10.UseVisualStyleBackColor = False
        '
        'B10
        '
        Me.B10.BackColor = System.Drawing.Color.White
        Me.B10.Location = New System.Drawing.Point(40, 242)
        Me.B10.Margin = New System.Windows.Forms.Padding(0)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(22, 22)
        Me.B10.TabIndex = 36
        Me.B10.UseVisualStyleBackColor = False
        '
        'C9
        '
        Me.C9.BackColor = System.Drawing.Color.White
        Me.C9.Location = New System.Drawing.Point(62, 220)
        Me.C9.Margin = New System.Windows.Forms.Padding(0)
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(22, 22)
        Me.C9.TabIndex = 51
        Me.C9.UseVisualStyleBackColor = False
        '
        'D9
        '
        Me.D9.BackColor = System.Drawing.Color.White
        Me.D9.Location = New System.Drawing.Point(84, 220)
        Me.D9.Margin = New System.Windows.Forms.Padding(0)
        Me.D9.Name = "D9"
        Me.D9.Size = New System.Drawing.Size(22, 22)
        Me.D9.TabIndex = 67
        Me.D9.UseVisualStyleBackColor = False
        '
        'E9
        '
        Me.E9.BackColor = System.Drawing.Color.White
        Me.E9.Location = New System.Drawing.Point(106, 220)
        Me.E9.Margin = New System.Windows.Forms.Padding(0)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(22, 22)
        Me.E9.TabIndex = 83
        Me.E9.UseVisualStyleBackColor = False
        '
        'F9
        '
        Me.F9.BackColor = System.Drawing.Color.White
        Me.F9.Location = New System.Drawing.Point(128, 220)
        Me.F9.Margin = New System.Windows.Forms.Padding(0)
        Me.F9.Name = "F9"
        Me.F9.Size = New System.Drawing.Size(22, 22)
        Me.F9.TabIndex = 99
        Me.F9.UseVisualStyleBackColor = False
        '
        'G9
        '
        Me.G9.BackColor = System.Drawing.Color.White
        Me.G9.Location = New System.Drawing.Point(150, 220)
        Me.G9.Margin = New System.Windows.Forms.Padding(0)
        Me.G9.Name = "G9"
        Me.G9.Size = New System.Drawing.Size(22, 22)
        Me.G9.TabIndex = 115
        Me.G9.UseVisualStyleBackColor = False
        '
        'H9
        '
        Me.H9.BackColor = System.Drawing.Color.White
        Me.H9.Location = New System.Drawing.Point(172, 220)
        Me.H9.Margin = New System.Windows.Forms.Padding(0)
        Me.H9.Name = "H9"
        Me.H9.Size = New System.Drawing.Size(22, 22)
        Me.H9.TabIndex = 131
        Me.H9.UseVisualStyleBackColor = False
        '
        'I9
        '
        Me.I9.BackColor = System.Drawing.Color.White
        Me.I9.Location = New System.Drawing.Point(194, 220)
        Me.I9.Margin = New System.Windows.Forms.Padding(0)
        Me.I9.Name = "I9"
        Me.I9.Size = New System.Drawing.Size(22, 22)
        Me.I9.TabIndex = 147
        Me.I9.UseVisualStyleBackColor = False
        '
        'J9
        '
        Me.J9.BackColor = System.Drawing.Color.White
        Me.J9.Location = New System.Drawing.Point(216, 220)
        Me.J9.Margin = New System.Windows.Forms.Padding(0)
        Me.J9.Name = "J9"
        Me.J9.Size = New System.Drawing.Size(22, 22)
        Me.J9.TabIndex = 163
        Me.J9.UseVisualStyleBackColor = False
        '
        'K9
        '
        Me.K9.BackColor = System.Drawing.Color.White
        Me.K9.Location = New System.Drawing.Point(238, 220)
        Me.K9.Margin = New System.Windows.Forms.Padding(0)
        Me.K9.Name = "K9"
        Me.K9.Size = New System.Drawing.Size(22, 22)
        Me.K9.TabIndex = 179
        Me.K9.UseVisualStyleBackColor = False
        '
        'L9
        '
        Me.L9.BackColor = System.Drawing.Color.White
        Me.L9.Location = New System.Drawing.Point(260, 220)
        Me.L9.Margin = New System.Windows.Forms.Padding(0)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(22, 22)
        Me.L9.TabIndex = 195
        Me.L9.UseVisualStyleBackColor = False
        '
        'A9
        '
        Me.A9.BackColor = System.Drawing.Color.White
        Me.A9.Location = New System.Drawing.Point(18, 220)
        Me.A9.Margin = New System.Windows.Forms.Padding(0)
        Me.A9.Name = "A9"
        Me.A9.Size = New System.Drawing.Size(22, 22)
        Me.A9.TabIndex = 19
        Me.A9.UseVisualStyleBackColor = False
        '
        'M9
        '
        Me.M9.BackColor = System.Drawing.Color.White
        Me.M9.Location = New System.Drawing.Point(282, 220)
        Me.M9.Margin = New System.Windows.Forms.Padding(0)
        Me.M9.Name = "M9"
        Me.M9.Size = New System.Drawing.Size(22, 22)
        Me.M9.TabIndex = 211
        Me.M9.UseVisualStyleBackColor = False
        '
        'N9
        '
        Me.N9.BackColor = System.Drawing.Color.White
        Me.N9.Location = New System.Drawing.Point(304, 220)
        Me.N9.Margin = New System.Windows.Forms.Padding(0)
        Me.N9.Name = "N9"
        Me.N9.Size = New System.Drawing.Size(22, 22)
        Me.N9.TabIndex = 227
        Me.N9.UseVisualStyleBackColor = False
        '
        'O9
        '
        Me.O9.BackColor = System.Drawing.Color.White
        Me.O9.Location = New System.Drawing.Point(326, 220)
        Me.O9.Margin = New System.Windows.Forms.Padding(0)
        Me.O9.Name = "O9"
        Me.O9.Size = New System.Drawing.Size(22, 22)
        Me.O9.TabIndex = 243
        Me.O9.UseVisualStyleBackColor = False
        '
        'P9
        '
        Me.P9.BackColor = System.Drawing.Color.White
        Me.P9.Location = New System.Drawing.Point(348, 220)
        Me.P9.Margin = New System.Windows.Forms.Padding(0)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(22, 22)
        Me.P9.TabIndex = 259
        Me.P9.UseVisualStyleBackColor = False
        '
        'B9
        '
        Me.B9.BackColor = System.Drawing.Color.White
        Me.B9.Location = New System.Drawing.Point(40, 220)
        Me.B9.Margin = New System.Windows.Forms.Padding(0)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(22, 22)
        Me.B9.TabIndex = 35
        Me.B9.UseVisualStyleBackColor = False
        '
        'IterationText
        '
        Me.IterationText.Location = New System.Drawing.Point(412, 398)
        Me.IterationText.Name = "IterationText"
        Me.IterationText.Size = New System.Drawing.Size(66, 20)
        Me.IterationText.TabIndex = 10
        Me.IterationText.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(409, 382)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "# of Iterations"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(399, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 267
        Me.Label2.Text = "Run for "
        '
        'RunCount
        '
        Me.RunCount.Location = New System.Drawing.Point(441, 44)
        Me.RunCount.Name = "RunCount"
        Me.RunCount.Size = New System.Drawing.Size(52, 20)
        Me.RunCount.TabIndex = 268
        Me.RunCount.Text = "1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DereferenceLinks = False
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckPathExists = False
        Me.SaveFileDialog1.FileName = "DataOutput"
        Me.SaveFileDialog1.Filter = "Data Files (*.txt) |*.txt|All Files(*.*)|*.*"
        '
        'PBCount
        '
        Me.PBCount.Location = New System.Drawing.Point(18, 418)
        Me.PBCount.Name = "PBCount"
        Me.PBCount.Size = New System.Drawing.Size(352, 23)
        Me.PBCount.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PBCount.TabIndex = 269
        '
        'lblProgressBar
        '
        Me.lblProgressBar.AutoSize = True
        Me.lblProgressBar.Location = New System.Drawing.Point(12, 405)
        Me.lblProgressBar.Name = "lblProgressBar"
        Me.lblProgressBar.Size = New System.Drawing.Size(67, 13)
        Me.lblProgressBar.TabIndex = 270
        Me.lblProgressBar.Text = "Progress Bar"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 452)
        Me.Controls.Add(Me.lblProgressBar)
        Me.Controls.Add(Me.PBCount)
        Me.Controls.Add(Me.RunCount)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.IterationText)
        Me.Controls.Add(Me.C16)
        Me.Controls.Add(Me.D16)
        Me.Controls.Add(Me.E16)
        Me.Controls.Add(Me.F16)
        Me.Controls.Add(Me.G16)
        Me.Controls.Add(Me.H16)
        Me.Controls.Add(Me.I16)
        Me.Controls.Add(Me.J16)
        Me.Controls.Add(Me.K16)
        Me.Controls.Add(Me.L16)
        Me.Controls.Add(Me.A16)
        Me.Controls.Add(Me.M16)
        Me.Controls.Add(Me.N16)
        Me.Controls.Add(Me.O16)
        Me.Controls.Add(Me.P16)
        Me.Controls.Add(Me.B16)
        Me.Controls.Add(Me.C15)
        Me.Controls.Add(Me.D15)
        Me.Controls.Add(Me.E15)
        Me.Controls.Add(Me.F15)
        Me.Controls.Add(Me.G15)
        Me.Controls.Add(Me.H15)
        Me.Controls.Add(Me.I15)
        Me.Controls.Add(Me.J15)
        Me.Controls.Add(Me.K15)
        Me.Controls.Add(Me.L15)
        Me.Controls.Add(Me.A15)
        Me.Controls.Add(Me.M15)
        Me.Controls.Add(Me.N15)
        Me.Controls.Add(Me.O15)
        Me.Controls.Add(Me.P15)
        Me.Controls.Add(Me.B15)
        Me.Controls.Add(Me.C14)
        Me.Controls.Add(Me.D14)
        Me.Controls.Add(Me.E14)
        Me.Controls.Add(Me.F14)
        Me.Controls.Add(Me.G14)
        Me.Controls.Add(Me.H14)
        Me.Controls.Add(Me.I14)
        Me.Controls.Add(Me.J14)
        Me.Controls.Add(Me.K14)
        Me.Controls.Add(Me.L14)
        Me.Controls.Add(Me.A14)
        Me.Controls.Add(Me.M14)
        Me.Controls.Add(Me.N14)
        Me.Controls.Add(Me.O14)
        Me.Controls.Add(Me.P14)
        Me.Controls.Add(Me.B14)
        Me.Controls.Add(Me.C13)
        Me.Controls.Add(Me.D13)
        Me.Controls.Add(Me.E13)
        Me.Controls.Add(Me.F13)
        Me.Controls.Add(Me.G13)
        Me.Controls.Add(Me.H13)
        Me.Controls.Add(Me.I13)
        Me.Controls.Add(Me.J13)
        Me.Controls.Add(Me.K13)
        Me.Controls.Add(Me.L13)
        Me.Controls.Add(Me.A13)
        Me.Controls.Add(Me.M13)
        Me.Controls.Add(Me.N13)
        Me.Controls.Add(Me.O13)
        Me.Controls.Add(Me.P13)
        Me.Controls.Add(Me.B13)
        Me.Controls.Add(Me.C12)
        Me.Controls.Add(Me.D12)
        Me.Controls.Add(Me.E12)
        Me.Controls.Add(Me.F12)
        Me.Controls.Add(Me.G12)
        Me.Controls.Add(Me.H12)
        Me.Controls.Add(Me.I12)
        Me.Controls.Add(Me.J12)
        Me.Controls.Add(Me.K12)
        Me.Controls.Add(Me.L12)
        Me.Controls.Add(Me.A12)
        Me.Controls.Add(Me.M12)
        Me.Controls.Add(Me.N12)
        Me.Controls.Add(Me.O12)
        Me.Controls.Add(Me.P12)
        Me.Controls.Add(Me.B12)
        Me.Controls.Add(Me.C11)
        Me.Controls.Add(Me.D11)
        Me.Controls.Add(Me.E11)
        Me.Controls.Add(Me.F11)
        Me.Controls.Add(Me.G11)
        Me.Controls.Add(Me.H11)
        Me.Controls.Add(Me.I11)
        Me.Controls.Add(Me.J11)
        Me.Controls.Add(Me.K11)
        Me.Controls.Add(Me.L11)
        Me.Controls.Add(Me.A11)
        Me.Controls.Add(Me.M11)
        Me.Controls.Add(Me.N11)
        Me.Controls.Add(Me.O11)
        Me.Controls.Add(Me.P11)
        Me.Controls.Add(Me.B11)
        Me.Controls.Add(Me.C10)
        Me.Controls.Add(Me.D10)
        Me.Controls.Add(Me.E10)
        Me.Controls.Add(Me.F10)
        Me.Controls.Add(Me.G10)
        Me.Controls.Add(Me.H10)
        Me.Controls.Add(Me.I10)
        Me.Controls.Add(Me.J10)
        Me.Controls.Add(Me.K10)
        Me.Controls.Add(Me.L10)
        Me.Controls.Add(Me.A10)
        Me.Controls.Add(Me.M10)
        Me.Controls.Add(Me.N10)
        Me.Controls.Add(Me.O10)
        Me.Controls.Add(Me.P10)
        Me.Controls.Add(Me.B10)
        Me.Controls.Add(Me.C9)
        Me.Controls.Add(Me.D9)
        Me.Controls.Add(Me.E9)
        Me.Controls.Add(Me.F9)
        Me.Controls.Add(Me.G9)
        Me.Controls.Add(Me.H9)
        Me.Controls.Add(Me.I9)
        Me.Controls.Add(Me.J9)
        Me.Controls.Add(Me.K9)
        Me.Controls.Add(Me.L9)
        Me.Controls.Add(Me.A9)
        Me.Controls.Add(Me.M9)
        Me.Controls.Add(Me.N9)
        Me.Controls.Add(Me.O9)
        Me.Controls.Add(Me.P9)
        Me.Controls.Add(Me.B9)
        Me.Controls.Add(Me.C8)
        Me.Controls.Add(Me.D8)
        Me.Controls.Add(Me.E8)
        Me.Controls.Add(Me.F8)
        Me.Controls.Add(Me.G8)
        Me.Controls.Add(Me.H8)
        Me.Controls.Add(Me.I8)
        Me.Controls.Add(Me.J8)
        Me.Controls.Add(Me.K8)
        Me.Controls.Add(Me.L8)
        Me.Controls.Add(Me.A8)
        Me.Controls.Add(Me.M8)
        Me.Controls.Add(Me.N8)
        Me.Controls.Add(Me.O8)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.B8)
        Me.Controls.Add(Me.C7)
        Me.Controls.Add(Me.D7)
        Me.Controls.Add(Me.E7)
        Me.Controls.Add(Me.F7)
        Me.Controls.Add(Me.G7)
        Me.Controls.Add(Me.H7)
        Me.Controls.Add(Me.I7)
        Me.Controls.Add(Me.J7)
        Me.Controls.Add(Me.K7)
        Me.Controls.Add(Me.L7)
        Me.Controls.Add(Me.A7)
        Me.Controls.Add(Me.M7)
        Me.Controls.Add(Me.N7)
        Me.Controls.Add(Me.O7)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.B7)
        Me.Controls.Add(Me.C6)
        Me.Controls.Add(Me.D6)
        Me.Controls.Add(Me.E6)
        Me.Controls.Add(Me.F6)
        Me.Controls.Add(Me.G6)
        Me.Controls.Add(Me.H6)
        Me.Controls.Add(Me.I6)
        Me.Controls.Add(Me.J6)
        Me.Controls.Add(Me.K6)
        Me.Controls.Add(Me.L6)
        Me.Controls.Add(Me.A6)
        Me.Controls.Add(Me.M6)
        Me.Controls.Add(Me.N6)
        Me.Controls.Add(Me.O6)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.B6)
        Me.Controls.Add(Me.C5)
        Me.Controls.Add(Me.D5)
        Me.Controls.Add(Me.E5)
        Me.Controls.Add(Me.F5)
        Me.Controls.Add(Me.G5)
        Me.Controls.Add(Me.H5)
        Me.Controls.Add(Me.I5)
        Me.Controls.Add(Me.J5)
        Me.Controls.Add(Me.K5)
        Me.Controls.Add(Me.L5)
        Me.Controls.Add(Me.A5)
        Me.Controls.Add(Me.M5)
        Me.Controls.Add(Me.N5)
        Me.Controls.Add(Me.O5)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.B5)
        Me.Controls.Add(Me.C4)
        Me.Controls.Add(Me.D4)
        Me.Controls.Add(Me.E4)
        Me.Controls.Add(Me.F4)
        Me.Controls.Add(Me.G4)
        Me.Controls.Add(Me.H4)
        Me.Controls.Add(Me.I4)
        Me.Controls.Add(Me.J4)
        Me.Controls.Add(Me.K4)
        Me.Controls.Add(Me.L4)
        Me.Controls.Add(Me.A4)
        Me.Controls.Add(Me.M4)
        Me.Controls.Add(Me.N4)
        Me.Controls.Add(Me.O4)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.B4)
        Me.Controls.Add(Me.C3)
        Me.Controls.Add(Me.D3)
        Me.Controls.Add(Me.E3)
        Me.Controls.Add(Me.F3)
        Me.Controls.Add(Me.G3)
        Me.Controls.Add(Me.H3)
        Me.Controls.Add(Me.I3)
        Me.Controls.Add(Me.J3)
        Me.Controls.Add(Me.K3)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.A3)
        Me.Controls.Add(Me.M3)
        Me.Controls.Add(Me.N3)
        Me.Controls.Add(Me.O3)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.B3)
        Me.Controls.Add(Me.C2)
        Me.Controls.Add(Me.D2)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.F2)
        Me.Controls.Add(Me.G2)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.I2)
        Me.Controls.Add(Me.J2)
        Me.Controls.Add(Me.K2)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.A2)
        Me.Controls.Add(Me.M2)
        Me.Controls.Add(Me.N2)
        Me.Controls.Add(Me.O2)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.B2)
        Me.Controls.Add(Me.C1)
        Me.Controls.Add(Me.D1)
        Me.Controls.Add(Me.E1)
        Me.Controls.Add(Me.F1)
        Me.Controls.Add(Me.G1)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.I1)
        Me.Controls.Add(Me.J1)
        Me.Controls.Add(Me.K1)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.A1)
        Me.Controls.Add(Me.M1)
        Me.Controls.Add(Me.N1)
        Me.Controls.Add(Me.O1)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.B1)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.RunButton)
        Me.Controls.Add(Me.Clearbutton)
        Me.Controls.Add(Me.GreenRadio)
        Me.Controls.Add(Me.BlueRadio)
        Me.Controls.Add(Me.RedRadio)
        Me.Controls.Add(Me.VacantRadio)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Summit-Sim ver 3.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
