Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToSteamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.IT = New System.Windows.Forms.Panel()
        Me.ITT1 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.AT1 = New System.Windows.Forms.Panel()
        Me.ATT1 = New System.Windows.Forms.Label()
        Me.BG1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.MC5 = New System.Windows.Forms.Panel()
        Me.MT4 = New System.Windows.Forms.Label()
        Me.MC4 = New System.Windows.Forms.Panel()
        Me.MT3 = New System.Windows.Forms.Label()
        Me.MC3 = New System.Windows.Forms.Panel()
        Me.MT2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.I3T = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.MC2 = New System.Windows.Forms.Panel()
        Me.MC1 = New System.Windows.Forms.Panel()
        Me.HT2 = New System.Windows.Forms.Panel()
        Me.H2T = New System.Windows.Forms.Label()
        Me.MT1 = New System.Windows.Forms.Label()
        Me.I4T2 = New System.Windows.Forms.Label()
        Me.I2T2 = New System.Windows.Forms.Label()
        Me.I2T1 = New System.Windows.Forms.Label()
        Me.I4T1 = New System.Windows.Forms.Label()
        Me.HT1 = New System.Windows.Forms.Label()
        Me.RCBG = New System.Windows.Forms.Panel()
        Me.I1T7 = New System.Windows.Forms.Label()
        Me.I1T6 = New System.Windows.Forms.Label()
        Me.RCS = New System.Windows.Forms.Panel()
        Me.MOT = New System.Windows.Forms.Label()
        Me.I1T5 = New System.Windows.Forms.Label()
        Me.I1T4 = New System.Windows.Forms.Label()
        Me.I1T3 = New System.Windows.Forms.Label()
        Me.I1T2 = New System.Windows.Forms.Label()
        Me.I1T1 = New System.Windows.Forms.Label()
        Me.MC6 = New System.Windows.Forms.Panel()
        Me.OT = New System.Windows.Forms.Label()
        Me.FM = New System.Windows.Forms.Label()
        Me.MT13 = New System.Windows.Forms.Label()
        Me.IGT = New System.Windows.Forms.Label()
        Me.AT2 = New System.Windows.Forms.Panel()
        Me.ATT2 = New System.Windows.Forms.Label()
        Me.AT3 = New System.Windows.Forms.Panel()
        Me.ATT3 = New System.Windows.Forms.Label()
        Me.BG2 = New System.Windows.Forms.Panel()
        Me.I1T8 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.HT3 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.I1T13 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.I1T12 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.I1T11 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.I1T10 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.I1T9 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.Panel()
        Me.I1T18 = New System.Windows.Forms.Label()
        Me.I1T17 = New System.Windows.Forms.Label()
        Me.I1T16 = New System.Windows.Forms.Label()
        Me.I1T15 = New System.Windows.Forms.Label()
        Me.I1T14 = New System.Windows.Forms.Label()
        Me.GBG = New System.Windows.Forms.Panel()
        Me.MT8 = New System.Windows.Forms.Label()
        Me.MT7 = New System.Windows.Forms.Label()
        Me.MT6 = New System.Windows.Forms.Label()
        Me.MT5 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.M2C2 = New System.Windows.Forms.Panel()
        Me.MT10 = New System.Windows.Forms.Label()
        Me.M2C1 = New System.Windows.Forms.Panel()
        Me.MT9 = New System.Windows.Forms.Label()
        Me.M2C3 = New System.Windows.Forms.Panel()
        Me.MT11 = New System.Windows.Forms.Label()
        Me.M2C4 = New System.Windows.Forms.Panel()
        Me.MT12 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TextT = New System.Windows.Forms.TabPage()
        Me.FMP = New System.Windows.Forms.Panel()
        Me.FMCC = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ITTP = New System.Windows.Forms.Panel()
        Me.ITTCC = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ATTP = New System.Windows.Forms.Panel()
        Me.ATTCC = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.I4P = New System.Windows.Forms.Panel()
        Me.I4CC = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.I3P = New System.Windows.Forms.Panel()
        Me.I3CC = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.I2P = New System.Windows.Forms.Panel()
        Me.I2CC = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.I1P = New System.Windows.Forms.Panel()
        Me.I1CC = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MOP = New System.Windows.Forms.Panel()
        Me.MOCC = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.HTP = New System.Windows.Forms.Panel()
        Me.HTCC = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.HP = New System.Windows.Forms.Panel()
        Me.MTP = New System.Windows.Forms.Panel()
        Me.HCC = New System.Windows.Forms.Button()
        Me.MTCC = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BGT = New System.Windows.Forms.TabPage()
        Me.GP = New System.Windows.Forms.Panel()
        Me.M2P = New System.Windows.Forms.Panel()
        Me.GBGCC = New System.Windows.Forms.Button()
        Me.M2CC = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SRCP = New System.Windows.Forms.Panel()
        Me.SRCCC = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RCP = New System.Windows.Forms.Panel()
        Me.RCCC = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.M1P = New System.Windows.Forms.Panel()
        Me.FP = New System.Windows.Forms.Panel()
        Me.M1CC = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ITP = New System.Windows.Forms.Panel()
        Me.FCC = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ATP = New System.Windows.Forms.Panel()
        Me.ITCC = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ATCC = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BGP = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BGCC = New System.Windows.Forms.Button()
        Me.BGBT = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.FontTab = New System.Windows.Forms.TabPage()
        Me.LFC = New System.Windows.Forms.Button()
        Me.SFC = New System.Windows.Forms.Button()
        Me.MFC = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LFT = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SFT = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MFontT = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.OthersTab = New System.Windows.Forms.TabPage()
        Me.OfP = New System.Windows.Forms.Panel()
        Me.OP = New System.Windows.Forms.Panel()
        Me.IGP = New System.Windows.Forms.Panel()
        Me.OfCC = New System.Windows.Forms.Button()
        Me.OCC = New System.Windows.Forms.Button()
        Me.IGCC = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ChangeSkinsFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.IT.SuspendLayout()
        Me.AT1.SuspendLayout()
        Me.BG1.SuspendLayout()
        Me.MC5.SuspendLayout()
        Me.MC4.SuspendLayout()
        Me.MC3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.MC1.SuspendLayout()
        Me.HT2.SuspendLayout()
        Me.RCBG.SuspendLayout()
        Me.RCS.SuspendLayout()
        Me.MC6.SuspendLayout()
        Me.AT2.SuspendLayout()
        Me.AT3.SuspendLayout()
        Me.BG2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.GBG.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.M2C2.SuspendLayout()
        Me.M2C1.SuspendLayout()
        Me.M2C3.SuspendLayout()
        Me.M2C4.SuspendLayout()
        Me.TextT.SuspendLayout()
        Me.BGT.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.FontTab.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.OthersTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(97, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToSteamToolStripMenuItem, Me.ChangeSkinsFolderToolStripMenuItem})
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'ExportToSteamToolStripMenuItem
        '
        Me.ExportToSteamToolStripMenuItem.Name = "ExportToSteamToolStripMenuItem"
        Me.ExportToSteamToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ExportToSteamToolStripMenuItem.Text = "Export to Steam"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ExportToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(840, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'IT
        '
        Me.IT.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.IT.Controls.Add(Me.ITT1)
        Me.IT.Location = New System.Drawing.Point(12, 38)
        Me.IT.Name = "IT"
        Me.IT.Size = New System.Drawing.Size(286, 22)
        Me.IT.TabIndex = 3
        '
        'ITT1
        '
        Me.ITT1.AutoSize = True
        Me.ITT1.BackColor = System.Drawing.Color.Transparent
        Me.ITT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ITT1.Location = New System.Drawing.Point(3, 4)
        Me.ITT1.Name = "ITT1"
        Me.ITT1.Size = New System.Drawing.Size(276, 13)
        Me.ITT1.TabIndex = 1
        Me.ITT1.Text = "Friends - [Your Account]           InactiveTitle              _  X"
        '
        'AT1
        '
        Me.AT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.AT1.Controls.Add(Me.ATT1)
        Me.AT1.Location = New System.Drawing.Point(12, 66)
        Me.AT1.Name = "AT1"
        Me.AT1.Size = New System.Drawing.Size(315, 22)
        Me.AT1.TabIndex = 2
        '
        'ATT1
        '
        Me.ATT1.AutoSize = True
        Me.ATT1.BackColor = System.Drawing.Color.Transparent
        Me.ATT1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ATT1.Location = New System.Drawing.Point(4, 4)
        Me.ATT1.Name = "ATT1"
        Me.ATT1.Size = New System.Drawing.Size(72, 13)
        Me.ATT1.TabIndex = 0
        Me.ATT1.Text = "Login - Steam"
        '
        'BG1
        '
        Me.BG1.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BG1.Controls.Add(Me.Panel6)
        Me.BG1.Controls.Add(Me.MC5)
        Me.BG1.Controls.Add(Me.MC4)
        Me.BG1.Controls.Add(Me.MC3)
        Me.BG1.Controls.Add(Me.Panel7)
        Me.BG1.Controls.Add(Me.Panel9)
        Me.BG1.Controls.Add(Me.MC2)
        Me.BG1.Controls.Add(Me.MC1)
        Me.BG1.Controls.Add(Me.I4T2)
        Me.BG1.Controls.Add(Me.I2T2)
        Me.BG1.Controls.Add(Me.I2T1)
        Me.BG1.Controls.Add(Me.I4T1)
        Me.BG1.Controls.Add(Me.HT1)
        Me.BG1.Location = New System.Drawing.Point(12, 87)
        Me.BG1.Name = "BG1"
        Me.BG1.Size = New System.Drawing.Size(315, 214)
        Me.BG1.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(95, 76)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(13, 13)
        Me.Panel6.TabIndex = 1
        '
        'MC5
        '
        Me.MC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.MC5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC5.Controls.Add(Me.MT4)
        Me.MC5.Location = New System.Drawing.Point(170, 172)
        Me.MC5.Name = "MC5"
        Me.MC5.Size = New System.Drawing.Size(132, 25)
        Me.MC5.TabIndex = 1
        '
        'MT4
        '
        Me.MT4.AutoSize = True
        Me.MT4.BackColor = System.Drawing.Color.Transparent
        Me.MT4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT4.Location = New System.Drawing.Point(3, 5)
        Me.MT4.Name = "MT4"
        Me.MT4.Size = New System.Drawing.Size(126, 13)
        Me.MT4.TabIndex = 0
        Me.MT4.Text = "Retrieve a lost account..."
        '
        'MC4
        '
        Me.MC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.MC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC4.Controls.Add(Me.MT3)
        Me.MC4.Location = New System.Drawing.Point(170, 141)
        Me.MC4.Name = "MC4"
        Me.MC4.Size = New System.Drawing.Size(132, 25)
        Me.MC4.TabIndex = 1
        '
        'MT3
        '
        Me.MT3.AutoSize = True
        Me.MT3.BackColor = System.Drawing.Color.Transparent
        Me.MT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT3.Location = New System.Drawing.Point(3, 5)
        Me.MT3.Name = "MT3"
        Me.MT3.Size = New System.Drawing.Size(112, 13)
        Me.MT3.TabIndex = 0
        Me.MT3.Text = "Create new account..."
        '
        'MC3
        '
        Me.MC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.MC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC3.Controls.Add(Me.MT2)
        Me.MC3.Location = New System.Drawing.Point(163, 95)
        Me.MC3.Name = "MC3"
        Me.MC3.Size = New System.Drawing.Size(60, 25)
        Me.MC3.TabIndex = 1
        '
        'MT2
        '
        Me.MT2.AutoSize = True
        Me.MT2.BackColor = System.Drawing.Color.Transparent
        Me.MT2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT2.Location = New System.Drawing.Point(3, 5)
        Me.MT2.Name = "MT2"
        Me.MT2.Size = New System.Drawing.Size(40, 13)
        Me.MT2.TabIndex = 0
        Me.MT2.Text = "Cancel"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.I3T)
        Me.Panel7.Location = New System.Drawing.Point(95, 95)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(62, 25)
        Me.Panel7.TabIndex = 1
        '
        'I3T
        '
        Me.I3T.AutoSize = True
        Me.I3T.BackColor = System.Drawing.Color.Transparent
        Me.I3T.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I3T.Location = New System.Drawing.Point(3, 5)
        Me.I3T.Name = "I3T"
        Me.I3T.Size = New System.Drawing.Size(33, 13)
        Me.I3T.TabIndex = 0
        Me.I3T.Text = "Login"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Panel9.Location = New System.Drawing.Point(7, 128)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(304, 2)
        Me.Panel9.TabIndex = 1
        '
        'MC2
        '
        Me.MC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.MC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC2.Location = New System.Drawing.Point(95, 43)
        Me.MC2.Name = "MC2"
        Me.MC2.Size = New System.Drawing.Size(207, 25)
        Me.MC2.TabIndex = 1
        '
        'MC1
        '
        Me.MC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.MC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MC1.Controls.Add(Me.HT2)
        Me.MC1.Controls.Add(Me.MT1)
        Me.MC1.Location = New System.Drawing.Point(95, 12)
        Me.MC1.Name = "MC1"
        Me.MC1.Size = New System.Drawing.Size(207, 25)
        Me.MC1.TabIndex = 1
        '
        'HT2
        '
        Me.HT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.HT2.Controls.Add(Me.H2T)
        Me.HT2.Location = New System.Drawing.Point(33, 2)
        Me.HT2.Name = "HT2"
        Me.HT2.Size = New System.Drawing.Size(51, 19)
        Me.HT2.TabIndex = 1
        '
        'H2T
        '
        Me.H2T.AutoSize = True
        Me.H2T.BackColor = System.Drawing.Color.Transparent
        Me.H2T.ForeColor = System.Drawing.Color.Black
        Me.H2T.Location = New System.Drawing.Point(2, 2)
        Me.H2T.Name = "H2T"
        Me.H2T.Size = New System.Drawing.Size(47, 13)
        Me.H2T.TabIndex = 0
        Me.H2T.Text = "Account"
        '
        'MT1
        '
        Me.MT1.AutoSize = True
        Me.MT1.BackColor = System.Drawing.Color.Transparent
        Me.MT1.ForeColor = System.Drawing.Color.White
        Me.MT1.Location = New System.Drawing.Point(4, 4)
        Me.MT1.Name = "MT1"
        Me.MT1.Size = New System.Drawing.Size(29, 13)
        Me.MT1.TabIndex = 0
        Me.MT1.Text = "Your"
        '
        'I4T2
        '
        Me.I4T2.AutoSize = True
        Me.I4T2.BackColor = System.Drawing.Color.Transparent
        Me.I4T2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I4T2.Location = New System.Drawing.Point(114, 76)
        Me.I4T2.Name = "I4T2"
        Me.I4T2.Size = New System.Drawing.Size(122, 13)
        Me.I4T2.TabIndex = 0
        Me.I4T2.Text = "Remember my password"
        '
        'I2T2
        '
        Me.I2T2.AutoSize = True
        Me.I2T2.BackColor = System.Drawing.Color.Transparent
        Me.I2T2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I2T2.Location = New System.Drawing.Point(51, 178)
        Me.I2T2.Name = "I2T2"
        Me.I2T2.Size = New System.Drawing.Size(111, 13)
        Me.I2T2.TabIndex = 0
        Me.I2T2.Text = "Forgot your login info?"
        '
        'I2T1
        '
        Me.I2T1.AutoSize = True
        Me.I2T1.BackColor = System.Drawing.Color.Transparent
        Me.I2T1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I2T1.Location = New System.Drawing.Point(10, 147)
        Me.I2T1.Name = "I2T1"
        Me.I2T1.Size = New System.Drawing.Size(152, 13)
        Me.I2T1.TabIndex = 0
        Me.I2T1.Text = "Don't have a Steam  account?"
        '
        'I4T1
        '
        Me.I4T1.AutoSize = True
        Me.I4T1.BackColor = System.Drawing.Color.Transparent
        Me.I4T1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I4T1.Location = New System.Drawing.Point(36, 48)
        Me.I4T1.Name = "I4T1"
        Me.I4T1.Size = New System.Drawing.Size(53, 13)
        Me.I4T1.TabIndex = 0
        Me.I4T1.Text = "Password"
        '
        'HT1
        '
        Me.HT1.AutoSize = True
        Me.HT1.BackColor = System.Drawing.Color.Transparent
        Me.HT1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.HT1.Location = New System.Drawing.Point(11, 17)
        Me.HT1.Name = "HT1"
        Me.HT1.Size = New System.Drawing.Size(78, 13)
        Me.HT1.TabIndex = 0
        Me.HT1.Text = "Account Name"
        '
        'RCBG
        '
        Me.RCBG.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.RCBG.Controls.Add(Me.I1T7)
        Me.RCBG.Controls.Add(Me.I1T6)
        Me.RCBG.Controls.Add(Me.RCS)
        Me.RCBG.Controls.Add(Me.I1T5)
        Me.RCBG.Controls.Add(Me.I1T4)
        Me.RCBG.Controls.Add(Me.I1T3)
        Me.RCBG.Controls.Add(Me.I1T2)
        Me.RCBG.Controls.Add(Me.I1T1)
        Me.RCBG.Location = New System.Drawing.Point(510, 116)
        Me.RCBG.Name = "RCBG"
        Me.RCBG.Size = New System.Drawing.Size(69, 195)
        Me.RCBG.TabIndex = 2
        '
        'I1T7
        '
        Me.I1T7.AutoSize = True
        Me.I1T7.BackColor = System.Drawing.Color.Transparent
        Me.I1T7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T7.Location = New System.Drawing.Point(5, 175)
        Me.I1T7.Name = "I1T7"
        Me.I1T7.Size = New System.Drawing.Size(25, 13)
        Me.I1T7.TabIndex = 0
        Me.I1T7.Text = "Exit"
        '
        'I1T6
        '
        Me.I1T6.AutoSize = True
        Me.I1T6.BackColor = System.Drawing.Color.Transparent
        Me.I1T6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T6.Location = New System.Drawing.Point(5, 151)
        Me.I1T6.Name = "I1T6"
        Me.I1T6.Size = New System.Drawing.Size(33, 13)
        Me.I1T6.TabIndex = 0
        Me.I1T6.Text = "News"
        '
        'RCS
        '
        Me.RCS.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.RCS.Controls.Add(Me.MOT)
        Me.RCS.Location = New System.Drawing.Point(0, 126)
        Me.RCS.Name = "RCS"
        Me.RCS.Size = New System.Drawing.Size(69, 20)
        Me.RCS.TabIndex = 2
        '
        'MOT
        '
        Me.MOT.AutoSize = True
        Me.MOT.BackColor = System.Drawing.Color.Transparent
        Me.MOT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MOT.Location = New System.Drawing.Point(5, 3)
        Me.MOT.Name = "MOT"
        Me.MOT.Size = New System.Drawing.Size(46, 13)
        Me.MOT.TabIndex = 0
        Me.MOT.Text = "Settings"
        '
        'I1T5
        '
        Me.I1T5.AutoSize = True
        Me.I1T5.BackColor = System.Drawing.Color.Transparent
        Me.I1T5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T5.Location = New System.Drawing.Point(5, 103)
        Me.I1T5.Name = "I1T5"
        Me.I1T5.Size = New System.Drawing.Size(44, 13)
        Me.I1T5.TabIndex = 0
        Me.I1T5.Text = "Servers"
        '
        'I1T4
        '
        Me.I1T4.AutoSize = True
        Me.I1T4.BackColor = System.Drawing.Color.Transparent
        Me.I1T4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T4.Location = New System.Drawing.Point(5, 79)
        Me.I1T4.Name = "I1T4"
        Me.I1T4.Size = New System.Drawing.Size(60, 13)
        Me.I1T4.TabIndex = 0
        Me.I1T4.Text = "Community"
        '
        'I1T3
        '
        Me.I1T3.AutoSize = True
        Me.I1T3.BackColor = System.Drawing.Color.Transparent
        Me.I1T3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T3.Location = New System.Drawing.Point(5, 55)
        Me.I1T3.Name = "I1T3"
        Me.I1T3.Size = New System.Drawing.Size(42, 13)
        Me.I1T3.TabIndex = 0
        Me.I1T3.Text = "Friends"
        '
        'I1T2
        '
        Me.I1T2.AutoSize = True
        Me.I1T2.BackColor = System.Drawing.Color.Transparent
        Me.I1T2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T2.Location = New System.Drawing.Point(5, 31)
        Me.I1T2.Name = "I1T2"
        Me.I1T2.Size = New System.Drawing.Size(33, 13)
        Me.I1T2.TabIndex = 0
        Me.I1T2.Text = "Store"
        '
        'I1T1
        '
        Me.I1T1.AutoSize = True
        Me.I1T1.BackColor = System.Drawing.Color.Transparent
        Me.I1T1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T1.Location = New System.Drawing.Point(5, 7)
        Me.I1T1.Name = "I1T1"
        Me.I1T1.Size = New System.Drawing.Size(39, 13)
        Me.I1T1.TabIndex = 0
        Me.I1T1.Text = "Games"
        '
        'MC6
        '
        Me.MC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.MC6.Controls.Add(Me.OT)
        Me.MC6.Controls.Add(Me.FM)
        Me.MC6.Controls.Add(Me.MT13)
        Me.MC6.Controls.Add(Me.IGT)
        Me.MC6.Location = New System.Drawing.Point(333, 59)
        Me.MC6.Name = "MC6"
        Me.MC6.Size = New System.Drawing.Size(246, 51)
        Me.MC6.TabIndex = 2
        '
        'OT
        '
        Me.OT.AutoSize = True
        Me.OT.BackColor = System.Drawing.Color.Transparent
        Me.OT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.OT.Location = New System.Drawing.Point(3, 26)
        Me.OT.Name = "OT"
        Me.OT.Size = New System.Drawing.Size(41, 13)
        Me.OT.TabIndex = 0
        Me.OT.Text = "Friend:"
        '
        'FM
        '
        Me.FM.AutoSize = True
        Me.FM.BackColor = System.Drawing.Color.Transparent
        Me.FM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FM.ForeColor = System.Drawing.Color.White
        Me.FM.Location = New System.Drawing.Point(42, 26)
        Me.FM.Name = "FM"
        Me.FM.Size = New System.Drawing.Size(53, 13)
        Me.FM.TabIndex = 0
        Me.FM.Text = "Yeah!! :D"
        '
        'MT13
        '
        Me.MT13.AutoSize = True
        Me.MT13.BackColor = System.Drawing.Color.Transparent
        Me.MT13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT13.ForeColor = System.Drawing.Color.White
        Me.MT13.Location = New System.Drawing.Point(28, 8)
        Me.MT13.Name = "MT13"
        Me.MT13.Size = New System.Drawing.Size(140, 13)
        Me.MT13.TabIndex = 0
        Me.MT13.Text = "Isn't Steam Paint awesome!"
        '
        'IGT
        '
        Me.IGT.AutoSize = True
        Me.IGT.BackColor = System.Drawing.Color.Transparent
        Me.IGT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IGT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.IGT.Location = New System.Drawing.Point(3, 8)
        Me.IGT.Name = "IGT"
        Me.IGT.Size = New System.Drawing.Size(29, 13)
        Me.IGT.TabIndex = 0
        Me.IGT.Text = "You:"
        '
        'AT2
        '
        Me.AT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.AT2.Controls.Add(Me.ATT2)
        Me.AT2.Location = New System.Drawing.Point(333, 38)
        Me.AT2.Name = "AT2"
        Me.AT2.Size = New System.Drawing.Size(246, 22)
        Me.AT2.TabIndex = 2
        '
        'ATT2
        '
        Me.ATT2.AutoSize = True
        Me.ATT2.BackColor = System.Drawing.Color.Transparent
        Me.ATT2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATT2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ATT2.Location = New System.Drawing.Point(4, 4)
        Me.ATT2.Name = "ATT2"
        Me.ATT2.Size = New System.Drawing.Size(70, 13)
        Me.ATT2.TabIndex = 0
        Me.ATT2.Text = "Friend - Chat"
        '
        'AT3
        '
        Me.AT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.AT3.Controls.Add(Me.ATT3)
        Me.AT3.Location = New System.Drawing.Point(12, 317)
        Me.AT3.Name = "AT3"
        Me.AT3.Size = New System.Drawing.Size(567, 22)
        Me.AT3.TabIndex = 2
        '
        'ATT3
        '
        Me.ATT3.AutoSize = True
        Me.ATT3.BackColor = System.Drawing.Color.Transparent
        Me.ATT3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ATT3.Location = New System.Drawing.Point(4, 4)
        Me.ATT3.Name = "ATT3"
        Me.ATT3.Size = New System.Drawing.Size(122, 13)
        Me.ATT3.TabIndex = 0
        Me.ATT3.Text = "STEAM - [Your Account]"
        '
        'BG2
        '
        Me.BG2.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BG2.Controls.Add(Me.I1T8)
        Me.BG2.Controls.Add(Me.Frame1)
        Me.BG2.Controls.Add(Me.Panel22)
        Me.BG2.Controls.Add(Me.Panel21)
        Me.BG2.Controls.Add(Me.Panel20)
        Me.BG2.Controls.Add(Me.Panel18)
        Me.BG2.Controls.Add(Me.Panel17)
        Me.BG2.Location = New System.Drawing.Point(12, 337)
        Me.BG2.Name = "BG2"
        Me.BG2.Size = New System.Drawing.Size(567, 49)
        Me.BG2.TabIndex = 2
        '
        'I1T8
        '
        Me.I1T8.AutoSize = True
        Me.I1T8.BackColor = System.Drawing.Color.Transparent
        Me.I1T8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T8.Location = New System.Drawing.Point(6, 7)
        Me.I1T8.Name = "I1T8"
        Me.I1T8.Size = New System.Drawing.Size(116, 13)
        Me.I1T8.TabIndex = 0
        Me.I1T8.Text = "File  View  Games  Help"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Frame1.Controls.Add(Me.HT3)
        Me.Frame1.Location = New System.Drawing.Point(131, 26)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(70, 22)
        Me.Frame1.TabIndex = 2
        '
        'HT3
        '
        Me.HT3.AutoSize = True
        Me.HT3.BackColor = System.Drawing.Color.Transparent
        Me.HT3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.HT3.Location = New System.Drawing.Point(4, 4)
        Me.HT3.Name = "HT3"
        Me.HT3.Size = New System.Drawing.Size(56, 13)
        Me.HT3.TabIndex = 0
        Me.HT3.Text = "My Games"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.I1T13)
        Me.Panel22.Location = New System.Drawing.Point(348, 26)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(70, 22)
        Me.Panel22.TabIndex = 2
        '
        'I1T13
        '
        Me.I1T13.AutoSize = True
        Me.I1T13.BackColor = System.Drawing.Color.Transparent
        Me.I1T13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T13.Location = New System.Drawing.Point(4, 4)
        Me.I1T13.Name = "I1T13"
        Me.I1T13.Size = New System.Drawing.Size(32, 13)
        Me.I1T13.TabIndex = 0
        Me.I1T13.Text = "Tools"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.I1T12)
        Me.Panel21.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Panel21.Location = New System.Drawing.Point(276, 26)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(70, 22)
        Me.Panel21.TabIndex = 2
        '
        'I1T12
        '
        Me.I1T12.AutoSize = True
        Me.I1T12.BackColor = System.Drawing.Color.Transparent
        Me.I1T12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T12.Location = New System.Drawing.Point(4, 4)
        Me.I1T12.Name = "I1T12"
        Me.I1T12.Size = New System.Drawing.Size(52, 13)
        Me.I1T12.TabIndex = 0
        Me.I1T12.Text = "My Media"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.I1T11)
        Me.Panel20.Location = New System.Drawing.Point(204, 26)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(70, 22)
        Me.Panel20.TabIndex = 2
        '
        'I1T11
        '
        Me.I1T11.AutoSize = True
        Me.I1T11.BackColor = System.Drawing.Color.Transparent
        Me.I1T11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T11.Location = New System.Drawing.Point(4, 4)
        Me.I1T11.Name = "I1T11"
        Me.I1T11.Size = New System.Drawing.Size(52, 13)
        Me.I1T11.TabIndex = 0
        Me.I1T11.Text = "My Media"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.I1T10)
        Me.Panel18.Location = New System.Drawing.Point(59, 26)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(70, 22)
        Me.Panel18.TabIndex = 2
        '
        'I1T10
        '
        Me.I1T10.AutoSize = True
        Me.I1T10.BackColor = System.Drawing.Color.Transparent
        Me.I1T10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T10.Location = New System.Drawing.Point(4, 4)
        Me.I1T10.Name = "I1T10"
        Me.I1T10.Size = New System.Drawing.Size(60, 13)
        Me.I1T10.TabIndex = 0
        Me.I1T10.Text = "Community"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.I1T9)
        Me.Panel17.Location = New System.Drawing.Point(0, 26)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(57, 22)
        Me.Panel17.TabIndex = 2
        '
        'I1T9
        '
        Me.I1T9.AutoSize = True
        Me.I1T9.BackColor = System.Drawing.Color.Transparent
        Me.I1T9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T9.Location = New System.Drawing.Point(4, 4)
        Me.I1T9.Name = "I1T9"
        Me.I1T9.Size = New System.Drawing.Size(33, 13)
        Me.I1T9.TabIndex = 0
        Me.I1T9.Text = "Store"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Frame2.Controls.Add(Me.I1T18)
        Me.Frame2.Controls.Add(Me.I1T17)
        Me.Frame2.Controls.Add(Me.I1T16)
        Me.Frame2.Controls.Add(Me.I1T15)
        Me.Frame2.Controls.Add(Me.I1T14)
        Me.Frame2.Location = New System.Drawing.Point(12, 385)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(567, 22)
        Me.Frame2.TabIndex = 2
        '
        'I1T18
        '
        Me.I1T18.AutoSize = True
        Me.I1T18.BackColor = System.Drawing.Color.Transparent
        Me.I1T18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T18.Location = New System.Drawing.Point(485, 3)
        Me.I1T18.Name = "I1T18"
        Me.I1T18.Size = New System.Drawing.Size(56, 13)
        Me.I1T18.TabIndex = 0
        Me.I1T18.Text = "Developer"
        '
        'I1T17
        '
        Me.I1T17.AutoSize = True
        Me.I1T17.BackColor = System.Drawing.Color.Transparent
        Me.I1T17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T17.Location = New System.Drawing.Point(411, 3)
        Me.I1T17.Name = "I1T17"
        Me.I1T17.Size = New System.Drawing.Size(57, 13)
        Me.I1T17.TabIndex = 0
        Me.I1T17.Text = "Metascore"
        '
        'I1T16
        '
        Me.I1T16.AutoSize = True
        Me.I1T16.BackColor = System.Drawing.Color.Transparent
        Me.I1T16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T16.Location = New System.Drawing.Point(349, 3)
        Me.I1T16.Name = "I1T16"
        Me.I1T16.Size = New System.Drawing.Size(42, 13)
        Me.I1T16.TabIndex = 0
        Me.I1T16.Text = "Update"
        '
        'I1T15
        '
        Me.I1T15.AutoSize = True
        Me.I1T15.BackColor = System.Drawing.Color.Transparent
        Me.I1T15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T15.Location = New System.Drawing.Point(241, 3)
        Me.I1T15.Name = "I1T15"
        Me.I1T15.Size = New System.Drawing.Size(38, 13)
        Me.I1T15.TabIndex = 0
        Me.I1T15.Text = "Status"
        '
        'I1T14
        '
        Me.I1T14.AutoSize = True
        Me.I1T14.BackColor = System.Drawing.Color.Transparent
        Me.I1T14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I1T14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1T14.Location = New System.Drawing.Point(40, 3)
        Me.I1T14.Name = "I1T14"
        Me.I1T14.Size = New System.Drawing.Size(39, 13)
        Me.I1T14.TabIndex = 0
        Me.I1T14.Text = "Games"
        '
        'GBG
        '
        Me.GBG.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.GBG.Controls.Add(Me.MT8)
        Me.GBG.Controls.Add(Me.MT7)
        Me.GBG.Controls.Add(Me.MT6)
        Me.GBG.Controls.Add(Me.MT5)
        Me.GBG.Location = New System.Drawing.Point(12, 406)
        Me.GBG.Name = "GBG"
        Me.GBG.Size = New System.Drawing.Size(567, 163)
        Me.GBG.TabIndex = 2
        '
        'MT8
        '
        Me.MT8.AutoSize = True
        Me.MT8.BackColor = System.Drawing.Color.Transparent
        Me.MT8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT8.Location = New System.Drawing.Point(489, 15)
        Me.MT8.Name = "MT8"
        Me.MT8.Size = New System.Drawing.Size(42, 13)
        Me.MT8.TabIndex = 0
        Me.MT8.Text = "Q u i l l"
        '
        'MT7
        '
        Me.MT7.AutoSize = True
        Me.MT7.BackColor = System.Drawing.Color.Transparent
        Me.MT7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT7.Location = New System.Drawing.Point(424, 15)
        Me.MT7.Name = "MT7"
        Me.MT7.Size = New System.Drawing.Size(25, 13)
        Me.MT7.TabIndex = 0
        Me.MT7.Text = "100"
        '
        'MT6
        '
        Me.MT6.AutoSize = True
        Me.MT6.BackColor = System.Drawing.Color.Transparent
        Me.MT6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT6.Location = New System.Drawing.Point(230, 15)
        Me.MT6.Name = "MT6"
        Me.MT6.Size = New System.Drawing.Size(77, 13)
        Me.MT6.TabIndex = 0
        Me.MT6.Text = "100% - Ready"
        '
        'MT5
        '
        Me.MT5.AutoSize = True
        Me.MT5.BackColor = System.Drawing.Color.Transparent
        Me.MT5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT5.Location = New System.Drawing.Point(27, 15)
        Me.MT5.Name = "MT5"
        Me.MT5.Size = New System.Drawing.Size(64, 13)
        Me.MT5.TabIndex = 0
        Me.MT5.Text = "Steam Paint"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Frame3.Controls.Add(Me.M2C2)
        Me.Frame3.Controls.Add(Me.M2C1)
        Me.Frame3.Controls.Add(Me.M2C3)
        Me.Frame3.Controls.Add(Me.M2C4)
        Me.Frame3.Location = New System.Drawing.Point(12, 568)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(567, 37)
        Me.Frame3.TabIndex = 2
        '
        'M2C2
        '
        Me.M2C2.BackColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.M2C2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.M2C2.Controls.Add(Me.MT10)
        Me.M2C2.Location = New System.Drawing.Point(163, 7)
        Me.M2C2.Name = "M2C2"
        Me.M2C2.Size = New System.Drawing.Size(170, 22)
        Me.M2C2.TabIndex = 2
        '
        'MT10
        '
        Me.MT10.AutoSize = True
        Me.MT10.BackColor = System.Drawing.Color.Transparent
        Me.MT10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT10.Location = New System.Drawing.Point(4, 4)
        Me.MT10.Name = "MT10"
        Me.MT10.Size = New System.Drawing.Size(156, 13)
        Me.MT10.TabIndex = 0
        Me.MT10.Text = "Activate a product on Steam..."
        '
        'M2C1
        '
        Me.M2C1.BackColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.M2C1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.M2C1.Controls.Add(Me.MT9)
        Me.M2C1.Location = New System.Drawing.Point(6, 7)
        Me.M2C1.Name = "M2C1"
        Me.M2C1.Size = New System.Drawing.Size(151, 22)
        Me.M2C1.TabIndex = 2
        '
        'MT9
        '
        Me.MT9.AutoSize = True
        Me.MT9.BackColor = System.Drawing.Color.Transparent
        Me.MT9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT9.Location = New System.Drawing.Point(4, 4)
        Me.MT9.Name = "MT9"
        Me.MT9.Size = New System.Drawing.Size(122, 13)
        Me.MT9.TabIndex = 0
        Me.MT9.Text = "Add non-Steam game..."
        '
        'M2C3
        '
        Me.M2C3.BackColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.M2C3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.M2C3.Controls.Add(Me.MT11)
        Me.M2C3.Location = New System.Drawing.Point(398, 7)
        Me.M2C3.Name = "M2C3"
        Me.M2C3.Size = New System.Drawing.Size(79, 22)
        Me.M2C3.TabIndex = 2
        '
        'MT11
        '
        Me.MT11.AutoSize = True
        Me.MT11.BackColor = System.Drawing.Color.Transparent
        Me.MT11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT11.Location = New System.Drawing.Point(4, 4)
        Me.MT11.Name = "MT11"
        Me.MT11.Size = New System.Drawing.Size(56, 13)
        Me.MT11.TabIndex = 0
        Me.MT11.Text = "Properties"
        '
        'M2C4
        '
        Me.M2C4.BackColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.M2C4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.M2C4.Controls.Add(Me.MT12)
        Me.M2C4.Location = New System.Drawing.Point(483, 7)
        Me.M2C4.Name = "M2C4"
        Me.M2C4.Size = New System.Drawing.Size(79, 22)
        Me.M2C4.TabIndex = 2
        '
        'MT12
        '
        Me.MT12.AutoSize = True
        Me.MT12.BackColor = System.Drawing.Color.Transparent
        Me.MT12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MT12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.MT12.Location = New System.Drawing.Point(4, 4)
        Me.MT12.Name = "MT12"
        Me.MT12.Size = New System.Drawing.Size(41, 13)
        Me.MT12.TabIndex = 0
        Me.MT12.Text = "Launch"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextT
        '
        Me.TextT.Controls.Add(Me.FMP)
        Me.TextT.Controls.Add(Me.FMCC)
        Me.TextT.Controls.Add(Me.Label21)
        Me.TextT.Controls.Add(Me.ITTP)
        Me.TextT.Controls.Add(Me.ITTCC)
        Me.TextT.Controls.Add(Me.Label20)
        Me.TextT.Controls.Add(Me.ATTP)
        Me.TextT.Controls.Add(Me.ATTCC)
        Me.TextT.Controls.Add(Me.Label19)
        Me.TextT.Controls.Add(Me.I4P)
        Me.TextT.Controls.Add(Me.I4CC)
        Me.TextT.Controls.Add(Me.Label18)
        Me.TextT.Controls.Add(Me.I3P)
        Me.TextT.Controls.Add(Me.I3CC)
        Me.TextT.Controls.Add(Me.Label17)
        Me.TextT.Controls.Add(Me.I2P)
        Me.TextT.Controls.Add(Me.I2CC)
        Me.TextT.Controls.Add(Me.Label16)
        Me.TextT.Controls.Add(Me.I1P)
        Me.TextT.Controls.Add(Me.I1CC)
        Me.TextT.Controls.Add(Me.Label15)
        Me.TextT.Controls.Add(Me.MOP)
        Me.TextT.Controls.Add(Me.MOCC)
        Me.TextT.Controls.Add(Me.Label14)
        Me.TextT.Controls.Add(Me.HTP)
        Me.TextT.Controls.Add(Me.HTCC)
        Me.TextT.Controls.Add(Me.Label13)
        Me.TextT.Controls.Add(Me.HP)
        Me.TextT.Controls.Add(Me.MTP)
        Me.TextT.Controls.Add(Me.HCC)
        Me.TextT.Controls.Add(Me.MTCC)
        Me.TextT.Controls.Add(Me.Label12)
        Me.TextT.Controls.Add(Me.Label4)
        Me.TextT.Location = New System.Drawing.Point(4, 22)
        Me.TextT.Name = "TextT"
        Me.TextT.Padding = New System.Windows.Forms.Padding(3)
        Me.TextT.Size = New System.Drawing.Size(240, 567)
        Me.TextT.TabIndex = 1
        Me.TextT.Text = "Text"
        Me.TextT.UseVisualStyleBackColor = True
        '
        'FMP
        '
        Me.FMP.BackColor = System.Drawing.Color.White
        Me.FMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FMP.Location = New System.Drawing.Point(221, 520)
        Me.FMP.Name = "FMP"
        Me.FMP.Size = New System.Drawing.Size(13, 13)
        Me.FMP.TabIndex = 35
        '
        'FMCC
        '
        Me.FMCC.Location = New System.Drawing.Point(135, 515)
        Me.FMCC.Name = "FMCC"
        Me.FMCC.Size = New System.Drawing.Size(80, 23)
        Me.FMCC.TabIndex = 34
        Me.FMCC.Text = "Change Color"
        Me.FMCC.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 520)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(124, 13)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "Friend's Messaging Color"
        '
        'ITTP
        '
        Me.ITTP.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ITTP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ITTP.Location = New System.Drawing.Point(221, 470)
        Me.ITTP.Name = "ITTP"
        Me.ITTP.Size = New System.Drawing.Size(13, 13)
        Me.ITTP.TabIndex = 32
        '
        'ITTCC
        '
        Me.ITTCC.Location = New System.Drawing.Point(135, 465)
        Me.ITTCC.Name = "ITTCC"
        Me.ITTCC.Size = New System.Drawing.Size(80, 23)
        Me.ITTCC.TabIndex = 31
        Me.ITTCC.Text = "Change Color"
        Me.ITTCC.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 470)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 13)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "Inactive Titlebar Color"
        '
        'ATTP
        '
        Me.ATTP.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ATTP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ATTP.Location = New System.Drawing.Point(221, 420)
        Me.ATTP.Name = "ATTP"
        Me.ATTP.Size = New System.Drawing.Size(13, 13)
        Me.ATTP.TabIndex = 29
        '
        'ATTCC
        '
        Me.ATTCC.Location = New System.Drawing.Point(135, 415)
        Me.ATTCC.Name = "ATTCC"
        Me.ATTCC.Size = New System.Drawing.Size(80, 23)
        Me.ATTCC.TabIndex = 28
        Me.ATTCC.Text = "Change Color"
        Me.ATTCC.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 420)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 13)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Active Titlebar Color"
        '
        'I4P
        '
        Me.I4P.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I4P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.I4P.Location = New System.Drawing.Point(221, 370)
        Me.I4P.Name = "I4P"
        Me.I4P.Size = New System.Drawing.Size(13, 13)
        Me.I4P.TabIndex = 26
        '
        'I4CC
        '
        Me.I4CC.Location = New System.Drawing.Point(135, 365)
        Me.I4CC.Name = "I4CC"
        Me.I4CC.Size = New System.Drawing.Size(80, 23)
        Me.I4CC.TabIndex = 25
        Me.I4CC.Text = "Change Color"
        Me.I4CC.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 370)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 13)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "4th Inactive Color"
        '
        'I3P
        '
        Me.I3P.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I3P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.I3P.Location = New System.Drawing.Point(221, 319)
        Me.I3P.Name = "I3P"
        Me.I3P.Size = New System.Drawing.Size(13, 13)
        Me.I3P.TabIndex = 23
        '
        'I3CC
        '
        Me.I3CC.Location = New System.Drawing.Point(135, 314)
        Me.I3CC.Name = "I3CC"
        Me.I3CC.Size = New System.Drawing.Size(80, 23)
        Me.I3CC.TabIndex = 22
        Me.I3CC.Text = "Change Color"
        Me.I3CC.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 319)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 13)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "3rd Inactive Color"
        '
        'I2P
        '
        Me.I2P.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I2P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.I2P.Location = New System.Drawing.Point(221, 270)
        Me.I2P.Name = "I2P"
        Me.I2P.Size = New System.Drawing.Size(13, 13)
        Me.I2P.TabIndex = 20
        '
        'I2CC
        '
        Me.I2CC.Location = New System.Drawing.Point(135, 265)
        Me.I2CC.Name = "I2CC"
        Me.I2CC.Size = New System.Drawing.Size(80, 23)
        Me.I2CC.TabIndex = 19
        Me.I2CC.Text = "Change Color"
        Me.I2CC.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 270)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "2nd Inactive Color"
        '
        'I1P
        '
        Me.I1P.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.I1P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.I1P.Location = New System.Drawing.Point(221, 220)
        Me.I1P.Name = "I1P"
        Me.I1P.Size = New System.Drawing.Size(13, 13)
        Me.I1P.TabIndex = 17
        '
        'I1CC
        '
        Me.I1CC.Location = New System.Drawing.Point(135, 215)
        Me.I1CC.Name = "I1CC"
        Me.I1CC.Size = New System.Drawing.Size(80, 23)
        Me.I1CC.TabIndex = 16
        Me.I1CC.Text = "Change Color"
        Me.I1CC.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 220)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Main Inactive Color"
        '
        'MOP
        '
        Me.MOP.BackColor = System.Drawing.Color.White
        Me.MOP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MOP.Location = New System.Drawing.Point(221, 170)
        Me.MOP.Name = "MOP"
        Me.MOP.Size = New System.Drawing.Size(13, 13)
        Me.MOP.TabIndex = 14
        '
        'MOCC
        '
        Me.MOCC.Location = New System.Drawing.Point(135, 165)
        Me.MOCC.Name = "MOCC"
        Me.MOCC.Size = New System.Drawing.Size(80, 23)
        Me.MOCC.TabIndex = 13
        Me.MOCC.Text = "Change Color"
        Me.MOCC.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 170)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Mouse-Over Color"
        '
        'HTP
        '
        Me.HTP.BackColor = System.Drawing.Color.Black
        Me.HTP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HTP.Location = New System.Drawing.Point(221, 120)
        Me.HTP.Name = "HTP"
        Me.HTP.Size = New System.Drawing.Size(13, 13)
        Me.HTP.TabIndex = 11
        '
        'HTCC
        '
        Me.HTCC.Location = New System.Drawing.Point(135, 115)
        Me.HTCC.Name = "HTCC"
        Me.HTCC.Size = New System.Drawing.Size(80, 23)
        Me.HTCC.TabIndex = 10
        Me.HTCC.Text = "Change Color"
        Me.HTCC.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Highlighted Text Color"
        '
        'HP
        '
        Me.HP.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.HP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HP.Location = New System.Drawing.Point(221, 70)
        Me.HP.Name = "HP"
        Me.HP.Size = New System.Drawing.Size(13, 13)
        Me.HP.TabIndex = 8
        '
        'MTP
        '
        Me.MTP.BackColor = System.Drawing.Color.White
        Me.MTP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MTP.Location = New System.Drawing.Point(221, 20)
        Me.MTP.Name = "MTP"
        Me.MTP.Size = New System.Drawing.Size(13, 13)
        Me.MTP.TabIndex = 5
        '
        'HCC
        '
        Me.HCC.Location = New System.Drawing.Point(135, 65)
        Me.HCC.Name = "HCC"
        Me.HCC.Size = New System.Drawing.Size(80, 23)
        Me.HCC.TabIndex = 7
        Me.HCC.Text = "Change Color"
        Me.HCC.UseVisualStyleBackColor = True
        '
        'MTCC
        '
        Me.MTCC.Location = New System.Drawing.Point(135, 15)
        Me.MTCC.Name = "MTCC"
        Me.MTCC.Size = New System.Drawing.Size(80, 23)
        Me.MTCC.TabIndex = 4
        Me.MTCC.Text = "Change Color"
        Me.MTCC.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Highlighted Color"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Main Text Color"
        '
        'BGT
        '
        Me.BGT.Controls.Add(Me.GP)
        Me.BGT.Controls.Add(Me.M2P)
        Me.BGT.Controls.Add(Me.GBGCC)
        Me.BGT.Controls.Add(Me.M2CC)
        Me.BGT.Controls.Add(Me.Label66)
        Me.BGT.Controls.Add(Me.Label11)
        Me.BGT.Controls.Add(Me.SRCP)
        Me.BGT.Controls.Add(Me.SRCCC)
        Me.BGT.Controls.Add(Me.Label10)
        Me.BGT.Controls.Add(Me.RCP)
        Me.BGT.Controls.Add(Me.RCCC)
        Me.BGT.Controls.Add(Me.Label9)
        Me.BGT.Controls.Add(Me.M1P)
        Me.BGT.Controls.Add(Me.FP)
        Me.BGT.Controls.Add(Me.M1CC)
        Me.BGT.Controls.Add(Me.Label8)
        Me.BGT.Controls.Add(Me.ITP)
        Me.BGT.Controls.Add(Me.FCC)
        Me.BGT.Controls.Add(Me.Label7)
        Me.BGT.Controls.Add(Me.ATP)
        Me.BGT.Controls.Add(Me.ITCC)
        Me.BGT.Controls.Add(Me.Label6)
        Me.BGT.Controls.Add(Me.ATCC)
        Me.BGT.Controls.Add(Me.Label5)
        Me.BGT.Controls.Add(Me.BGP)
        Me.BGT.Controls.Add(Me.Label1)
        Me.BGT.Controls.Add(Me.BGCC)
        Me.BGT.Controls.Add(Me.BGBT)
        Me.BGT.Location = New System.Drawing.Point(4, 22)
        Me.BGT.Name = "BGT"
        Me.BGT.Padding = New System.Windows.Forms.Padding(3)
        Me.BGT.Size = New System.Drawing.Size(240, 567)
        Me.BGT.TabIndex = 0
        Me.BGT.Text = "Back Ground"
        Me.BGT.UseVisualStyleBackColor = True
        '
        'GP
        '
        Me.GP.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.GP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GP.Location = New System.Drawing.Point(221, 420)
        Me.GP.Name = "GP"
        Me.GP.Size = New System.Drawing.Size(13, 13)
        Me.GP.TabIndex = 15
        '
        'M2P
        '
        Me.M2P.BackColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.M2P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.M2P.Location = New System.Drawing.Point(221, 370)
        Me.M2P.Name = "M2P"
        Me.M2P.Size = New System.Drawing.Size(13, 13)
        Me.M2P.TabIndex = 15
        '
        'GBGCC
        '
        Me.GBGCC.Location = New System.Drawing.Point(135, 415)
        Me.GBGCC.Name = "GBGCC"
        Me.GBGCC.Size = New System.Drawing.Size(80, 23)
        Me.GBGCC.TabIndex = 14
        Me.GBGCC.Text = "Change Color"
        Me.GBGCC.UseVisualStyleBackColor = True
        '
        'M2CC
        '
        Me.M2CC.Location = New System.Drawing.Point(135, 365)
        Me.M2CC.Name = "M2CC"
        Me.M2CC.Size = New System.Drawing.Size(80, 23)
        Me.M2CC.TabIndex = 14
        Me.M2CC.Text = "Change Color"
        Me.M2CC.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(3, 420)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(73, 13)
        Me.Label66.TabIndex = 13
        Me.Label66.Text = "Games list BG"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 370)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Miscellaneous Color 2"
        '
        'SRCP
        '
        Me.SRCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SRCP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SRCP.Location = New System.Drawing.Point(223, 270)
        Me.SRCP.Name = "SRCP"
        Me.SRCP.Size = New System.Drawing.Size(13, 13)
        Me.SRCP.TabIndex = 12
        '
        'SRCCC
        '
        Me.SRCCC.Location = New System.Drawing.Point(137, 265)
        Me.SRCCC.Name = "SRCCC"
        Me.SRCCC.Size = New System.Drawing.Size(80, 23)
        Me.SRCCC.TabIndex = 11
        Me.SRCCC.Text = "Change Color"
        Me.SRCCC.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Selected Right-Click Color"
        '
        'RCP
        '
        Me.RCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(54, Byte), Integer))
        Me.RCP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RCP.Location = New System.Drawing.Point(221, 220)
        Me.RCP.Name = "RCP"
        Me.RCP.Size = New System.Drawing.Size(13, 13)
        Me.RCP.TabIndex = 9
        '
        'RCCC
        '
        Me.RCCC.Location = New System.Drawing.Point(135, 215)
        Me.RCCC.Name = "RCCC"
        Me.RCCC.Size = New System.Drawing.Size(80, 23)
        Me.RCCC.TabIndex = 8
        Me.RCCC.Text = "Change Color"
        Me.RCCC.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Right-Click BG Color"
        '
        'M1P
        '
        Me.M1P.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.M1P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.M1P.Location = New System.Drawing.Point(221, 320)
        Me.M1P.Name = "M1P"
        Me.M1P.Size = New System.Drawing.Size(13, 13)
        Me.M1P.TabIndex = 6
        '
        'FP
        '
        Me.FP.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.FP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FP.Location = New System.Drawing.Point(221, 70)
        Me.FP.Name = "FP"
        Me.FP.Size = New System.Drawing.Size(13, 13)
        Me.FP.TabIndex = 6
        '
        'M1CC
        '
        Me.M1CC.Location = New System.Drawing.Point(135, 315)
        Me.M1CC.Name = "M1CC"
        Me.M1CC.Size = New System.Drawing.Size(80, 23)
        Me.M1CC.TabIndex = 5
        Me.M1CC.Text = "Change Color"
        Me.M1CC.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 320)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Miscellaneous Color 1"
        '
        'ITP
        '
        Me.ITP.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ITP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ITP.Location = New System.Drawing.Point(221, 170)
        Me.ITP.Name = "ITP"
        Me.ITP.Size = New System.Drawing.Size(13, 13)
        Me.ITP.TabIndex = 6
        '
        'FCC
        '
        Me.FCC.Location = New System.Drawing.Point(135, 65)
        Me.FCC.Name = "FCC"
        Me.FCC.Size = New System.Drawing.Size(80, 23)
        Me.FCC.TabIndex = 5
        Me.FCC.Text = "Change Color"
        Me.FCC.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Frame Color"
        '
        'ATP
        '
        Me.ATP.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ATP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ATP.Location = New System.Drawing.Point(221, 120)
        Me.ATP.Name = "ATP"
        Me.ATP.Size = New System.Drawing.Size(13, 13)
        Me.ATP.TabIndex = 6
        '
        'ITCC
        '
        Me.ITCC.Location = New System.Drawing.Point(135, 165)
        Me.ITCC.Name = "ITCC"
        Me.ITCC.Size = New System.Drawing.Size(80, 23)
        Me.ITCC.TabIndex = 5
        Me.ITCC.Text = "Change Color"
        Me.ITCC.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Inactive Ttle BG Color"
        '
        'ATCC
        '
        Me.ATCC.Location = New System.Drawing.Point(135, 115)
        Me.ATCC.Name = "ATCC"
        Me.ATCC.Size = New System.Drawing.Size(80, 23)
        Me.ATCC.TabIndex = 5
        Me.ATCC.Text = "Change Color"
        Me.ATCC.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Active Title BG Color"
        '
        'BGP
        '
        Me.BGP.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BGP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BGP.Location = New System.Drawing.Point(221, 20)
        Me.BGP.Name = "BGP"
        Me.BGP.Size = New System.Drawing.Size(13, 13)
        Me.BGP.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(221, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 2
        '
        'BGCC
        '
        Me.BGCC.Location = New System.Drawing.Point(135, 15)
        Me.BGCC.Name = "BGCC"
        Me.BGCC.Size = New System.Drawing.Size(80, 23)
        Me.BGCC.TabIndex = 1
        Me.BGCC.Text = "Change Color"
        Me.BGCC.UseVisualStyleBackColor = True
        '
        'BGBT
        '
        Me.BGBT.AutoSize = True
        Me.BGBT.Location = New System.Drawing.Point(3, 20)
        Me.BGBT.Name = "BGBT"
        Me.BGBT.Size = New System.Drawing.Size(123, 13)
        Me.BGBT.TabIndex = 0
        Me.BGBT.Text = "Main Back Ground Color"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.BGT)
        Me.TabControl1.Controls.Add(Me.TextT)
        Me.TabControl1.Controls.Add(Me.FontTab)
        Me.TabControl1.Controls.Add(Me.OthersTab)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TabControl1.Location = New System.Drawing.Point(592, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(248, 593)
        Me.TabControl1.TabIndex = 0
        '
        'FontTab
        '
        Me.FontTab.Controls.Add(Me.Label25)
        Me.FontTab.Controls.Add(Me.LFC)
        Me.FontTab.Controls.Add(Me.SFC)
        Me.FontTab.Controls.Add(Me.MFC)
        Me.FontTab.Controls.Add(Me.Panel3)
        Me.FontTab.Controls.Add(Me.Label24)
        Me.FontTab.Controls.Add(Me.Panel2)
        Me.FontTab.Controls.Add(Me.Label23)
        Me.FontTab.Controls.Add(Me.Panel1)
        Me.FontTab.Controls.Add(Me.Label44)
        Me.FontTab.Location = New System.Drawing.Point(4, 22)
        Me.FontTab.Name = "FontTab"
        Me.FontTab.Size = New System.Drawing.Size(240, 567)
        Me.FontTab.TabIndex = 4
        Me.FontTab.Text = "Font"
        Me.FontTab.UseVisualStyleBackColor = True
        '
        'LFC
        '
        Me.LFC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LFC.Location = New System.Drawing.Point(92, 184)
        Me.LFC.Name = "LFC"
        Me.LFC.Size = New System.Drawing.Size(97, 23)
        Me.LFC.TabIndex = 2
        Me.LFC.Text = "Change Font"
        Me.LFC.UseVisualStyleBackColor = True
        '
        'SFC
        '
        Me.SFC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SFC.Location = New System.Drawing.Point(92, 112)
        Me.SFC.Name = "SFC"
        Me.SFC.Size = New System.Drawing.Size(97, 23)
        Me.SFC.TabIndex = 2
        Me.SFC.Text = "Change Font"
        Me.SFC.UseVisualStyleBackColor = True
        '
        'MFC
        '
        Me.MFC.Location = New System.Drawing.Point(92, 43)
        Me.MFC.Name = "MFC"
        Me.MFC.Size = New System.Drawing.Size(97, 23)
        Me.MFC.TabIndex = 2
        Me.MFC.Text = "Change Font"
        Me.MFC.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.LFT)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Panel3.Location = New System.Drawing.Point(73, 149)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(144, 28)
        Me.Panel3.TabIndex = 1
        '
        'LFT
        '
        Me.LFT.AutoSize = True
        Me.LFT.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LFT.Location = New System.Drawing.Point(3, 2)
        Me.LFT.Name = "LFT"
        Me.LFT.Size = New System.Drawing.Size(70, 21)
        Me.LFT.TabIndex = 0
        Me.LFT.Text = "Tahoma"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(4, 156)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Large Font"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.SFT)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Panel2.Location = New System.Drawing.Point(73, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(140, 22)
        Me.Panel2.TabIndex = 1
        '
        'SFT
        '
        Me.SFT.AutoSize = True
        Me.SFT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SFT.Location = New System.Drawing.Point(3, 2)
        Me.SFT.Name = "SFT"
        Me.SFT.Size = New System.Drawing.Size(45, 13)
        Me.SFT.TabIndex = 0
        Me.SFT.Text = "Tahoma"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Small Font"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.MFontT)
        Me.Panel1.Location = New System.Drawing.Point(73, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(140, 22)
        Me.Panel1.TabIndex = 1
        '
        'MFontT
        '
        Me.MFontT.AutoSize = True
        Me.MFontT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFontT.Location = New System.Drawing.Point(3, 2)
        Me.MFontT.Name = "MFontT"
        Me.MFontT.Size = New System.Drawing.Size(45, 13)
        Me.MFontT.TabIndex = 0
        Me.MFontT.Text = "Tahoma"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(4, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Main Font"
        '
        'OthersTab
        '
        Me.OthersTab.Controls.Add(Me.OfP)
        Me.OthersTab.Controls.Add(Me.OP)
        Me.OthersTab.Controls.Add(Me.IGP)
        Me.OthersTab.Controls.Add(Me.OfCC)
        Me.OthersTab.Controls.Add(Me.OCC)
        Me.OthersTab.Controls.Add(Me.IGCC)
        Me.OthersTab.Controls.Add(Me.Label22)
        Me.OthersTab.Controls.Add(Me.Label3)
        Me.OthersTab.Controls.Add(Me.Label2)
        Me.OthersTab.Location = New System.Drawing.Point(4, 22)
        Me.OthersTab.Name = "OthersTab"
        Me.OthersTab.Size = New System.Drawing.Size(240, 567)
        Me.OthersTab.TabIndex = 3
        Me.OthersTab.Text = "Others"
        Me.OthersTab.UseVisualStyleBackColor = True
        '
        'OfP
        '
        Me.OfP.BackColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.OfP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OfP.Location = New System.Drawing.Point(221, 120)
        Me.OfP.Name = "OfP"
        Me.OfP.Size = New System.Drawing.Size(13, 13)
        Me.OfP.TabIndex = 6
        '
        'OP
        '
        Me.OP.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.OP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OP.Location = New System.Drawing.Point(221, 70)
        Me.OP.Name = "OP"
        Me.OP.Size = New System.Drawing.Size(13, 13)
        Me.OP.TabIndex = 6
        '
        'IGP
        '
        Me.IGP.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.IGP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IGP.Location = New System.Drawing.Point(221, 20)
        Me.IGP.Name = "IGP"
        Me.IGP.Size = New System.Drawing.Size(13, 13)
        Me.IGP.TabIndex = 6
        '
        'OfCC
        '
        Me.OfCC.Location = New System.Drawing.Point(135, 115)
        Me.OfCC.Name = "OfCC"
        Me.OfCC.Size = New System.Drawing.Size(80, 23)
        Me.OfCC.TabIndex = 5
        Me.OfCC.Text = "Change Color"
        Me.OfCC.UseVisualStyleBackColor = True
        '
        'OCC
        '
        Me.OCC.Location = New System.Drawing.Point(135, 65)
        Me.OCC.Name = "OCC"
        Me.OCC.Size = New System.Drawing.Size(80, 23)
        Me.OCC.TabIndex = 5
        Me.OCC.Text = "Change Color"
        Me.OCC.UseVisualStyleBackColor = True
        '
        'IGCC
        '
        Me.IGCC.Location = New System.Drawing.Point(135, 15)
        Me.IGCC.Name = "IGCC"
        Me.IGCC.Size = New System.Drawing.Size(80, 23)
        Me.IGCC.TabIndex = 5
        Me.IGCC.Text = "Change Color"
        Me.IGCC.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(3, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Offline Color"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Online Color"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "In-Game Color"
        '
        'ChangeSkinsFolderToolStripMenuItem
        '
        Me.ChangeSkinsFolderToolStripMenuItem.Name = "ChangeSkinsFolderToolStripMenuItem"
        Me.ChangeSkinsFolderToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ChangeSkinsFolderToolStripMenuItem.Text = "Change Skins Folder"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(43, 239)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(157, 26)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "It is recomended that you make" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the font bigger than you expect."
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 617)
        Me.Controls.Add(Me.IT)
        Me.Controls.Add(Me.BG1)
        Me.Controls.Add(Me.RCBG)
        Me.Controls.Add(Me.MC6)
        Me.Controls.Add(Me.AT2)
        Me.Controls.Add(Me.BG2)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.GBG)
        Me.Controls.Add(Me.AT3)
        Me.Controls.Add(Me.AT1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(848, 651)
        Me.MinimumSize = New System.Drawing.Size(848, 651)
        Me.Name = "Main"
        Me.Text = "Steam Paint"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.IT.ResumeLayout(False)
        Me.IT.PerformLayout()
        Me.AT1.ResumeLayout(False)
        Me.AT1.PerformLayout()
        Me.BG1.ResumeLayout(False)
        Me.BG1.PerformLayout()
        Me.MC5.ResumeLayout(False)
        Me.MC5.PerformLayout()
        Me.MC4.ResumeLayout(False)
        Me.MC4.PerformLayout()
        Me.MC3.ResumeLayout(False)
        Me.MC3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.MC1.ResumeLayout(False)
        Me.MC1.PerformLayout()
        Me.HT2.ResumeLayout(False)
        Me.HT2.PerformLayout()
        Me.RCBG.ResumeLayout(False)
        Me.RCBG.PerformLayout()
        Me.RCS.ResumeLayout(False)
        Me.RCS.PerformLayout()
        Me.MC6.ResumeLayout(False)
        Me.MC6.PerformLayout()
        Me.AT2.ResumeLayout(False)
        Me.AT2.PerformLayout()
        Me.AT3.ResumeLayout(False)
        Me.AT3.PerformLayout()
        Me.BG2.ResumeLayout(False)
        Me.BG2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.GBG.ResumeLayout(False)
        Me.GBG.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.M2C2.ResumeLayout(False)
        Me.M2C2.PerformLayout()
        Me.M2C1.ResumeLayout(False)
        Me.M2C1.PerformLayout()
        Me.M2C3.ResumeLayout(False)
        Me.M2C3.PerformLayout()
        Me.M2C4.ResumeLayout(False)
        Me.M2C4.PerformLayout()
        Me.TextT.ResumeLayout(False)
        Me.TextT.PerformLayout()
        Me.BGT.ResumeLayout(False)
        Me.BGT.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.FontTab.ResumeLayout(False)
        Me.FontTab.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.OthersTab.ResumeLayout(False)
        Me.OthersTab.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
