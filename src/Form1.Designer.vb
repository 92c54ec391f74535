<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.T2 = New System.Windows.Forms.Timer(Me.components)
        Me.Update_Process_End = New System.Windows.Forms.Timer(Me.components)
        Me.Update_Process = New System.Windows.Forms.Timer(Me.components)
        Me.WMI = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MetroAnimator1 = New MetroSuite.Components.MetroAnimator()
        Me.App_Name = New MetroSuite.MetroLabel()
        Me.P1 = New System.Windows.Forms.Panel()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ML15 = New MetroSuite.MetroLabel()
        Me.Icon_05 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ML16 = New MetroSuite.MetroLabel()
        Me.Load_Logo_1 = New System.Windows.Forms.PictureBox()
        Me.MetroLabel10 = New MetroSuite.MetroLabel()
        Me.MetroLabel1 = New MetroSuite.MetroLabel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.MetroLabel3 = New MetroSuite.MetroLabel()
        Me.Icon_04 = New System.Windows.Forms.PictureBox()
        Me.MB3 = New MetroSuite.MetroButton()
        Me.MB2 = New MetroSuite.MetroButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.MetroLabel9 = New MetroSuite.MetroLabel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ML11 = New MetroSuite.MetroLabel()
        Me.Icon_03 = New System.Windows.Forms.PictureBox()
        Me.GB3 = New System.Windows.Forms.GroupBox()
        Me.MetroLabel4 = New MetroSuite.MetroLabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.MetroLabel6 = New MetroSuite.MetroLabel()
        Me.Icon_02 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CB2 = New System.Windows.Forms.ComboBox()
        Me.MetroLabel5 = New MetroSuite.MetroLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CB1 = New System.Windows.Forms.ComboBox()
        Me.MetroLabel8 = New MetroSuite.MetroLabel()
        Me.M_Line_2 = New MetroSuite.MetroLabel()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ML13 = New MetroSuite.MetroLabel()
        Me.Icon_01 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.App_Board_SN = New MetroSuite.MetroLabel()
        Me.MetroLabel7 = New MetroSuite.MetroLabel()
        Me.App_Bios = New MetroSuite.MetroLabel()
        Me.MetroLabel2 = New MetroSuite.MetroLabel()
        Me.App_Board = New MetroSuite.MetroLabel()
        Me.ML10 = New MetroSuite.MetroLabel()
        Me.App_GPU = New MetroSuite.MetroLabel()
        Me.App_CPU = New MetroSuite.MetroLabel()
        Me.ML9 = New MetroSuite.MetroLabel()
        Me.ML8 = New MetroSuite.MetroLabel()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.App_OSLang = New MetroSuite.MetroLabel()
        Me.MetroLabel12 = New MetroSuite.MetroLabel()
        Me.App_OSversion = New MetroSuite.MetroLabel()
        Me.App_OS = New MetroSuite.MetroLabel()
        Me.ML7 = New MetroSuite.MetroLabel()
        Me.ML6 = New MetroSuite.MetroLabel()
        Me.M_Line_1 = New MetroSuite.MetroLabel()
        Me.MTC1 = New MetroSuite.MetroTabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ML14 = New MetroSuite.MetroLabel()
        Me.Icon_06 = New System.Windows.Forms.PictureBox()
        Me.ML5 = New MetroSuite.MetroLabel()
        Me.LL1 = New System.Windows.Forms.LinkLabel()
        Me.ML4 = New MetroSuite.MetroLabel()
        Me.MB1 = New MetroSuite.MetroButton()
        Me.App_Version = New MetroSuite.MetroLabel()
        Me.App_OEM = New MetroSuite.MetroLabel()
        Me.App_Name_2 = New MetroSuite.MetroLabel()
        Me.Seltevia_Logo = New System.Windows.Forms.PictureBox()
        Me.M_Line_3 = New MetroSuite.MetroLabel()
        Me.WMI_Drives = New System.Windows.Forms.Timer(Me.components)
        Me.P1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.Icon_05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Load_Logo_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.Icon_04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Icon_03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Icon_02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Icon_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB2.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.MTC1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.Icon_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seltevia_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T2
        '
        Me.T2.Interval = 5175
        '
        'Update_Process
        '
        Me.Update_Process.Interval = 975
        '
        'WMI
        '
        Me.WMI.Interval = 375
        '
        'App_Name
        '
        Me.App_Name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Name.AutoEllipsis = True
        Me.App_Name.BackColor = System.Drawing.Color.Transparent
        Me.App_Name.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Name.ForeColor = System.Drawing.Color.White
        Me.App_Name.Location = New System.Drawing.Point(8, 7)
        Me.App_Name.Name = "App_Name"
        Me.App_Name.Size = New System.Drawing.Size(787, 23)
        Me.App_Name.TabIndex = 1
        Me.App_Name.Text = "AltaTra"
        Me.App_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Transparent
        Me.P1.BackgroundImage = My.Resources.Resources.task
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1.Controls.Add(Me.App_Name)
        Me.P1.Dock = System.Windows.Forms.DockStyle.Top
        Me.P1.Location = New System.Drawing.Point(0, 0)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(799, 35)
        Me.P1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.BackgroundImage = My.Resources.Resources.Backround
        Me.TabPage5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage5.Controls.Add(Me.ML15)
        Me.TabPage5.Controls.Add(Me.Icon_05)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.MetroLabel1)
        Me.TabPage5.Location = New System.Drawing.Point(124, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(647, 385)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Support"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ML15
        '
        Me.ML15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ML15.AutoEllipsis = True
        Me.ML15.BackColor = System.Drawing.Color.Transparent
        Me.ML15.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML15.ForeColor = System.Drawing.Color.White
        Me.ML15.Location = New System.Drawing.Point(36, 6)
        Me.ML15.Name = "ML15"
        Me.ML15.Size = New System.Drawing.Size(596, 28)
        Me.ML15.TabIndex = 44
        Me.ML15.Text = "Speicher Verwaltung:"
        Me.ML15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Icon_05
        '
        Me.Icon_05.Image = My.Resources.Resources.seltevia_icon_192x192
        Me.Icon_05.Location = New System.Drawing.Point(9, 6)
        Me.Icon_05.Name = "Icon_05"
        Me.Icon_05.Size = New System.Drawing.Size(28, 28)
        Me.Icon_05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Icon_05.TabIndex = 43
        Me.Icon_05.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = My.Resources.Resources.Backround
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.ML16)
        Me.GroupBox3.Controls.Add(Me.Load_Logo_1)
        Me.GroupBox3.Controls.Add(Me.MetroLabel10)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkOrange
        Me.GroupBox3.Location = New System.Drawing.Point(9, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(624, 55)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Support-Status:"
        '
        'ML16
        '
        Me.ML16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ML16.AutoEllipsis = True
        Me.ML16.BackColor = System.Drawing.Color.Transparent
        Me.ML16.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML16.ForeColor = System.Drawing.Color.White
        Me.ML16.Location = New System.Drawing.Point(102, 21)
        Me.ML16.Name = "ML16"
        Me.ML16.Size = New System.Drawing.Size(478, 20)
        Me.ML16.TabIndex = 2
        Me.ML16.Text = "//"
        Me.ML16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Load_Logo_1
        '
        Me.Load_Logo_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Load_Logo_1.BackColor = System.Drawing.Color.Transparent
        Me.Load_Logo_1.Image = My.Resources.Resources.spinner_rosetta_gray_26x26
        Me.Load_Logo_1.Location = New System.Drawing.Point(586, 15)
        Me.Load_Logo_1.Name = "Load_Logo_1"
        Me.Load_Logo_1.Size = New System.Drawing.Size(32, 32)
        Me.Load_Logo_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load_Logo_1.TabIndex = 25
        Me.Load_Logo_1.TabStop = False
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel10.ForeColor = System.Drawing.Color.White
        Me.MetroLabel10.Location = New System.Drawing.Point(6, 21)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(38, 20)
        Me.MetroLabel10.TabIndex = 1
        Me.MetroLabel10.Text = "Info:"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel1.AutoEllipsis = True
        Me.MetroLabel1.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel1.ForeColor = System.Drawing.Color.White
        Me.MetroLabel1.Location = New System.Drawing.Point(6, 23)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(635, 13)
        Me.MetroLabel1.TabIndex = 28
        Me.MetroLabel1.Text = "_____________________________________________________________________________________" &
    "_______________________________________"
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Backround
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.MetroLabel3)
        Me.TabPage4.Controls.Add(Me.Icon_04)
        Me.TabPage4.Controls.Add(Me.MB3)
        Me.TabPage4.Controls.Add(Me.MB2)
        Me.TabPage4.Controls.Add(Me.ListView1)
        Me.TabPage4.Controls.Add(Me.MetroLabel9)
        Me.TabPage4.Location = New System.Drawing.Point(124, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(647, 385)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Speicher"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel3.AutoEllipsis = True
        Me.MetroLabel3.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel3.ForeColor = System.Drawing.Color.White
        Me.MetroLabel3.Location = New System.Drawing.Point(36, 6)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(596, 28)
        Me.MetroLabel3.TabIndex = 42
        Me.MetroLabel3.Text = "Speicher Verwaltung:"
        Me.MetroLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Icon_04
        '
        Me.Icon_04.Image = My.Resources.Resources.Icon_SIV
        Me.Icon_04.Location = New System.Drawing.Point(9, 6)
        Me.Icon_04.Name = "Icon_04"
        Me.Icon_04.Size = New System.Drawing.Size(28, 28)
        Me.Icon_04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Icon_04.TabIndex = 41
        Me.Icon_04.TabStop = False
        '
        'MB3
        '
        Me.MB3.AutoStyle = False
        Me.MB3.BackColor = System.Drawing.Color.Transparent
        Me.MB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MB3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MB3.DefaultColor = System.Drawing.Color.White
        Me.MB3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MB3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MB3.HoverColor = System.Drawing.Color.DarkOrange
        Me.MB3.IsRound = True
        Me.MB3.Location = New System.Drawing.Point(436, 350)
        Me.MB3.Name = "MB3"
        Me.MB3.PressedColor = System.Drawing.Color.Chocolate
        Me.MB3.RoundingArc = 15
        Me.MB3.Size = New System.Drawing.Size(95, 23)
        Me.MB3.Style = MetroSuite.Design.Style.Sunset
        Me.MB3.TabIndex = 39
        Me.MB3.Text = "Aktualisieren"
        '
        'MB2
        '
        Me.MB2.AutoStyle = False
        Me.MB2.BackColor = System.Drawing.Color.Transparent
        Me.MB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MB2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MB2.DefaultColor = System.Drawing.Color.White
        Me.MB2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MB2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MB2.HoverColor = System.Drawing.Color.DarkOrange
        Me.MB2.IsRound = True
        Me.MB2.Location = New System.Drawing.Point(537, 350)
        Me.MB2.Name = "MB2"
        Me.MB2.PressedColor = System.Drawing.Color.Chocolate
        Me.MB2.RoundingArc = 15
        Me.MB2.Size = New System.Drawing.Size(95, 23)
        Me.MB2.Style = MetroSuite.Design.Style.Sunset
        Me.MB2.TabIndex = 38
        Me.MB2.Text = "Formatieren"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.Color.DarkOrange
        Me.ListView1.BackgroundImage = My.Resources.Resources.Backround
        Me.ListView1.BackgroundImageTiled = True
        Me.ListView1.ForeColor = System.Drawing.Color.White
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(10, 50)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(622, 288)
        Me.ListView1.TabIndex = 31
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'MetroLabel9
        '
        Me.MetroLabel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel9.AutoEllipsis = True
        Me.MetroLabel9.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel9.ForeColor = System.Drawing.Color.White
        Me.MetroLabel9.Location = New System.Drawing.Point(6, 23)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(635, 13)
        Me.MetroLabel9.TabIndex = 30
        Me.MetroLabel9.Text = "_____________________________________________________________________________________" &
    "_______________________________________"
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Backround
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.ML11)
        Me.TabPage3.Controls.Add(Me.Icon_03)
        Me.TabPage3.Controls.Add(Me.GB3)
        Me.TabPage3.Controls.Add(Me.MetroLabel4)
        Me.TabPage3.ImageKey = "(Keine)"
        Me.TabPage3.Location = New System.Drawing.Point(124, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(647, 385)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "App Cnter"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ML11
        '
        Me.ML11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ML11.AutoEllipsis = True
        Me.ML11.BackColor = System.Drawing.Color.Transparent
        Me.ML11.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML11.ForeColor = System.Drawing.Color.White
        Me.ML11.Location = New System.Drawing.Point(37, 6)
        Me.ML11.Name = "ML11"
        Me.ML11.Size = New System.Drawing.Size(596, 28)
        Me.ML11.TabIndex = 17
        Me.ML11.Text = "Installierte Apps:"
        Me.ML11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Icon_03
        '
        Me.Icon_03.Image = My.Resources.Resources.Icon_AppCenter
        Me.Icon_03.Location = New System.Drawing.Point(9, 6)
        Me.Icon_03.Name = "Icon_03"
        Me.Icon_03.Size = New System.Drawing.Size(28, 28)
        Me.Icon_03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Icon_03.TabIndex = 16
        Me.Icon_03.TabStop = False
        '
        'GB3
        '
        Me.GB3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GB3.BackgroundImage = My.Resources.Resources.Backround
        Me.GB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GB3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB3.ForeColor = System.Drawing.Color.DarkOrange
        Me.GB3.Location = New System.Drawing.Point(9, 48)
        Me.GB3.Name = "GB3"
        Me.GB3.Size = New System.Drawing.Size(624, 320)
        Me.GB3.TabIndex = 15
        Me.GB3.TabStop = False
        Me.GB3.Text = "Apps:"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel4.AutoEllipsis = True
        Me.MetroLabel4.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel4.ForeColor = System.Drawing.Color.White
        Me.MetroLabel4.Location = New System.Drawing.Point(6, 23)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(635, 13)
        Me.MetroLabel4.TabIndex = 14
        Me.MetroLabel4.Text = "_____________________________________________________________________________________" &
    "_______________________________________"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.BackgroundImage = My.Resources.Resources.Backround
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.MetroLabel6)
        Me.TabPage2.Controls.Add(Me.Icon_02)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.M_Line_2)
        Me.TabPage2.Location = New System.Drawing.Point(124, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(647, 385)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Einstellungen"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel6.AutoEllipsis = True
        Me.MetroLabel6.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel6.ForeColor = System.Drawing.Color.White
        Me.MetroLabel6.Location = New System.Drawing.Point(37, 6)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(596, 28)
        Me.MetroLabel6.TabIndex = 40
        Me.MetroLabel6.Text = "Einstellungen:"
        Me.MetroLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Icon_02
        '
        Me.Icon_02.BackColor = System.Drawing.Color.Transparent
        Me.Icon_02.Image = My.Resources.Resources.Icon_AutoTune
        Me.Icon_02.Location = New System.Drawing.Point(9, 6)
        Me.Icon_02.Name = "Icon_02"
        Me.Icon_02.Size = New System.Drawing.Size(28, 28)
        Me.Icon_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Icon_02.TabIndex = 39
        Me.Icon_02.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = My.Resources.Resources.Backround
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.CB2)
        Me.GroupBox2.Controls.Add(Me.MetroLabel5)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkOrange
        Me.GroupBox2.Location = New System.Drawing.Point(9, 46)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(624, 55)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Automatische Updates:"
        '
        'CB2
        '
        Me.CB2.BackColor = System.Drawing.Color.DarkOrange
        Me.CB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB2.FormattingEnabled = True
        Me.CB2.Items.AddRange(New Object() {"Aktiviert", "Deaktiviert"})
        Me.CB2.Location = New System.Drawing.Point(62, 19)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(556, 25)
        Me.CB2.TabIndex = 4
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel5.ForeColor = System.Drawing.Color.White
        Me.MetroLabel5.Location = New System.Drawing.Point(6, 21)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(52, 20)
        Me.MetroLabel5.TabIndex = 1
        Me.MetroLabel5.Text = "Status:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = My.Resources.Resources.Backround
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.CB1)
        Me.GroupBox1.Controls.Add(Me.MetroLabel8)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkOrange
        Me.GroupBox1.Location = New System.Drawing.Point(9, 107)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(624, 55)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Download-Speed:"
        '
        'CB1
        '
        Me.CB1.BackColor = System.Drawing.Color.DarkOrange
        Me.CB1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB1.FormattingEnabled = True
        Me.CB1.Items.AddRange(New Object() {"16", "25", "50", "100", "250"})
        Me.CB1.Location = New System.Drawing.Point(62, 19)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(556, 25)
        Me.CB1.TabIndex = 4
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel8.ForeColor = System.Drawing.Color.White
        Me.MetroLabel8.Location = New System.Drawing.Point(6, 21)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(55, 20)
        Me.MetroLabel8.TabIndex = 1
        Me.MetroLabel8.Text = "Mbit/s:"
        '
        'M_Line_2
        '
        Me.M_Line_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.M_Line_2.AutoEllipsis = True
        Me.M_Line_2.BackColor = System.Drawing.Color.Transparent
        Me.M_Line_2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Line_2.ForeColor = System.Drawing.Color.White
        Me.M_Line_2.Location = New System.Drawing.Point(6, 23)
        Me.M_Line_2.Name = "M_Line_2"
        Me.M_Line_2.Size = New System.Drawing.Size(635, 13)
        Me.M_Line_2.TabIndex = 2
        Me.M_Line_2.Text = "_____________________________________________________________________________________" &
    "_______________________________________"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Backround
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.ML13)
        Me.TabPage1.Controls.Add(Me.Icon_01)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.GB2)
        Me.TabPage1.Controls.Add(Me.GB1)
        Me.TabPage1.Controls.Add(Me.M_Line_1)
        Me.TabPage1.Location = New System.Drawing.Point(124, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(647, 385)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Info"
        '
        'ML13
        '
        Me.ML13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ML13.AutoEllipsis = True
        Me.ML13.BackColor = System.Drawing.Color.Transparent
        Me.ML13.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML13.ForeColor = System.Drawing.Color.White
        Me.ML13.Location = New System.Drawing.Point(37, 6)
        Me.ML13.Name = "ML13"
        Me.ML13.Size = New System.Drawing.Size(596, 28)
        Me.ML13.TabIndex = 37
        Me.ML13.Text = "Systemsinformationen:"
        Me.ML13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Icon_01
        '
        Me.Icon_01.BackColor = System.Drawing.Color.Transparent
        Me.Icon_01.Image = My.Resources.Resources.Icon_AppCenter
        Me.Icon_01.Location = New System.Drawing.Point(9, 6)
        Me.Icon_01.Name = "Icon_01"
        Me.Icon_01.Size = New System.Drawing.Size(28, 28)
        Me.Icon_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Icon_01.TabIndex = 36
        Me.Icon_01.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.Windows_Phone
        Me.PictureBox1.Location = New System.Drawing.Point(9, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        '
        'GB2
        '
        Me.GB2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GB2.BackgroundImage = My.Resources.Resources.Backround
        Me.GB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GB2.Controls.Add(Me.App_Board_SN)
        Me.GB2.Controls.Add(Me.MetroLabel7)
        Me.GB2.Controls.Add(Me.App_Bios)
        Me.GB2.Controls.Add(Me.MetroLabel2)
        Me.GB2.Controls.Add(Me.App_Board)
        Me.GB2.Controls.Add(Me.ML10)
        Me.GB2.Controls.Add(Me.App_GPU)
        Me.GB2.Controls.Add(Me.App_CPU)
        Me.GB2.Controls.Add(Me.ML9)
        Me.GB2.Controls.Add(Me.ML8)
        Me.GB2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.ForeColor = System.Drawing.Color.DarkOrange
        Me.GB2.Location = New System.Drawing.Point(9, 154)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(624, 130)
        Me.GB2.TabIndex = 3
        Me.GB2.TabStop = False
        Me.GB2.Text = "Hardware:"
        '
        'App_Board_SN
        '
        Me.App_Board_SN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Board_SN.AutoEllipsis = True
        Me.App_Board_SN.BackColor = System.Drawing.Color.Transparent
        Me.App_Board_SN.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Board_SN.ForeColor = System.Drawing.Color.White
        Me.App_Board_SN.Location = New System.Drawing.Point(106, 81)
        Me.App_Board_SN.Name = "App_Board_SN"
        Me.App_Board_SN.Size = New System.Drawing.Size(512, 20)
        Me.App_Board_SN.TabIndex = 9
        Me.App_Board_SN.Text = "//"
        Me.App_Board_SN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel7.ForeColor = System.Drawing.Color.White
        Me.MetroLabel7.Location = New System.Drawing.Point(6, 81)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(77, 20)
        Me.MetroLabel7.TabIndex = 8
        Me.MetroLabel7.Text = "Board-SN:"
        '
        'App_Bios
        '
        Me.App_Bios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Bios.AutoEllipsis = True
        Me.App_Bios.BackColor = System.Drawing.Color.Transparent
        Me.App_Bios.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Bios.ForeColor = System.Drawing.Color.White
        Me.App_Bios.Location = New System.Drawing.Point(106, 101)
        Me.App_Bios.Name = "App_Bios"
        Me.App_Bios.Size = New System.Drawing.Size(512, 20)
        Me.App_Bios.TabIndex = 7
        Me.App_Bios.Text = "//"
        Me.App_Bios.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel2.ForeColor = System.Drawing.Color.White
        Me.MetroLabel2.Location = New System.Drawing.Point(6, 101)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(86, 20)
        Me.MetroLabel2.TabIndex = 6
        Me.MetroLabel2.Text = "Board-Bios:"
        '
        'App_Board
        '
        Me.App_Board.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Board.AutoEllipsis = True
        Me.App_Board.BackColor = System.Drawing.Color.Transparent
        Me.App_Board.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Board.ForeColor = System.Drawing.Color.White
        Me.App_Board.Location = New System.Drawing.Point(106, 61)
        Me.App_Board.Name = "App_Board"
        Me.App_Board.Size = New System.Drawing.Size(512, 20)
        Me.App_Board.TabIndex = 5
        Me.App_Board.Text = "//"
        Me.App_Board.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ML10
        '
        Me.ML10.AutoSize = True
        Me.ML10.BackColor = System.Drawing.Color.Transparent
        Me.ML10.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML10.ForeColor = System.Drawing.Color.White
        Me.ML10.Location = New System.Drawing.Point(6, 61)
        Me.ML10.Name = "ML10"
        Me.ML10.Size = New System.Drawing.Size(52, 20)
        Me.ML10.TabIndex = 4
        Me.ML10.Text = "Board:"
        '
        'App_GPU
        '
        Me.App_GPU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_GPU.AutoEllipsis = True
        Me.App_GPU.BackColor = System.Drawing.Color.Transparent
        Me.App_GPU.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_GPU.ForeColor = System.Drawing.Color.White
        Me.App_GPU.Location = New System.Drawing.Point(106, 41)
        Me.App_GPU.Name = "App_GPU"
        Me.App_GPU.Size = New System.Drawing.Size(512, 20)
        Me.App_GPU.TabIndex = 3
        Me.App_GPU.Text = "//"
        Me.App_GPU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'App_CPU
        '
        Me.App_CPU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_CPU.AutoEllipsis = True
        Me.App_CPU.BackColor = System.Drawing.Color.Transparent
        Me.App_CPU.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_CPU.ForeColor = System.Drawing.Color.White
        Me.App_CPU.Location = New System.Drawing.Point(106, 21)
        Me.App_CPU.Name = "App_CPU"
        Me.App_CPU.Size = New System.Drawing.Size(512, 20)
        Me.App_CPU.TabIndex = 2
        Me.App_CPU.Text = "//"
        Me.App_CPU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ML9
        '
        Me.ML9.AutoSize = True
        Me.ML9.BackColor = System.Drawing.Color.Transparent
        Me.ML9.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML9.ForeColor = System.Drawing.Color.White
        Me.ML9.Location = New System.Drawing.Point(6, 41)
        Me.ML9.Name = "ML9"
        Me.ML9.Size = New System.Drawing.Size(40, 20)
        Me.ML9.TabIndex = 2
        Me.ML9.Text = "GPU:"
        '
        'ML8
        '
        Me.ML8.AutoSize = True
        Me.ML8.BackColor = System.Drawing.Color.Transparent
        Me.ML8.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML8.ForeColor = System.Drawing.Color.White
        Me.ML8.Location = New System.Drawing.Point(6, 21)
        Me.ML8.Name = "ML8"
        Me.ML8.Size = New System.Drawing.Size(39, 20)
        Me.ML8.TabIndex = 1
        Me.ML8.Text = "CPU:"
        '
        'GB1
        '
        Me.GB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GB1.BackgroundImage = My.Resources.Resources.Backround
        Me.GB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GB1.Controls.Add(Me.App_OSLang)
        Me.GB1.Controls.Add(Me.MetroLabel12)
        Me.GB1.Controls.Add(Me.App_OSversion)
        Me.GB1.Controls.Add(Me.App_OS)
        Me.GB1.Controls.Add(Me.ML7)
        Me.GB1.Controls.Add(Me.ML6)
        Me.GB1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.ForeColor = System.Drawing.Color.DarkOrange
        Me.GB1.Location = New System.Drawing.Point(115, 48)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(518, 100)
        Me.GB1.TabIndex = 2
        Me.GB1.TabStop = False
        Me.GB1.Text = "Betriebssystem:"
        '
        'App_OSLang
        '
        Me.App_OSLang.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_OSLang.AutoEllipsis = True
        Me.App_OSLang.BackColor = System.Drawing.Color.Transparent
        Me.App_OSLang.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_OSLang.ForeColor = System.Drawing.Color.White
        Me.App_OSLang.Location = New System.Drawing.Point(102, 64)
        Me.App_OSLang.Name = "App_OSLang"
        Me.App_OSLang.Size = New System.Drawing.Size(410, 20)
        Me.App_OSLang.TabIndex = 5
        Me.App_OSLang.Text = "//"
        Me.App_OSLang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel12.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel12.ForeColor = System.Drawing.Color.White
        Me.MetroLabel12.Location = New System.Drawing.Point(6, 64)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(65, 20)
        Me.MetroLabel12.TabIndex = 4
        Me.MetroLabel12.Text = "Sprache:"
        '
        'App_OSversion
        '
        Me.App_OSversion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_OSversion.AutoEllipsis = True
        Me.App_OSversion.BackColor = System.Drawing.Color.Transparent
        Me.App_OSversion.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_OSversion.ForeColor = System.Drawing.Color.White
        Me.App_OSversion.Location = New System.Drawing.Point(102, 44)
        Me.App_OSversion.Name = "App_OSversion"
        Me.App_OSversion.Size = New System.Drawing.Size(410, 20)
        Me.App_OSversion.TabIndex = 3
        Me.App_OSversion.Text = "//"
        Me.App_OSversion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'App_OS
        '
        Me.App_OS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_OS.AutoEllipsis = True
        Me.App_OS.BackColor = System.Drawing.Color.Transparent
        Me.App_OS.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_OS.ForeColor = System.Drawing.Color.White
        Me.App_OS.Location = New System.Drawing.Point(102, 24)
        Me.App_OS.Name = "App_OS"
        Me.App_OS.Size = New System.Drawing.Size(410, 20)
        Me.App_OS.TabIndex = 2
        Me.App_OS.Text = "//"
        Me.App_OS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ML7
        '
        Me.ML7.AutoSize = True
        Me.ML7.BackColor = System.Drawing.Color.Transparent
        Me.ML7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML7.ForeColor = System.Drawing.Color.White
        Me.ML7.Location = New System.Drawing.Point(6, 44)
        Me.ML7.Name = "ML7"
        Me.ML7.Size = New System.Drawing.Size(60, 20)
        Me.ML7.TabIndex = 2
        Me.ML7.Text = "Version:"
        '
        'ML6
        '
        Me.ML6.AutoSize = True
        Me.ML6.BackColor = System.Drawing.Color.Transparent
        Me.ML6.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML6.ForeColor = System.Drawing.Color.White
        Me.ML6.Location = New System.Drawing.Point(6, 24)
        Me.ML6.Name = "ML6"
        Me.ML6.Size = New System.Drawing.Size(52, 20)
        Me.ML6.TabIndex = 1
        Me.ML6.Text = "Name:"
        '
        'M_Line_1
        '
        Me.M_Line_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.M_Line_1.AutoEllipsis = True
        Me.M_Line_1.BackColor = System.Drawing.Color.Transparent
        Me.M_Line_1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Line_1.ForeColor = System.Drawing.Color.White
        Me.M_Line_1.Location = New System.Drawing.Point(6, 23)
        Me.M_Line_1.Name = "M_Line_1"
        Me.M_Line_1.Size = New System.Drawing.Size(635, 13)
        Me.M_Line_1.TabIndex = 1
        Me.M_Line_1.Text = "_____________________________________________________________________________________" &
    "_______________________________________"
        '
        'MTC1
        '
        Me.MTC1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTC1.AnimationSpeed = 10
        Me.MTC1.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MTC1.AutoStyle = False
        Me.MTC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MTC1.BlockShortcuts = True
        Me.MTC1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MTC1.Controls.Add(Me.TabPage1)
        Me.MTC1.Controls.Add(Me.TabPage2)
        Me.MTC1.Controls.Add(Me.TabPage3)
        Me.MTC1.Controls.Add(Me.TabPage4)
        Me.MTC1.Controls.Add(Me.TabPage5)
        Me.MTC1.Controls.Add(Me.TabPage7)
        Me.MTC1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MTC1.ForeColor = System.Drawing.Color.Black
        Me.MTC1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.MTC1.HeaderItemColor = System.Drawing.Color.White
        Me.MTC1.HotTrack = True
        Me.MTC1.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MTC1.HoverColor = System.Drawing.Color.Peru
        Me.MTC1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MTC1.ItemColor = System.Drawing.Color.DarkOrange
        Me.MTC1.ItemForeColor = System.Drawing.Color.Black
        Me.MTC1.ItemSize = New System.Drawing.Size(45, 120)
        Me.MTC1.Location = New System.Drawing.Point(12, 45)
        Me.MTC1.Multiline = True
        Me.MTC1.Name = "MTC1"
        Me.MTC1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MTC1.SelectedForeColor = System.Drawing.Color.White
        Me.MTC1.SelectedIndex = 0
        Me.MTC1.SelectedItemColor = System.Drawing.Color.Chocolate
        Me.MTC1.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MTC1.Size = New System.Drawing.Size(775, 393)
        Me.MTC1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MTC1.Style = MetroSuite.Design.Style.Sunset
        Me.MTC1.TabContainerColor = System.Drawing.Color.DarkOrange
        Me.MTC1.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage7.BackgroundImage = My.Resources.Resources.Backround
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage7.Controls.Add(Me.ML14)
        Me.TabPage7.Controls.Add(Me.Icon_06)
        Me.TabPage7.Controls.Add(Me.ML5)
        Me.TabPage7.Controls.Add(Me.LL1)
        Me.TabPage7.Controls.Add(Me.ML4)
        Me.TabPage7.Controls.Add(Me.MB1)
        Me.TabPage7.Controls.Add(Me.App_Version)
        Me.TabPage7.Controls.Add(Me.App_OEM)
        Me.TabPage7.Controls.Add(Me.App_Name_2)
        Me.TabPage7.Controls.Add(Me.Seltevia_Logo)
        Me.TabPage7.Controls.Add(Me.M_Line_3)
        Me.TabPage7.Location = New System.Drawing.Point(124, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(647, 385)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Über ..."
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ML14
        '
        Me.ML14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ML14.AutoEllipsis = True
        Me.ML14.BackColor = System.Drawing.Color.Transparent
        Me.ML14.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML14.ForeColor = System.Drawing.Color.White
        Me.ML14.Location = New System.Drawing.Point(36, 6)
        Me.ML14.Name = "ML14"
        Me.ML14.Size = New System.Drawing.Size(596, 28)
        Me.ML14.TabIndex = 52
        Me.ML14.Text = "Über::"
        Me.ML14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Icon_06
        '
        Me.Icon_06.Image = My.Resources.Resources.seltevia_icon_192x192
        Me.Icon_06.Location = New System.Drawing.Point(9, 6)
        Me.Icon_06.Name = "Icon_06"
        Me.Icon_06.Size = New System.Drawing.Size(28, 28)
        Me.Icon_06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Icon_06.TabIndex = 51
        Me.Icon_06.TabStop = False
        '
        'ML5
        '
        Me.ML5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ML5.AutoEllipsis = True
        Me.ML5.BackColor = System.Drawing.Color.Transparent
        Me.ML5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML5.ForeColor = System.Drawing.Color.White
        Me.ML5.Location = New System.Drawing.Point(249, 362)
        Me.ML5.Name = "ML5"
        Me.ML5.Size = New System.Drawing.Size(391, 20)
        Me.ML5.TabIndex = 50
        Me.ML5.Text = "Entwickelt."
        Me.ML5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LL1
        '
        Me.LL1.ActiveLinkColor = System.Drawing.Color.Chocolate
        Me.LL1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LL1.AutoSize = True
        Me.LL1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LL1.LinkColor = System.Drawing.Color.DarkOrange
        Me.LL1.Location = New System.Drawing.Point(207, 365)
        Me.LL1.Name = "LL1"
        Me.LL1.Size = New System.Drawing.Size(44, 15)
        Me.LL1.TabIndex = 49
        Me.LL1.TabStop = True
        Me.LL1.Text = "Jonas.b"
        '
        'ML4
        '
        Me.ML4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ML4.AutoEllipsis = True
        Me.ML4.BackColor = System.Drawing.Color.Transparent
        Me.ML4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ML4.ForeColor = System.Drawing.Color.White
        Me.ML4.Location = New System.Drawing.Point(7, 362)
        Me.ML4.Name = "ML4"
        Me.ML4.Size = New System.Drawing.Size(520, 20)
        Me.ML4.TabIndex = 48
        Me.ML4.Text = "Diese Anwenung wurde mit hilfe von"
        Me.ML4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MB1
        '
        Me.MB1.AutoStyle = False
        Me.MB1.BackColor = System.Drawing.Color.Transparent
        Me.MB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MB1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MB1.DefaultColor = System.Drawing.Color.White
        Me.MB1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MB1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MB1.HoverColor = System.Drawing.Color.DarkOrange
        Me.MB1.IsRound = True
        Me.MB1.Location = New System.Drawing.Point(123, 124)
        Me.MB1.Name = "MB1"
        Me.MB1.PressedColor = System.Drawing.Color.Chocolate
        Me.MB1.RoundingArc = 15
        Me.MB1.Size = New System.Drawing.Size(95, 23)
        Me.MB1.Style = MetroSuite.Design.Style.Sunset
        Me.MB1.TabIndex = 47
        Me.MB1.Text = "Update Suchen"
        '
        'App_Version
        '
        Me.App_Version.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Version.AutoEllipsis = True
        Me.App_Version.BackColor = System.Drawing.Color.Transparent
        Me.App_Version.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Version.ForeColor = System.Drawing.Color.White
        Me.App_Version.Location = New System.Drawing.Point(120, 98)
        Me.App_Version.Name = "App_Version"
        Me.App_Version.Size = New System.Drawing.Size(520, 20)
        Me.App_Version.TabIndex = 46
        Me.App_Version.Text = "Version: v1.00"
        Me.App_Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'App_OEM
        '
        Me.App_OEM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_OEM.AutoEllipsis = True
        Me.App_OEM.BackColor = System.Drawing.Color.Transparent
        Me.App_OEM.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_OEM.ForeColor = System.Drawing.Color.White
        Me.App_OEM.Location = New System.Drawing.Point(118, 78)
        Me.App_OEM.Name = "App_OEM"
        Me.App_OEM.Size = New System.Drawing.Size(522, 20)
        Me.App_OEM.TabIndex = 45
        Me.App_OEM.Text = "© GIGA-BYTE Technology Co., Ltd. All rights reserved"
        Me.App_OEM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'App_Name_2
        '
        Me.App_Name_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Name_2.AutoEllipsis = True
        Me.App_Name_2.BackColor = System.Drawing.Color.Transparent
        Me.App_Name_2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Name_2.ForeColor = System.Drawing.Color.White
        Me.App_Name_2.Location = New System.Drawing.Point(115, 48)
        Me.App_Name_2.Name = "App_Name_2"
        Me.App_Name_2.Size = New System.Drawing.Size(526, 30)
        Me.App_Name_2.TabIndex = 44
        Me.App_Name_2.Text = "AltaTra"
        Me.App_Name_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Seltevia_Logo
        '
        Me.Seltevia_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Seltevia_Logo.Image = My.Resources.Resources.seltevia_icon_192x192
        Me.Seltevia_Logo.Location = New System.Drawing.Point(9, 48)
        Me.Seltevia_Logo.Name = "Seltevia_Logo"
        Me.Seltevia_Logo.Size = New System.Drawing.Size(100, 100)
        Me.Seltevia_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Seltevia_Logo.TabIndex = 43
        Me.Seltevia_Logo.TabStop = False
        '
        'M_Line_3
        '
        Me.M_Line_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.M_Line_3.AutoEllipsis = True
        Me.M_Line_3.BackColor = System.Drawing.Color.Transparent
        Me.M_Line_3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Line_3.ForeColor = System.Drawing.Color.White
        Me.M_Line_3.Location = New System.Drawing.Point(6, 23)
        Me.M_Line_3.Name = "M_Line_3"
        Me.M_Line_3.Size = New System.Drawing.Size(635, 13)
        Me.M_Line_3.TabIndex = 42
        Me.M_Line_3.Text = "_____________________________________________________________________________________" &
    "_______________________________________"
        '
        'WMI_Drives
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.Backround
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(799, 450)
        Me.Controls.Add(Me.MTC1)
        Me.Controls.Add(Me.P1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AltaTra"
        Me.P1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.Icon_05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Load_Logo_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.Icon_04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.Icon_03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Icon_02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Icon_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.MTC1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.Icon_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seltevia_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents T2 As Timer
    Friend WithEvents Update_Process_End As Timer
    Private WithEvents Update_Process As Timer
    Friend WithEvents WMI As Timer
    Friend WithEvents Timer1 As Timer
    Friend WithEvents MetroAnimator1 As MetroSuite.Components.MetroAnimator
    Friend WithEvents App_Name As MetroSuite.MetroLabel
    Friend WithEvents P1 As Panel
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents GB3 As GroupBox
    Friend WithEvents MetroLabel4 As MetroSuite.MetroLabel
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CB2 As ComboBox
    Friend WithEvents MetroLabel5 As MetroSuite.MetroLabel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CB1 As ComboBox
    Friend WithEvents MetroLabel8 As MetroSuite.MetroLabel
    Friend WithEvents M_Line_2 As MetroSuite.MetroLabel
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GB2 As GroupBox
    Friend WithEvents App_Board_SN As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel7 As MetroSuite.MetroLabel
    Friend WithEvents App_Bios As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel2 As MetroSuite.MetroLabel
    Friend WithEvents App_Board As MetroSuite.MetroLabel
    Friend WithEvents ML10 As MetroSuite.MetroLabel
    Friend WithEvents App_GPU As MetroSuite.MetroLabel
    Friend WithEvents App_CPU As MetroSuite.MetroLabel
    Friend WithEvents ML9 As MetroSuite.MetroLabel
    Friend WithEvents ML8 As MetroSuite.MetroLabel
    Friend WithEvents GB1 As GroupBox
    Friend WithEvents App_OSversion As MetroSuite.MetroLabel
    Friend WithEvents App_OS As MetroSuite.MetroLabel
    Friend WithEvents ML7 As MetroSuite.MetroLabel
    Friend WithEvents ML6 As MetroSuite.MetroLabel
    Friend WithEvents M_Line_1 As MetroSuite.MetroLabel
    Friend WithEvents MTC1 As MetroSuite.MetroTabControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ML16 As MetroSuite.MetroLabel
    Friend WithEvents Load_Logo_1 As PictureBox
    Friend WithEvents MetroLabel10 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel1 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel9 As MetroSuite.MetroLabel
    Friend WithEvents WMI_Drives As Timer
    Friend WithEvents ListView1 As ListView
    Friend WithEvents MB2 As MetroSuite.MetroButton
    Friend WithEvents MB3 As MetroSuite.MetroButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents App_OSLang As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel12 As MetroSuite.MetroLabel
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents ML5 As MetroSuite.MetroLabel
    Friend WithEvents LL1 As LinkLabel
    Friend WithEvents ML4 As MetroSuite.MetroLabel
    Friend WithEvents MB1 As MetroSuite.MetroButton
    Friend WithEvents App_Version As MetroSuite.MetroLabel
    Friend WithEvents App_OEM As MetroSuite.MetroLabel
    Friend WithEvents App_Name_2 As MetroSuite.MetroLabel
    Friend WithEvents Seltevia_Logo As PictureBox
    Friend WithEvents M_Line_3 As MetroSuite.MetroLabel
    Friend WithEvents Icon_03 As PictureBox
    Friend WithEvents ML11 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel3 As MetroSuite.MetroLabel
    Friend WithEvents Icon_04 As PictureBox
    Friend WithEvents ML15 As MetroSuite.MetroLabel
    Friend WithEvents Icon_05 As PictureBox
    Friend WithEvents ML13 As MetroSuite.MetroLabel
    Friend WithEvents Icon_01 As PictureBox
    Friend WithEvents MetroLabel6 As MetroSuite.MetroLabel
    Friend WithEvents Icon_02 As PictureBox
    Friend WithEvents ML14 As MetroSuite.MetroLabel
    Friend WithEvents Icon_06 As PictureBox
End Class
