<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class No_OEM
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(No_OEM))
        Me.P1 = New System.Windows.Forms.Panel()
        Me.App_Name = New MetroSuite.MetroLabel()
        Me.App_Status_2 = New MetroSuite.MetroLabel()
        Me.App_Status_1 = New MetroSuite.MetroLabel()
        Me.Seltevia_Logo = New System.Windows.Forms.PictureBox()
        Me.MetroButton1 = New MetroSuite.MetroButton()
        Me.P1.SuspendLayout()
        CType(Me.Seltevia_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.P1.TabIndex = 22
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
        Me.App_Name.Text = "Information"
        Me.App_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'App_Status_2
        '
        Me.App_Status_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Status_2.AutoEllipsis = True
        Me.App_Status_2.BackColor = System.Drawing.Color.Transparent
        Me.App_Status_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Status_2.ForeColor = System.Drawing.Color.White
        Me.App_Status_2.Location = New System.Drawing.Point(123, 75)
        Me.App_Status_2.Name = "App_Status_2"
        Me.App_Status_2.Size = New System.Drawing.Size(344, 22)
        Me.App_Status_2.TabIndex = 25
        Me.App_Status_2.Text = "Ihr System wird nicht Unterstützt."
        Me.App_Status_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'App_Status_1
        '
        Me.App_Status_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Status_1.AutoEllipsis = True
        Me.App_Status_1.BackColor = System.Drawing.Color.Transparent
        Me.App_Status_1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Status_1.ForeColor = System.Drawing.Color.White
        Me.App_Status_1.Location = New System.Drawing.Point(118, 45)
        Me.App_Status_1.Name = "App_Status_1"
        Me.App_Status_1.Size = New System.Drawing.Size(349, 30)
        Me.App_Status_1.TabIndex = 24
        Me.App_Status_1.Text = "Fehler:"
        Me.App_Status_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Seltevia_Logo
        '
        Me.Seltevia_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Seltevia_Logo.Image = My.Resources.Resources.seltevia_icon_192x192
        Me.Seltevia_Logo.Location = New System.Drawing.Point(12, 49)
        Me.Seltevia_Logo.Name = "Seltevia_Logo"
        Me.Seltevia_Logo.Size = New System.Drawing.Size(100, 100)
        Me.Seltevia_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Seltevia_Logo.TabIndex = 23
        Me.Seltevia_Logo.TabStop = False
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
        Me.MetroButton1.Location = New System.Drawing.Point(372, 126)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.PressedColor = System.Drawing.Color.Chocolate
        Me.MetroButton1.RoundingArc = 15
        Me.MetroButton1.Size = New System.Drawing.Size(95, 23)
        Me.MetroButton1.Style = MetroSuite.Design.Style.TextOnly
        Me.MetroButton1.TabIndex = 26
        Me.MetroButton1.Text = "Beenden"
        '
        'No_OEM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.Backround
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(479, 161)
        Me.Controls.Add(Me.MetroButton1)
        Me.Controls.Add(Me.App_Status_2)
        Me.Controls.Add(Me.App_Status_1)
        Me.Controls.Add(Me.Seltevia_Logo)
        Me.Controls.Add(Me.P1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "No_OEM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Information"
        Me.P1.ResumeLayout(False)
        CType(Me.Seltevia_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents P1 As Panel
    Friend WithEvents App_Name As MetroSuite.MetroLabel
    Friend WithEvents App_Status_2 As MetroSuite.MetroLabel
    Friend WithEvents App_Status_1 As MetroSuite.MetroLabel
    Friend WithEvents Seltevia_Logo As PictureBox
    Friend WithEvents MetroButton1 As MetroSuite.MetroButton
End Class
