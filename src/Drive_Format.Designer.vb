<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Drive_Format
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Drive_Format))
        Me.P1 = New System.Windows.Forms.Panel()
        Me.App_Name = New MetroSuite.MetroLabel()
        Me.MetroButton1 = New MetroSuite.MetroButton()
        Me.MB1 = New MetroSuite.MetroButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CB_Pfad = New System.Windows.Forms.ComboBox()
        Me.MetroLabel5 = New MetroSuite.MetroLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CB_Format = New System.Windows.Forms.ComboBox()
        Me.MetroLabel1 = New MetroSuite.MetroLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CB_Type = New System.Windows.Forms.ComboBox()
        Me.MetroLabel2 = New MetroSuite.MetroLabel()
        Me.P1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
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
        Me.P1.Size = New System.Drawing.Size(479, 35)
        Me.P1.TabIndex = 1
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
        Me.App_Name.Size = New System.Drawing.Size(467, 23)
        Me.App_Name.TabIndex = 1
        Me.App_Name.Text = "Speicher-Formatieren"
        Me.App_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroButton1
        '
        Me.MetroButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton1.AutoStyle = False
        Me.MetroButton1.BackColor = System.Drawing.Color.Transparent
        Me.MetroButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton1.DefaultColor = System.Drawing.Color.White
        Me.MetroButton1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroButton1.HoverColor = System.Drawing.Color.DarkOrange
        Me.MetroButton1.IsRound = True
        Me.MetroButton1.Location = New System.Drawing.Point(271, 241)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.PressedColor = System.Drawing.Color.Chocolate
        Me.MetroButton1.RoundingArc = 15
        Me.MetroButton1.Size = New System.Drawing.Size(95, 23)
        Me.MetroButton1.Style = MetroSuite.Design.Style.Custom
        Me.MetroButton1.TabIndex = 21
        Me.MetroButton1.Text = "Abbrechen"
        '
        'MB1
        '
        Me.MB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MB1.AutoStyle = False
        Me.MB1.BackColor = System.Drawing.Color.Transparent
        Me.MB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MB1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MB1.DefaultColor = System.Drawing.Color.White
        Me.MB1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MB1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MB1.HoverColor = System.Drawing.Color.DarkOrange
        Me.MB1.IsRound = True
        Me.MB1.Location = New System.Drawing.Point(372, 241)
        Me.MB1.Name = "MB1"
        Me.MB1.PressedColor = System.Drawing.Color.Chocolate
        Me.MB1.RoundingArc = 15
        Me.MB1.Size = New System.Drawing.Size(95, 23)
        Me.MB1.Style = MetroSuite.Design.Style.Custom
        Me.MB1.TabIndex = 20
        Me.MB1.Text = "Starten"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = My.Resources.Resources.Backround
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.CB_Pfad)
        Me.GroupBox2.Controls.Add(Me.MetroLabel5)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(12, 51)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 55)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Speicher-Pfad:"
        '
        'CB_Pfad
        '
        Me.CB_Pfad.BackColor = System.Drawing.Color.DarkOrange
        Me.CB_Pfad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Pfad.Enabled = False
        Me.CB_Pfad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_Pfad.FormattingEnabled = True
        Me.CB_Pfad.Items.AddRange(New Object() {"A:\", "B:\", "C:\", "D:\", "E:\", "F:\", "G:\", "H:\"})
        Me.CB_Pfad.Location = New System.Drawing.Point(62, 19)
        Me.CB_Pfad.Name = "CB_Pfad"
        Me.CB_Pfad.Size = New System.Drawing.Size(387, 25)
        Me.CB_Pfad.TabIndex = 4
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
        Me.MetroLabel5.Text = "Name:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = My.Resources.Resources.Backround
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.CB_Format)
        Me.GroupBox1.Controls.Add(Me.MetroLabel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 55)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Speicher-Format:"
        '
        'CB_Format
        '
        Me.CB_Format.BackColor = System.Drawing.Color.DarkOrange
        Me.CB_Format.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Format.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_Format.FormattingEnabled = True
        Me.CB_Format.Items.AddRange(New Object() {"NTFS", "FAT32", "ExFAT"})
        Me.CB_Format.Location = New System.Drawing.Point(62, 19)
        Me.CB_Format.Name = "CB_Format"
        Me.CB_Format.Size = New System.Drawing.Size(387, 25)
        Me.CB_Format.TabIndex = 4
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel1.ForeColor = System.Drawing.Color.White
        Me.MetroLabel1.Location = New System.Drawing.Point(6, 21)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(59, 20)
        Me.MetroLabel1.TabIndex = 1
        Me.MetroLabel1.Text = "Format:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = My.Resources.Resources.Backround
        Me.GroupBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox3.Controls.Add(Me.CB_Type)
        Me.GroupBox3.Controls.Add(Me.MetroLabel2)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(12, 173)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(455, 55)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Speicher-Erweitert:"
        '
        'CB_Type
        '
        Me.CB_Type.BackColor = System.Drawing.Color.DarkOrange
        Me.CB_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_Type.FormattingEnabled = True
        Me.CB_Type.Items.AddRange(New Object() {"GPT", "MBR"})
        Me.CB_Type.Location = New System.Drawing.Point(62, 19)
        Me.CB_Type.Name = "CB_Type"
        Me.CB_Type.Size = New System.Drawing.Size(387, 25)
        Me.CB_Type.TabIndex = 4
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.BackColor = System.Drawing.Color.Transparent
        Me.MetroLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel2.ForeColor = System.Drawing.Color.White
        Me.MetroLabel2.Location = New System.Drawing.Point(6, 21)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(35, 20)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Typ:"
        '
        'Drive_Format
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.Backround
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(479, 276)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MetroButton1)
        Me.Controls.Add(Me.MB1)
        Me.Controls.Add(Me.P1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Drive_Format"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Speicher"
        Me.P1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents P1 As Panel
    Friend WithEvents App_Name As MetroSuite.MetroLabel
    Friend WithEvents MetroButton1 As MetroSuite.MetroButton
    Friend WithEvents MB1 As MetroSuite.MetroButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CB_Pfad As ComboBox
    Friend WithEvents MetroLabel5 As MetroSuite.MetroLabel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CB_Format As ComboBox
    Friend WithEvents MetroLabel1 As MetroSuite.MetroLabel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents CB_Type As ComboBox
    Friend WithEvents MetroLabel2 As MetroSuite.MetroLabel
End Class
