<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Driver_Panel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Driver_Panel))
        Seltevia_Logo = New PictureBox()
        App_Name = New MetroSuite.MetroLabel()
        Load_Logo = New PictureBox()
        T1 = New Timer(components)
        CType(Seltevia_Logo, ComponentModel.ISupportInitialize).BeginInit()
        CType(Load_Logo, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Seltevia_Logo
        ' 
        Seltevia_Logo.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Seltevia_Logo.BackColor = Color.Transparent
        Seltevia_Logo.Image = My.Resources.Resources.favicon
        Seltevia_Logo.Location = New Point(12, 12)
        Seltevia_Logo.Name = "Seltevia_Logo"
        Seltevia_Logo.Size = New Size(774, 140)
        Seltevia_Logo.SizeMode = PictureBoxSizeMode.CenterImage
        Seltevia_Logo.TabIndex = 0
        Seltevia_Logo.TabStop = False
        ' 
        ' App_Name
        ' 
        App_Name.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        App_Name.AutoEllipsis = True
        App_Name.BackColor = Color.Transparent
        App_Name.Font = New Font("Segoe UI", 15.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        App_Name.ForeColor = Color.White
        App_Name.Location = New Point(12, 155)
        App_Name.Name = "App_Name"
        App_Name.Size = New Size(774, 55)
        App_Name.TabIndex = 2
        App_Name.Text = "Bitte warte ..."
        App_Name.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Load_Logo
        ' 
        Load_Logo.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Load_Logo.BackColor = Color.Transparent
        Load_Logo.Image = My.Resources.Resources.spinner_rosetta_gray_26x26
        Load_Logo.Location = New Point(12, 213)
        Load_Logo.Name = "Load_Logo"
        Load_Logo.Size = New Size(774, 50)
        Load_Logo.SizeMode = PictureBoxSizeMode.Zoom
        Load_Logo.TabIndex = 3
        Load_Logo.TabStop = False
        ' 
        ' T1
        ' 
        T1.Interval = 7175
        ' 
        ' Driver_Panel
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Black
        BackgroundImage = My.Resources.Resources.Backround_Panel
        ClientSize = New Size(798, 275)
        Controls.Add(Load_Logo)
        Controls.Add(App_Name)
        Controls.Add(Seltevia_Logo)
        Cursor = Cursors.WaitCursor
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Driver_Panel"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Driver_Panel"
        CType(Seltevia_Logo, ComponentModel.ISupportInitialize).EndInit()
        CType(Load_Logo, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents Seltevia_Logo As PictureBox
    Friend WithEvents App_Name As MetroSuite.MetroLabel
    Friend WithEvents Load_Logo As PictureBox
    Friend WithEvents T1 As Timer
End Class
