<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        MetroAnimator1 = New MetroSuite.Components.MetroAnimator()
        Seltevia_Logo = New System.Windows.Forms.PictureBox()
        P1 = New System.Windows.Forms.Panel()
        CType(Seltevia_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Seltevia_Logo
        ' 
        Seltevia_Logo.BackColor = Color.Transparent
        Seltevia_Logo.Image = My.Resources.Resources.seltevia_icon_192x192
        Seltevia_Logo.Location = New Point(12, 50)
        Seltevia_Logo.Name = "Seltevia_Logo"
        Seltevia_Logo.Size = New Size(100, 100)
        Seltevia_Logo.SizeMode = PictureBoxSizeMode.Zoom
        Seltevia_Logo.TabIndex = 2
        Seltevia_Logo.TabStop = False
        ' 
        ' P1
        ' 
        P1.BackColor = Color.Transparent
        P1.BackgroundImage = My.Resources.Resources.task
        P1.BackgroundImageLayout = ImageLayout.Stretch
        P1.Dock = DockStyle.Top
        P1.Location = New Point(0, 0)
        P1.Name = "P1"
        P1.Size = New Size(409, 35)
        P1.TabIndex = 1
        ' 
        ' About
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Black
        BackgroundImage = My.Resources.Resources.Backround
        BackgroundImageLayout = ImageLayout.Stretch
        ClientSize = New Size(409, 162)
        Controls.Add(Seltevia_Logo)
        Controls.Add(P1)
        DoubleBuffered = True
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "About"
        StartPosition = FormStartPosition.CenterScreen
        Text = "About"
        CType(Seltevia_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents P1 As System.Windows.Forms.Panel
    Friend WithEvents Seltevia_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents MetroAnimator1 As MetroSuite.Components.MetroAnimator
End Class
