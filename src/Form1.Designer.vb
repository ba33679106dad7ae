<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenunhiTagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCurrentTagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToUseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tSBa = New System.Windows.Forms.TextBox()
        Me.tSBr = New System.Windows.Forms.TextBox()
        Me.tSBg = New System.Windows.Forms.TextBox()
        Me.tSBb = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pbSB = New System.Windows.Forms.PictureBox()
        Me.tSFa = New System.Windows.Forms.TextBox()
        Me.tSFr = New System.Windows.Forms.TextBox()
        Me.tSFg = New System.Windows.Forms.TextBox()
        Me.tSFb = New System.Windows.Forms.TextBox()
        Me.pbSF = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pbSM = New System.Windows.Forms.PictureBox()
        Me.tSMb = New System.Windows.Forms.TextBox()
        Me.tSMg = New System.Windows.Forms.TextBox()
        Me.tSMr = New System.Windows.Forms.TextBox()
        Me.tSMa = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pbSPM = New System.Windows.Forms.PictureBox()
        Me.tSPMb = New System.Windows.Forms.TextBox()
        Me.tSPMg = New System.Windows.Forms.TextBox()
        Me.tSPMr = New System.Windows.Forms.TextBox()
        Me.tSPMa = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pbSPF = New System.Windows.Forms.PictureBox()
        Me.tSPFb = New System.Windows.Forms.TextBox()
        Me.tSPFg = New System.Windows.Forms.TextBox()
        Me.tSPFr = New System.Windows.Forms.TextBox()
        Me.tSPFa = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pbSPD = New System.Windows.Forms.PictureBox()
        Me.tSPDb = New System.Windows.Forms.TextBox()
        Me.tSPDg = New System.Windows.Forms.TextBox()
        Me.tSPDr = New System.Windows.Forms.TextBox()
        Me.tSPDa = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pbHPm = New System.Windows.Forms.PictureBox()
        Me.tHPmb = New System.Windows.Forms.TextBox()
        Me.tHPmg = New System.Windows.Forms.TextBox()
        Me.tHPmr = New System.Windows.Forms.TextBox()
        Me.tHPma = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pbHPX = New System.Windows.Forms.PictureBox()
        Me.tHPXb = New System.Windows.Forms.TextBox()
        Me.tHPXg = New System.Windows.Forms.TextBox()
        Me.tHPXr = New System.Windows.Forms.TextBox()
        Me.tHPXa = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pbHPY = New System.Windows.Forms.PictureBox()
        Me.tHPYb = New System.Windows.Forms.TextBox()
        Me.tHPYg = New System.Windows.Forms.TextBox()
        Me.tHPYr = New System.Windows.Forms.TextBox()
        Me.tHPYa = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pbHPF = New System.Windows.Forms.PictureBox()
        Me.tHPFb = New System.Windows.Forms.TextBox()
        Me.tHPFg = New System.Windows.Forms.TextBox()
        Me.tHPFr = New System.Windows.Forms.TextBox()
        Me.tHPFa = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pbMS2f = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tMS1fb = New System.Windows.Forms.TextBox()
        Me.tMS1fg = New System.Windows.Forms.TextBox()
        Me.tMS1fr = New System.Windows.Forms.TextBox()
        Me.tMS1fa = New System.Windows.Forms.TextBox()
        Me.pbMS2 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tMS1b = New System.Windows.Forms.TextBox()
        Me.tMS1g = New System.Windows.Forms.TextBox()
        Me.tMS1r = New System.Windows.Forms.TextBox()
        Me.tMS1a = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pbMSF2 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tMSFb = New System.Windows.Forms.TextBox()
        Me.tMSFg = New System.Windows.Forms.TextBox()
        Me.tMSFr = New System.Windows.Forms.TextBox()
        Me.tMSFa = New System.Windows.Forms.TextBox()
        Me.pbMSB2 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tMSBb = New System.Windows.Forms.TextBox()
        Me.tMSBg = New System.Windows.Forms.TextBox()
        Me.tMSBr = New System.Windows.Forms.TextBox()
        Me.tMSBa = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pbSB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSPM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSPF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHPm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHPX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHPY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHPF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.pbMS2f, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMSF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMSB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(393, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenunhiTagToolStripMenuItem, Me.SaveCurrentTagToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenunhiTagToolStripMenuItem
        '
        Me.OpenunhiTagToolStripMenuItem.Name = "OpenunhiTagToolStripMenuItem"
        Me.OpenunhiTagToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.OpenunhiTagToolStripMenuItem.Text = "Open *.unhi tag"
        '
        'SaveCurrentTagToolStripMenuItem
        '
        Me.SaveCurrentTagToolStripMenuItem.Name = "SaveCurrentTagToolStripMenuItem"
        Me.SaveCurrentTagToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SaveCurrentTagToolStripMenuItem.Text = "Save changes"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(160, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshColorsToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'RefreshColorsToolStripMenuItem
        '
        Me.RefreshColorsToolStripMenuItem.Name = "RefreshColorsToolStripMenuItem"
        Me.RefreshColorsToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.RefreshColorsToolStripMenuItem.Text = "Preview colors"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToUseToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HowToUseToolStripMenuItem
        '
        Me.HowToUseToolStripMenuItem.Name = "HowToUseToolStripMenuItem"
        Me.HowToUseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HowToUseToolStripMenuItem.Text = "How to use"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'tSBa
        '
        Me.tSBa.Location = New System.Drawing.Point(97, 36)
        Me.tSBa.Name = "tSBa"
        Me.tSBa.Size = New System.Drawing.Size(43, 20)
        Me.tSBa.TabIndex = 1
        '
        'tSBr
        '
        Me.tSBr.Location = New System.Drawing.Point(146, 36)
        Me.tSBr.Name = "tSBr"
        Me.tSBr.Size = New System.Drawing.Size(43, 20)
        Me.tSBr.TabIndex = 2
        '
        'tSBg
        '
        Me.tSBg.Location = New System.Drawing.Point(195, 36)
        Me.tSBg.Name = "tSBg"
        Me.tSBg.Size = New System.Drawing.Size(43, 20)
        Me.tSBg.TabIndex = 3
        '
        'tSBb
        '
        Me.tSBb.Location = New System.Drawing.Point(246, 36)
        Me.tSBb.Name = "tSBb"
        Me.tSBb.Size = New System.Drawing.Size(43, 20)
        Me.tSBb.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Shield Panel Background                                    "
        '
        'pbSB
        '
        Me.pbSB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSB.Location = New System.Drawing.Point(297, 36)
        Me.pbSB.Name = "pbSB"
        Me.pbSB.Size = New System.Drawing.Size(37, 20)
        Me.pbSB.TabIndex = 6
        Me.pbSB.TabStop = False
        '
        'tSFa
        '
        Me.tSFa.Location = New System.Drawing.Point(97, 62)
        Me.tSFa.Name = "tSFa"
        Me.tSFa.Size = New System.Drawing.Size(43, 20)
        Me.tSFa.TabIndex = 7
        '
        'tSFr
        '
        Me.tSFr.Location = New System.Drawing.Point(146, 62)
        Me.tSFr.Name = "tSFr"
        Me.tSFr.Size = New System.Drawing.Size(43, 20)
        Me.tSFr.TabIndex = 8
        '
        'tSFg
        '
        Me.tSFg.Location = New System.Drawing.Point(195, 62)
        Me.tSFg.Name = "tSFg"
        Me.tSFg.Size = New System.Drawing.Size(43, 20)
        Me.tSFg.TabIndex = 9
        '
        'tSFb
        '
        Me.tSFb.Location = New System.Drawing.Point(246, 62)
        Me.tSFb.Name = "tSFb"
        Me.tSFb.Size = New System.Drawing.Size(43, 20)
        Me.tSFb.TabIndex = 10
        '
        'pbSF
        '
        Me.pbSF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSF.Location = New System.Drawing.Point(297, 62)
        Me.pbSF.Name = "pbSF"
        Me.pbSF.Size = New System.Drawing.Size(37, 20)
        Me.pbSF.TabIndex = 11
        Me.pbSF.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Default Color"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Flashing Color"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(330, 20)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Shield Panel Meter                                               "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Color at min"
        '
        'pbSM
        '
        Me.pbSM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSM.Location = New System.Drawing.Point(297, 108)
        Me.pbSM.Name = "pbSM"
        Me.pbSM.Size = New System.Drawing.Size(37, 20)
        Me.pbSM.TabIndex = 19
        Me.pbSM.TabStop = False
        '
        'tSMb
        '
        Me.tSMb.Location = New System.Drawing.Point(246, 108)
        Me.tSMb.Name = "tSMb"
        Me.tSMb.Size = New System.Drawing.Size(43, 20)
        Me.tSMb.TabIndex = 18
        '
        'tSMg
        '
        Me.tSMg.Location = New System.Drawing.Point(195, 108)
        Me.tSMg.Name = "tSMg"
        Me.tSMg.Size = New System.Drawing.Size(43, 20)
        Me.tSMg.TabIndex = 17
        '
        'tSMr
        '
        Me.tSMr.Location = New System.Drawing.Point(146, 108)
        Me.tSMr.Name = "tSMr"
        Me.tSMr.Size = New System.Drawing.Size(43, 20)
        Me.tSMr.TabIndex = 16
        '
        'tSMa
        '
        Me.tSMa.Location = New System.Drawing.Point(97, 108)
        Me.tSMa.Name = "tSMa"
        Me.tSMa.ReadOnly = True
        Me.tSMa.Size = New System.Drawing.Size(43, 20)
        Me.tSMa.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Color at max"
        '
        'pbSPM
        '
        Me.pbSPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSPM.Location = New System.Drawing.Point(297, 134)
        Me.pbSPM.Name = "pbSPM"
        Me.pbSPM.Size = New System.Drawing.Size(37, 20)
        Me.pbSPM.TabIndex = 25
        Me.pbSPM.TabStop = False
        '
        'tSPMb
        '
        Me.tSPMb.Location = New System.Drawing.Point(246, 134)
        Me.tSPMb.Name = "tSPMb"
        Me.tSPMb.Size = New System.Drawing.Size(43, 20)
        Me.tSPMb.TabIndex = 24
        '
        'tSPMg
        '
        Me.tSPMg.Location = New System.Drawing.Point(195, 134)
        Me.tSPMg.Name = "tSPMg"
        Me.tSPMg.Size = New System.Drawing.Size(43, 20)
        Me.tSPMg.TabIndex = 23
        '
        'tSPMr
        '
        Me.tSPMr.Location = New System.Drawing.Point(146, 134)
        Me.tSPMr.Name = "tSPMr"
        Me.tSPMr.Size = New System.Drawing.Size(43, 20)
        Me.tSPMr.TabIndex = 22
        '
        'tSPMa
        '
        Me.tSPMa.Location = New System.Drawing.Point(97, 134)
        Me.tSPMa.Name = "tSPMa"
        Me.tSPMa.ReadOnly = True
        Me.tSPMa.Size = New System.Drawing.Size(43, 20)
        Me.tSPMa.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Flashing Color"
        '
        'pbSPF
        '
        Me.pbSPF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSPF.Location = New System.Drawing.Point(297, 160)
        Me.pbSPF.Name = "pbSPF"
        Me.pbSPF.Size = New System.Drawing.Size(37, 20)
        Me.pbSPF.TabIndex = 31
        Me.pbSPF.TabStop = False
        '
        'tSPFb
        '
        Me.tSPFb.Location = New System.Drawing.Point(246, 160)
        Me.tSPFb.Name = "tSPFb"
        Me.tSPFb.Size = New System.Drawing.Size(43, 20)
        Me.tSPFb.TabIndex = 30
        '
        'tSPFg
        '
        Me.tSPFg.Location = New System.Drawing.Point(195, 160)
        Me.tSPFg.Name = "tSPFg"
        Me.tSPFg.Size = New System.Drawing.Size(43, 20)
        Me.tSPFg.TabIndex = 29
        '
        'tSPFr
        '
        Me.tSPFr.Location = New System.Drawing.Point(146, 160)
        Me.tSPFr.Name = "tSPFr"
        Me.tSPFr.Size = New System.Drawing.Size(43, 20)
        Me.tSPFr.TabIndex = 28
        '
        'tSPFa
        '
        Me.tSPFa.Location = New System.Drawing.Point(97, 160)
        Me.tSPFa.Name = "tSPFa"
        Me.tSPFa.ReadOnly = True
        Me.tSPFa.Size = New System.Drawing.Size(43, 20)
        Me.tSPFa.TabIndex = 27
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Disabled color"
        '
        'pbSPD
        '
        Me.pbSPD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbSPD.Location = New System.Drawing.Point(297, 186)
        Me.pbSPD.Name = "pbSPD"
        Me.pbSPD.Size = New System.Drawing.Size(37, 20)
        Me.pbSPD.TabIndex = 37
        Me.pbSPD.TabStop = False
        '
        'tSPDb
        '
        Me.tSPDb.Location = New System.Drawing.Point(246, 186)
        Me.tSPDb.Name = "tSPDb"
        Me.tSPDb.Size = New System.Drawing.Size(43, 20)
        Me.tSPDb.TabIndex = 36
        '
        'tSPDg
        '
        Me.tSPDg.Location = New System.Drawing.Point(195, 186)
        Me.tSPDg.Name = "tSPDg"
        Me.tSPDg.Size = New System.Drawing.Size(43, 20)
        Me.tSPDg.TabIndex = 35
        '
        'tSPDr
        '
        Me.tSPDr.Location = New System.Drawing.Point(146, 186)
        Me.tSPDr.Name = "tSPDr"
        Me.tSPDr.Size = New System.Drawing.Size(43, 20)
        Me.tSPDr.TabIndex = 34
        '
        'tSPDa
        '
        Me.tSPDa.Location = New System.Drawing.Point(97, 186)
        Me.tSPDa.Name = "tSPDa"
        Me.tSPDa.ReadOnly = True
        Me.tSPDa.Size = New System.Drawing.Size(43, 20)
        Me.tSPDa.TabIndex = 33
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 209)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(330, 20)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Health Panel Meter                                               "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Color at min"
        '
        'pbHPm
        '
        Me.pbHPm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbHPm.Location = New System.Drawing.Point(297, 232)
        Me.pbHPm.Name = "pbHPm"
        Me.pbHPm.Size = New System.Drawing.Size(37, 20)
        Me.pbHPm.TabIndex = 44
        Me.pbHPm.TabStop = False
        '
        'tHPmb
        '
        Me.tHPmb.Location = New System.Drawing.Point(246, 232)
        Me.tHPmb.Name = "tHPmb"
        Me.tHPmb.Size = New System.Drawing.Size(43, 20)
        Me.tHPmb.TabIndex = 43
        '
        'tHPmg
        '
        Me.tHPmg.Location = New System.Drawing.Point(195, 232)
        Me.tHPmg.Name = "tHPmg"
        Me.tHPmg.Size = New System.Drawing.Size(43, 20)
        Me.tHPmg.TabIndex = 42
        '
        'tHPmr
        '
        Me.tHPmr.Location = New System.Drawing.Point(146, 232)
        Me.tHPmr.Name = "tHPmr"
        Me.tHPmr.Size = New System.Drawing.Size(43, 20)
        Me.tHPmr.TabIndex = 41
        '
        'tHPma
        '
        Me.tHPma.Location = New System.Drawing.Point(97, 232)
        Me.tHPma.Name = "tHPma"
        Me.tHPma.ReadOnly = True
        Me.tHPma.Size = New System.Drawing.Size(43, 20)
        Me.tHPma.TabIndex = 40
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 287)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Color at max"
        '
        'pbHPX
        '
        Me.pbHPX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbHPX.Location = New System.Drawing.Point(297, 284)
        Me.pbHPX.Name = "pbHPX"
        Me.pbHPX.Size = New System.Drawing.Size(37, 20)
        Me.pbHPX.TabIndex = 50
        Me.pbHPX.TabStop = False
        '
        'tHPXb
        '
        Me.tHPXb.Location = New System.Drawing.Point(246, 284)
        Me.tHPXb.Name = "tHPXb"
        Me.tHPXb.Size = New System.Drawing.Size(43, 20)
        Me.tHPXb.TabIndex = 49
        '
        'tHPXg
        '
        Me.tHPXg.Location = New System.Drawing.Point(195, 284)
        Me.tHPXg.Name = "tHPXg"
        Me.tHPXg.Size = New System.Drawing.Size(43, 20)
        Me.tHPXg.TabIndex = 48
        '
        'tHPXr
        '
        Me.tHPXr.Location = New System.Drawing.Point(146, 284)
        Me.tHPXr.Name = "tHPXr"
        Me.tHPXr.Size = New System.Drawing.Size(43, 20)
        Me.tHPXr.TabIndex = 47
        '
        'tHPXa
        '
        Me.tHPXa.Location = New System.Drawing.Point(97, 284)
        Me.tHPXa.Name = "tHPXa"
        Me.tHPXa.ReadOnly = True
        Me.tHPXa.Size = New System.Drawing.Size(43, 20)
        Me.tHPXa.TabIndex = 46
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 261)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "Color at mid"
        '
        'pbHPY
        '
        Me.pbHPY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbHPY.Location = New System.Drawing.Point(297, 258)
        Me.pbHPY.Name = "pbHPY"
        Me.pbHPY.Size = New System.Drawing.Size(37, 20)
        Me.pbHPY.TabIndex = 56
        Me.pbHPY.TabStop = False
        '
        'tHPYb
        '
        Me.tHPYb.Location = New System.Drawing.Point(246, 258)
        Me.tHPYb.Name = "tHPYb"
        Me.tHPYb.Size = New System.Drawing.Size(43, 20)
        Me.tHPYb.TabIndex = 55
        '
        'tHPYg
        '
        Me.tHPYg.Location = New System.Drawing.Point(195, 258)
        Me.tHPYg.Name = "tHPYg"
        Me.tHPYg.Size = New System.Drawing.Size(43, 20)
        Me.tHPYg.TabIndex = 54
        '
        'tHPYr
        '
        Me.tHPYr.Location = New System.Drawing.Point(146, 258)
        Me.tHPYr.Name = "tHPYr"
        Me.tHPYr.Size = New System.Drawing.Size(43, 20)
        Me.tHPYr.TabIndex = 53
        '
        'tHPYa
        '
        Me.tHPYa.Location = New System.Drawing.Point(97, 258)
        Me.tHPYa.Name = "tHPYa"
        Me.tHPYa.ReadOnly = True
        Me.tHPYa.Size = New System.Drawing.Size(43, 20)
        Me.tHPYa.TabIndex = 52
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 313)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 13)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "Flashing Color"
        '
        'pbHPF
        '
        Me.pbHPF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbHPF.Location = New System.Drawing.Point(297, 310)
        Me.pbHPF.Name = "pbHPF"
        Me.pbHPF.Size = New System.Drawing.Size(37, 20)
        Me.pbHPF.TabIndex = 62
        Me.pbHPF.TabStop = False
        '
        'tHPFb
        '
        Me.tHPFb.Location = New System.Drawing.Point(246, 310)
        Me.tHPFb.Name = "tHPFb"
        Me.tHPFb.Size = New System.Drawing.Size(43, 20)
        Me.tHPFb.TabIndex = 61
        '
        'tHPFg
        '
        Me.tHPFg.Location = New System.Drawing.Point(195, 310)
        Me.tHPFg.Name = "tHPFg"
        Me.tHPFg.Size = New System.Drawing.Size(43, 20)
        Me.tHPFg.TabIndex = 60
        '
        'tHPFr
        '
        Me.tHPFr.Location = New System.Drawing.Point(146, 310)
        Me.tHPFr.Name = "tHPFr"
        Me.tHPFr.Size = New System.Drawing.Size(43, 20)
        Me.tHPFr.TabIndex = 59
        '
        'tHPFa
        '
        Me.tHPFa.Location = New System.Drawing.Point(97, 310)
        Me.tHPFa.Name = "tHPFa"
        Me.tHPFa.ReadOnly = True
        Me.tHPFa.Size = New System.Drawing.Size(43, 20)
        Me.tHPFa.TabIndex = 58
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.pbMS2f)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.tMS1fb)
        Me.Panel1.Controls.Add(Me.tMS1fg)
        Me.Panel1.Controls.Add(Me.tMS1fr)
        Me.Panel1.Controls.Add(Me.tMS1fa)
        Me.Panel1.Controls.Add(Me.pbMS2)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.tMS1b)
        Me.Panel1.Controls.Add(Me.tMS1g)
        Me.Panel1.Controls.Add(Me.tMS1r)
        Me.Panel1.Controls.Add(Me.tMS1a)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.pbMSF2)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.tMSFb)
        Me.Panel1.Controls.Add(Me.tMSFg)
        Me.Panel1.Controls.Add(Me.tMSFr)
        Me.Panel1.Controls.Add(Me.tMSFa)
        Me.Panel1.Controls.Add(Me.pbMSB2)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.tMSBb)
        Me.Panel1.Controls.Add(Me.tMSBg)
        Me.Panel1.Controls.Add(Me.tMSBr)
        Me.Panel1.Controls.Add(Me.tMSBa)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.pbHPF)
        Me.Panel1.Controls.Add(Me.tHPFb)
        Me.Panel1.Controls.Add(Me.tHPFg)
        Me.Panel1.Controls.Add(Me.tHPFr)
        Me.Panel1.Controls.Add(Me.tHPFa)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.pbHPY)
        Me.Panel1.Controls.Add(Me.tHPYb)
        Me.Panel1.Controls.Add(Me.tHPYg)
        Me.Panel1.Controls.Add(Me.tHPYr)
        Me.Panel1.Controls.Add(Me.tHPYa)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.pbHPX)
        Me.Panel1.Controls.Add(Me.tHPXb)
        Me.Panel1.Controls.Add(Me.tHPXg)
        Me.Panel1.Controls.Add(Me.tHPXr)
        Me.Panel1.Controls.Add(Me.tHPXa)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.pbHPm)
        Me.Panel1.Controls.Add(Me.tHPmb)
        Me.Panel1.Controls.Add(Me.tHPmg)
        Me.Panel1.Controls.Add(Me.tHPmr)
        Me.Panel1.Controls.Add(Me.tHPma)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.pbSPD)
        Me.Panel1.Controls.Add(Me.tSPDb)
        Me.Panel1.Controls.Add(Me.tSPDg)
        Me.Panel1.Controls.Add(Me.tSPDr)
        Me.Panel1.Controls.Add(Me.tSPDa)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.pbSPF)
        Me.Panel1.Controls.Add(Me.tSPFb)
        Me.Panel1.Controls.Add(Me.tSPFg)
        Me.Panel1.Controls.Add(Me.tSPFr)
        Me.Panel1.Controls.Add(Me.tSPFa)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.pbSPM)
        Me.Panel1.Controls.Add(Me.tSPMb)
        Me.Panel1.Controls.Add(Me.tSPMg)
        Me.Panel1.Controls.Add(Me.tSPMr)
        Me.Panel1.Controls.Add(Me.tSPMa)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.pbSM)
        Me.Panel1.Controls.Add(Me.tSMb)
        Me.Panel1.Controls.Add(Me.tSMg)
        Me.Panel1.Controls.Add(Me.tSMr)
        Me.Panel1.Controls.Add(Me.tSMa)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.pbSF)
        Me.Panel1.Controls.Add(Me.tSFb)
        Me.Panel1.Controls.Add(Me.tSFg)
        Me.Panel1.Controls.Add(Me.tSFr)
        Me.Panel1.Controls.Add(Me.tSFa)
        Me.Panel1.Controls.Add(Me.pbSB)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.tSBb)
        Me.Panel1.Controls.Add(Me.tSBg)
        Me.Panel1.Controls.Add(Me.tSBr)
        Me.Panel1.Controls.Add(Me.tSBa)
        Me.Panel1.Location = New System.Drawing.Point(9, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(372, 448)
        Me.Panel1.TabIndex = 64
        '
        'pbMS2f
        '
        Me.pbMS2f.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbMS2f.Location = New System.Drawing.Point(295, 454)
        Me.pbMS2f.Name = "pbMS2f"
        Me.pbMS2f.Size = New System.Drawing.Size(39, 20)
        Me.pbMS2f.TabIndex = 93
        Me.pbMS2f.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 457)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 13)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "Flashing Color"
        '
        'tMS1fb
        '
        Me.tMS1fb.Location = New System.Drawing.Point(246, 454)
        Me.tMS1fb.Name = "tMS1fb"
        Me.tMS1fb.Size = New System.Drawing.Size(43, 20)
        Me.tMS1fb.TabIndex = 90
        '
        'tMS1fg
        '
        Me.tMS1fg.Location = New System.Drawing.Point(195, 454)
        Me.tMS1fg.Name = "tMS1fg"
        Me.tMS1fg.Size = New System.Drawing.Size(43, 20)
        Me.tMS1fg.TabIndex = 89
        '
        'tMS1fr
        '
        Me.tMS1fr.Location = New System.Drawing.Point(146, 454)
        Me.tMS1fr.Name = "tMS1fr"
        Me.tMS1fr.Size = New System.Drawing.Size(43, 20)
        Me.tMS1fr.TabIndex = 88
        '
        'tMS1fa
        '
        Me.tMS1fa.Location = New System.Drawing.Point(97, 454)
        Me.tMS1fa.Name = "tMS1fa"
        Me.tMS1fa.Size = New System.Drawing.Size(43, 20)
        Me.tMS1fa.TabIndex = 87
        '
        'pbMS2
        '
        Me.pbMS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbMS2.Location = New System.Drawing.Point(295, 428)
        Me.pbMS2.Name = "pbMS2"
        Me.pbMS2.Size = New System.Drawing.Size(39, 20)
        Me.pbMS2.TabIndex = 86
        Me.pbMS2.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 431)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 13)
        Me.Label18.TabIndex = 85
        Me.Label18.Text = "Default Color"
        '
        'tMS1b
        '
        Me.tMS1b.Location = New System.Drawing.Point(246, 428)
        Me.tMS1b.Name = "tMS1b"
        Me.tMS1b.Size = New System.Drawing.Size(43, 20)
        Me.tMS1b.TabIndex = 83
        '
        'tMS1g
        '
        Me.tMS1g.Location = New System.Drawing.Point(195, 428)
        Me.tMS1g.Name = "tMS1g"
        Me.tMS1g.Size = New System.Drawing.Size(43, 20)
        Me.tMS1g.TabIndex = 82
        '
        'tMS1r
        '
        Me.tMS1r.Location = New System.Drawing.Point(146, 428)
        Me.tMS1r.Name = "tMS1r"
        Me.tMS1r.Size = New System.Drawing.Size(43, 20)
        Me.tMS1r.TabIndex = 81
        '
        'tMS1a
        '
        Me.tMS1a.Location = New System.Drawing.Point(97, 428)
        Me.tMS1a.Name = "tMS1a"
        Me.tMS1a.Size = New System.Drawing.Size(43, 20)
        Me.tMS1a.TabIndex = 80
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 405)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(332, 20)
        Me.Label17.TabIndex = 79
        Me.Label17.Text = "Motion Sensor Foreground                                  "
        '
        'pbMSF2
        '
        Me.pbMSF2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbMSF2.Location = New System.Drawing.Point(295, 382)
        Me.pbMSF2.Name = "pbMSF2"
        Me.pbMSF2.Size = New System.Drawing.Size(39, 20)
        Me.pbMSF2.TabIndex = 78
        Me.pbMSF2.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 385)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 77
        Me.Label16.Text = "Flashing Color"
        '
        'tMSFb
        '
        Me.tMSFb.Location = New System.Drawing.Point(246, 382)
        Me.tMSFb.Name = "tMSFb"
        Me.tMSFb.Size = New System.Drawing.Size(43, 20)
        Me.tMSFb.TabIndex = 75
        '
        'tMSFg
        '
        Me.tMSFg.Location = New System.Drawing.Point(195, 382)
        Me.tMSFg.Name = "tMSFg"
        Me.tMSFg.Size = New System.Drawing.Size(43, 20)
        Me.tMSFg.TabIndex = 74
        '
        'tMSFr
        '
        Me.tMSFr.Location = New System.Drawing.Point(146, 382)
        Me.tMSFr.Name = "tMSFr"
        Me.tMSFr.Size = New System.Drawing.Size(43, 20)
        Me.tMSFr.TabIndex = 73
        '
        'tMSFa
        '
        Me.tMSFa.Location = New System.Drawing.Point(97, 382)
        Me.tMSFa.Name = "tMSFa"
        Me.tMSFa.Size = New System.Drawing.Size(43, 20)
        Me.tMSFa.TabIndex = 72
        '
        'pbMSB2
        '
        Me.pbMSB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbMSB2.Location = New System.Drawing.Point(295, 356)
        Me.pbMSB2.Name = "pbMSB2"
        Me.pbMSB2.Size = New System.Drawing.Size(39, 20)
        Me.pbMSB2.TabIndex = 71
        Me.pbMSB2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 359)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 13)
        Me.Label15.TabIndex = 70
        Me.Label15.Text = "Default Color"
        '
        'tMSBb
        '
        Me.tMSBb.Location = New System.Drawing.Point(246, 356)
        Me.tMSBb.Name = "tMSBb"
        Me.tMSBb.Size = New System.Drawing.Size(43, 20)
        Me.tMSBb.TabIndex = 68
        '
        'tMSBg
        '
        Me.tMSBg.Location = New System.Drawing.Point(195, 356)
        Me.tMSBg.Name = "tMSBg"
        Me.tMSBg.Size = New System.Drawing.Size(43, 20)
        Me.tMSBg.TabIndex = 67
        '
        'tMSBr
        '
        Me.tMSBr.Location = New System.Drawing.Point(146, 356)
        Me.tMSBr.Name = "tMSBr"
        Me.tMSBr.Size = New System.Drawing.Size(43, 20)
        Me.tMSBr.TabIndex = 66
        '
        'tMSBa
        '
        Me.tMSBa.Location = New System.Drawing.Point(97, 356)
        Me.tMSBa.Name = "tMSBa"
        Me.tMSBa.Size = New System.Drawing.Size(43, 20)
        Me.tMSBa.TabIndex = 65
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 333)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(331, 20)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "Motion Sensor Background                                 "
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(393, 25)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 65
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripButton1.Text = "Open tag"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(54, 22)
        Me.ToolStripButton3.Text = "Save tag"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripButton2.Text = "Preview colors"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(393, 518)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "UNHI editor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pbSB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSPM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSPF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSPD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHPm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHPX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHPY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHPF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pbMS2f, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMSF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMSB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenunhiTagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tSBa As System.Windows.Forms.TextBox
    Friend WithEvents tSBr As System.Windows.Forms.TextBox
    Friend WithEvents tSBg As System.Windows.Forms.TextBox
    Friend WithEvents tSBb As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbSB As System.Windows.Forms.PictureBox
    Friend WithEvents tSFa As System.Windows.Forms.TextBox
    Friend WithEvents tSFr As System.Windows.Forms.TextBox
    Friend WithEvents tSFg As System.Windows.Forms.TextBox
    Friend WithEvents tSFb As System.Windows.Forms.TextBox
    Friend WithEvents pbSF As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pbSM As System.Windows.Forms.PictureBox
    Friend WithEvents tSMb As System.Windows.Forms.TextBox
    Friend WithEvents tSMg As System.Windows.Forms.TextBox
    Friend WithEvents tSMr As System.Windows.Forms.TextBox
    Friend WithEvents tSMa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pbSPM As System.Windows.Forms.PictureBox
    Friend WithEvents tSPMb As System.Windows.Forms.TextBox
    Friend WithEvents tSPMg As System.Windows.Forms.TextBox
    Friend WithEvents tSPMr As System.Windows.Forms.TextBox
    Friend WithEvents tSPMa As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pbSPF As System.Windows.Forms.PictureBox
    Friend WithEvents tSPFb As System.Windows.Forms.TextBox
    Friend WithEvents tSPFg As System.Windows.Forms.TextBox
    Friend WithEvents tSPFr As System.Windows.Forms.TextBox
    Friend WithEvents tSPFa As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pbSPD As System.Windows.Forms.PictureBox
    Friend WithEvents tSPDb As System.Windows.Forms.TextBox
    Friend WithEvents tSPDg As System.Windows.Forms.TextBox
    Friend WithEvents tSPDr As System.Windows.Forms.TextBox
    Friend WithEvents tSPDa As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pbHPm As System.Windows.Forms.PictureBox
    Friend WithEvents tHPmb As System.Windows.Forms.TextBox
    Friend WithEvents tHPmg As System.Windows.Forms.TextBox
    Friend WithEvents tHPmr As System.Windows.Forms.TextBox
    Friend WithEvents tHPma As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pbHPX As System.Windows.Forms.PictureBox
    Friend WithEvents tHPXb As System.Windows.Forms.TextBox
    Friend WithEvents tHPXg As System.Windows.Forms.TextBox
    Friend WithEvents tHPXr As System.Windows.Forms.TextBox
    Friend WithEvents tHPXa As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pbHPY As System.Windows.Forms.PictureBox
    Friend WithEvents tHPYb As System.Windows.Forms.TextBox
    Friend WithEvents tHPYg As System.Windows.Forms.TextBox
    Friend WithEvents tHPYr As System.Windows.Forms.TextBox
    Friend WithEvents tHPYa As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pbHPF As System.Windows.Forms.PictureBox
    Friend WithEvents tHPFb As System.Windows.Forms.TextBox
    Friend WithEvents tHPFg As System.Windows.Forms.TextBox
    Friend WithEvents tHPFr As System.Windows.Forms.TextBox
    Friend WithEvents tHPFa As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tMSBb As System.Windows.Forms.TextBox
    Friend WithEvents tMSBg As System.Windows.Forms.TextBox
    Friend WithEvents tMSBr As System.Windows.Forms.TextBox
    Friend WithEvents tMSBa As System.Windows.Forms.TextBox
    Friend WithEvents pbMSB2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbMSF2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tMSFb As System.Windows.Forms.TextBox
    Friend WithEvents tMSFg As System.Windows.Forms.TextBox
    Friend WithEvents tMSFr As System.Windows.Forms.TextBox
    Friend WithEvents tMSFa As System.Windows.Forms.TextBox
    Friend WithEvents pbMS2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tMS1b As System.Windows.Forms.TextBox
    Friend WithEvents tMS1g As System.Windows.Forms.TextBox
    Friend WithEvents tMS1r As System.Windows.Forms.TextBox
    Friend WithEvents tMS1a As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pbMS2f As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tMS1fb As System.Windows.Forms.TextBox
    Friend WithEvents tMS1fg As System.Windows.Forms.TextBox
    Friend WithEvents tMS1fr As System.Windows.Forms.TextBox
    Friend WithEvents tMS1fa As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshColorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveCurrentTagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToUseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
