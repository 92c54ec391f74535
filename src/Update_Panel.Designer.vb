<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Update_Panel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Update_Panel))
        Me.Load_Logo = New System.Windows.Forms.PictureBox()
        Me.App_Status = New MetroSuite.MetroLabel()
        Me.Seltevia_Logo = New System.Windows.Forms.PictureBox()
        Me.PB1 = New System.Windows.Forms.ProgressBar()
        Me.Net_Check = New System.Windows.Forms.Timer(Me.components)
        Me.Net_Download = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Load_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seltevia_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Load_Logo
        '
        Me.Load_Logo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Load_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Load_Logo.Image = My.Resources.Resources.spinner_rosetta_gray_26x26
        Me.Load_Logo.Location = New System.Drawing.Point(12, 213)
        Me.Load_Logo.Name = "Load_Logo"
        Me.Load_Logo.Size = New System.Drawing.Size(774, 50)
        Me.Load_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Load_Logo.TabIndex = 6
        Me.Load_Logo.TabStop = False
        '
        'App_Status
        '
        Me.App_Status.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.App_Status.AutoEllipsis = True
        Me.App_Status.BackColor = System.Drawing.Color.Transparent
        Me.App_Status.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.App_Status.ForeColor = System.Drawing.Color.White
        Me.App_Status.Location = New System.Drawing.Point(12, 155)
        Me.App_Status.Name = "App_Status"
        Me.App_Status.Size = New System.Drawing.Size(774, 55)
        Me.App_Status.TabIndex = 5
        Me.App_Status.Text = "Bitte warte ..."
        Me.App_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Seltevia_Logo
        '
        Me.Seltevia_Logo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Seltevia_Logo.BackColor = System.Drawing.Color.Transparent
        Me.Seltevia_Logo.Image = My.Resources.Resources.favicon
        Me.Seltevia_Logo.Location = New System.Drawing.Point(12, 12)
        Me.Seltevia_Logo.Name = "Seltevia_Logo"
        Me.Seltevia_Logo.Size = New System.Drawing.Size(774, 140)
        Me.Seltevia_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Seltevia_Logo.TabIndex = 4
        Me.Seltevia_Logo.TabStop = False
        '
        'PB1
        '
        Me.PB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB1.Location = New System.Drawing.Point(76, 197)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(646, 13)
        Me.PB1.TabIndex = 7
        '
        'Net_Check
        '
        Me.Net_Check.Interval = 715
        '
        'Net_Download
        '
        Me.Net_Download.Interval = 1275
        '
        'Update_Panel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.Backround_Panel
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(798, 275)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Load_Logo)
        Me.Controls.Add(Me.App_Status)
        Me.Controls.Add(Me.Seltevia_Logo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Update_Panel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update_Panel"
        CType(Me.Load_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seltevia_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Load_Logo As PictureBox
    Friend WithEvents App_Status As MetroSuite.MetroLabel
    Friend WithEvents Seltevia_Logo As PictureBox
    Friend WithEvents PB1 As ProgressBar
    Friend WithEvents Net_Check As Timer
    Friend WithEvents Net_Download As Timer
End Class
