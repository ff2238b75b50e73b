Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents DemoScript As System.Windows.Forms.GroupBox
    Friend WithEvents demo As System.Windows.Forms.TextBox
    Friend WithEvents m_filter As System.Windows.Forms.CheckBox
    Friend WithEvents gamma As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents fov As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pname As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents cg_shadows As System.Windows.Forms.CheckBox
    Friend WithEvents fastsky As System.Windows.Forms.CheckBox
    Friend WithEvents cg_drawSun As System.Windows.Forms.CheckBox
    Friend WithEvents picmic2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents picmic As System.Windows.Forms.NumericUpDown
    Friend WithEvents cg_gibs As System.Windows.Forms.CheckBox
    Friend WithEvents m_yaw As System.Windows.Forms.TextBox
    Friend WithEvents cg_blood As System.Windows.Forms.CheckBox
    Friend WithEvents cg_marks As System.Windows.Forms.CheckBox
    Friend WithEvents brass As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents m_pitch As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sensitivity As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.pname = New System.Windows.Forms.TextBox
        Me.fov = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.sensitivity = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.m_yaw = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.m_pitch = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.brass = New System.Windows.Forms.CheckBox
        Me.cg_marks = New System.Windows.Forms.CheckBox
        Me.cg_blood = New System.Windows.Forms.CheckBox
        Me.cg_gibs = New System.Windows.Forms.CheckBox
        Me.picmic = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.picmic2 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.cg_shadows = New System.Windows.Forms.CheckBox
        Me.cg_drawSun = New System.Windows.Forms.CheckBox
        Me.m_filter = New System.Windows.Forms.CheckBox
        Me.gamma = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.fastsky = New System.Windows.Forms.CheckBox
        Me.DemoScript = New System.Windows.Forms.GroupBox
        Me.demo = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picmic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picmic2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DemoScript.SuspendLayout()
        Me.SuspendLayout()
        '
        'pname
        '
        Me.pname.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pname.Location = New System.Drawing.Point(8, 24)
        Me.pname.Name = "pname"
        Me.pname.Size = New System.Drawing.Size(104, 20)
        Me.pname.TabIndex = 0
        Me.pname.Text = "SoldierName"
        '
        'fov
        '
        Me.fov.Location = New System.Drawing.Point(8, 56)
        Me.fov.Name = "fov"
        Me.fov.Size = New System.Drawing.Size(24, 20)
        Me.fov.TabIndex = 1
        Me.fov.Text = "80"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.IndianRed
        Me.Button1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(8, 344)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 16)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Write Configuration File"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(120, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "player name"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(120, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "field of view"
        '
        'sensitivity
        '
        Me.sensitivity.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sensitivity.Location = New System.Drawing.Point(8, 88)
        Me.sensitivity.Name = "sensitivity"
        Me.sensitivity.Size = New System.Drawing.Size(24, 20)
        Me.sensitivity.TabIndex = 5
        Me.sensitivity.Text = "5"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(80, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "sensitivity"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.pname, Me.Label1, Me.fov, Me.Label2})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 120)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Standart Settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.m_filter, Me.Label5, Me.m_pitch, Me.Label4, Me.m_yaw, Me.sensitivity, Me.Label3})
        Me.GroupBox2.Location = New System.Drawing.Point(248, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 120)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mouse Settings"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.fastsky, Me.Label8, Me.gamma, Me.cg_drawSun, Me.cg_shadows, Me.Label7, Me.picmic2, Me.Label6, Me.picmic, Me.cg_gibs, Me.cg_blood, Me.cg_marks, Me.brass})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(440, 192)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Graphics Settings"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 363)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(704, 22)
        Me.StatusBar1.TabIndex = 10
        Me.StatusBar1.Text = "For more informations abot CoD Cfg Builder visit www.cfgtools.example/codcfgbuil" & _
        "der"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem6})
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Text = "Call of Duty Links"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "Informations"
        '
        'm_yaw
        '
        Me.m_yaw.Location = New System.Drawing.Point(8, 24)
        Me.m_yaw.Name = "m_yaw"
        Me.m_yaw.Size = New System.Drawing.Size(56, 20)
        Me.m_yaw.TabIndex = 0
        Me.m_yaw.Text = "0.022"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(80, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "m_yaw"
        '
        'm_pitch
        '
        Me.m_pitch.Location = New System.Drawing.Point(8, 56)
        Me.m_pitch.Name = "m_pitch"
        Me.m_pitch.Size = New System.Drawing.Size(56, 20)
        Me.m_pitch.TabIndex = 2
        Me.m_pitch.Text = "0.022"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(80, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "m_pitch"
        '
        'brass
        '
        Me.brass.Location = New System.Drawing.Point(16, 16)
        Me.brass.Name = "brass"
        Me.brass.TabIndex = 2
        Me.brass.Text = "brass"
        '
        'cg_marks
        '
        Me.cg_marks.Location = New System.Drawing.Point(16, 40)
        Me.cg_marks.Name = "cg_marks"
        Me.cg_marks.TabIndex = 3
        Me.cg_marks.Text = "marks"
        '
        'cg_blood
        '
        Me.cg_blood.Location = New System.Drawing.Point(16, 64)
        Me.cg_blood.Name = "cg_blood"
        Me.cg_blood.TabIndex = 4
        Me.cg_blood.Text = "blood"
        '
        'cg_gibs
        '
        Me.cg_gibs.Location = New System.Drawing.Point(16, 88)
        Me.cg_gibs.Name = "cg_gibs"
        Me.cg_gibs.TabIndex = 5
        Me.cg_gibs.Text = "gibs"
        '
        'picmic
        '
        Me.picmic.Location = New System.Drawing.Point(208, 24)
        Me.picmic.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.picmic.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.picmic.Name = "picmic"
        Me.picmic.Size = New System.Drawing.Size(40, 20)
        Me.picmic.TabIndex = 6
        Me.picmic.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(272, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 23)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Textures Quality"
        '
        'picmic2
        '
        Me.picmic2.Location = New System.Drawing.Point(208, 48)
        Me.picmic2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.picmic2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.picmic2.Name = "picmic2"
        Me.picmic2.Size = New System.Drawing.Size(40, 20)
        Me.picmic2.TabIndex = 8
        Me.picmic2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(272, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 23)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Objects Textures Quality"
        '
        'cg_shadows
        '
        Me.cg_shadows.Location = New System.Drawing.Point(16, 112)
        Me.cg_shadows.Name = "cg_shadows"
        Me.cg_shadows.TabIndex = 10
        Me.cg_shadows.Text = "shadows"
        '
        'cg_drawSun
        '
        Me.cg_drawSun.Location = New System.Drawing.Point(16, 136)
        Me.cg_drawSun.Name = "cg_drawSun"
        Me.cg_drawSun.TabIndex = 11
        Me.cg_drawSun.Text = "Draw Sun"
        '
        'm_filter
        '
        Me.m_filter.Location = New System.Drawing.Point(208, 16)
        Me.m_filter.Name = "m_filter"
        Me.m_filter.TabIndex = 7
        Me.m_filter.Text = "m_filter"
        '
        'gamma
        '
        Me.gamma.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gamma.Items.AddRange(New Object() {"1.3", "1.5", "1.8", "2", "2.3", "2.5", "3"})
        Me.gamma.Location = New System.Drawing.Point(208, 72)
        Me.gamma.Name = "gamma"
        Me.gamma.Size = New System.Drawing.Size(56, 21)
        Me.gamma.TabIndex = 12
        Me.gamma.Text = "1.3"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(272, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 23)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "gamma"
        '
        'fastsky
        '
        Me.fastsky.Location = New System.Drawing.Point(208, 96)
        Me.fastsky.Name = "fastsky"
        Me.fastsky.TabIndex = 14
        Me.fastsky.Text = "fast sky"
        '
        'DemoScript
        '
        Me.DemoScript.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.demo})
        Me.DemoScript.Location = New System.Drawing.Point(464, 144)
        Me.DemoScript.Name = "DemoScript"
        Me.DemoScript.Size = New System.Drawing.Size(200, 192)
        Me.DemoScript.TabIndex = 11
        Me.DemoScript.TabStop = False
        Me.DemoScript.Text = "DemoScript"
        '
        'demo
        '
        Me.demo.Location = New System.Drawing.Point(16, 24)
        Me.demo.Name = "demo"
        Me.demo.Size = New System.Drawing.Size(144, 20)
        Me.demo.TabIndex = 0
        Me.demo.Text = "BACKSPACE"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 32)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "demo record toggle script by player*one "
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 385)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.DemoScript, Me.StatusBar1, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1, Me.Button1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Call of Duty Configuration Builder [Player Version]"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.picmic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picmic2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DemoScript.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
