Imports MetroFramework
Imports MetroFramework.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MetroFramework.Forms.MetroForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroTile2 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile1 = New MetroFramework.Controls.MetroTile()
        Me.MetroTextBox9 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox10 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox11 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox8 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox5 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox6 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox7 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox4 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox3 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox2 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroTile4 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile3 = New MetroFramework.Controls.MetroTile()
        Me.MetroTextBox18 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel20 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox19 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox20 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox21 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel21 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox22 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox23 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox24 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel19 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox17 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel18 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox14 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox15 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox16 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox12 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox13 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage3 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroTile5 = New MetroFramework.Controls.MetroTile()
        Me.MetroTextBox34 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel27 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox31 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox32 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox33 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox28 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox29 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox30 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox25 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox26 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox27 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel24 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel25 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel26 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage5 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroTextBox45 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTile7 = New MetroFramework.Controls.MetroTile()
        Me.MetroTextBox52 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox53 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox54 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel39 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel38 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox46 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox47 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox48 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel36 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox49 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox50 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox51 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel37 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox43 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox44 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel35 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel34 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage6 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroTextBox113 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox114 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox115 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel75 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTile17 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile16 = New MetroFramework.Controls.MetroTile()
        Me.MetroLabel58 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox82 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox83 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox84 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox85 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel56 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel57 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel49 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox70 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox71 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox72 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel50 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox73 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox74 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox75 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel51 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel48 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel45 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox64 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox65 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox66 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel46 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox67 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox68 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox69 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel47 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel42 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox58 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox59 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox60 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel43 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox61 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox62 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox63 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel44 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel41 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage7 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroTextBox112 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel74 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTile15 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile13 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile12 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile11 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile10 = New MetroFramework.Controls.MetroTile()
        Me.MetroLabel71 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox108 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox109 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox110 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox111 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel72 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel73 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel68 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox104 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox105 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox106 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox107 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel69 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel70 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel63 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel64 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel62 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox92 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox93 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox94 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox95 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox96 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox97 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel65 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox98 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox99 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox100 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel66 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox101 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox102 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox103 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel67 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox89 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox90 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox91 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel61 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTextBox86 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox87 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroTextBox88 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel60 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel59 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabControl1.SuspendLayout()
        Me.MetroTabPage1.SuspendLayout()
        Me.MetroTabPage2.SuspendLayout()
        Me.MetroTabPage3.SuspendLayout()
        Me.MetroTabPage5.SuspendLayout()
        Me.MetroTabPage6.SuspendLayout()
        Me.MetroTabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage1)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage2)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage3)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage5)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage6)
        Me.MetroTabControl1.Controls.Add(Me.MetroTabPage7)
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTabControl1.Location = New System.Drawing.Point(20, 60)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 5
        Me.MetroTabControl1.Size = New System.Drawing.Size(760, 420)
        Me.MetroTabControl1.TabIndex = 0
        Me.MetroTabControl1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabControl1.UseSelectable = True
        '
        'MetroTabPage1
        '
        Me.MetroTabPage1.Controls.Add(Me.MetroTile2)
        Me.MetroTabPage1.Controls.Add(Me.MetroTile1)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox9)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel12)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox10)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel13)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox11)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel14)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel11)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox8)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel10)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox5)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel7)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox6)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel8)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox7)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel9)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel6)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel5)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox4)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel4)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox3)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel3)
        Me.MetroTabPage1.Controls.Add(Me.MetroTextBox2)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel2)
        Me.MetroTabPage1.Controls.Add(Me.MetroLabel1)
        Me.MetroTabPage1.HorizontalScrollbarBarColor = True
        Me.MetroTabPage1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.HorizontalScrollbarSize = 10
        Me.MetroTabPage1.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage1.Name = "MetroTabPage1"
        Me.MetroTabPage1.Size = New System.Drawing.Size(752, 378)
        Me.MetroTabPage1.TabIndex = 0
        Me.MetroTabPage1.Text = "Direction Cosines |"
        Me.MetroTabPage1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage1.VerticalScrollbarBarColor = True
        Me.MetroTabPage1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.VerticalScrollbarSize = 10
        '
        'MetroTile2
        '
        Me.MetroTile2.ActiveControl = Nothing
        Me.MetroTile2.Location = New System.Drawing.Point(498, 249)
        Me.MetroTile2.Name = "MetroTile2"
        Me.MetroTile2.Size = New System.Drawing.Size(105, 30)
        Me.MetroTile2.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile2.TabIndex = 29
        Me.MetroTile2.Text = "Calculate!"
        Me.MetroTile2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile2.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile2.UseSelectable = True
        '
        'MetroTile1
        '
        Me.MetroTile1.ActiveControl = Nothing
        Me.MetroTile1.Location = New System.Drawing.Point(498, 157)
        Me.MetroTile1.Name = "MetroTile1"
        Me.MetroTile1.Size = New System.Drawing.Size(105, 30)
        Me.MetroTile1.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile1.TabIndex = 28
        Me.MetroTile1.Text = "Calculate!"
        Me.MetroTile1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile1.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile1.UseSelectable = True
        '
        'MetroTextBox9
        '
        Me.MetroTextBox9.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox9.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox9.Lines = New String(-1) {}
        Me.MetroTextBox9.Location = New System.Drawing.Point(116, 333)
        Me.MetroTextBox9.MaxLength = 32767
        Me.MetroTextBox9.Name = "MetroTextBox9"
        Me.MetroTextBox9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox9.ReadOnly = True
        Me.MetroTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox9.SelectedText = ""
        Me.MetroTextBox9.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox9.TabIndex = 27
        Me.MetroTextBox9.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox9.UseSelectable = True
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel12.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel12.Location = New System.Drawing.Point(373, 333)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(38, 25)
        Me.MetroLabel12.TabIndex = 26
        Me.MetroLabel12.Text = "n : "
        Me.MetroLabel12.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox10
        '
        Me.MetroTextBox10.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox10.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox10.Lines = New String(-1) {}
        Me.MetroTextBox10.Location = New System.Drawing.Point(250, 333)
        Me.MetroTextBox10.MaxLength = 32767
        Me.MetroTextBox10.Name = "MetroTextBox10"
        Me.MetroTextBox10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox10.ReadOnly = True
        Me.MetroTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox10.SelectedText = ""
        Me.MetroTextBox10.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox10.TabIndex = 25
        Me.MetroTextBox10.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox10.UseSelectable = True
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel13.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel13.Location = New System.Drawing.Point(207, 333)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(43, 25)
        Me.MetroLabel13.TabIndex = 24
        Me.MetroLabel13.Text = "m : "
        Me.MetroLabel13.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox11
        '
        Me.MetroTextBox11.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox11.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox11.Lines = New String(-1) {}
        Me.MetroTextBox11.Location = New System.Drawing.Point(416, 333)
        Me.MetroTextBox11.MaxLength = 32767
        Me.MetroTextBox11.Name = "MetroTextBox11"
        Me.MetroTextBox11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox11.ReadOnly = True
        Me.MetroTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox11.SelectedText = ""
        Me.MetroTextBox11.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox11.TabIndex = 23
        Me.MetroTextBox11.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox11.UseSelectable = True
        '
        'MetroLabel14
        '
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel14.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel14.Location = New System.Drawing.Point(73, 333)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(32, 25)
        Me.MetroLabel14.TabIndex = 22
        Me.MetroLabel14.Text = "l : "
        Me.MetroLabel14.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel11.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel11.Location = New System.Drawing.Point(6, 295)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(159, 25)
        Me.MetroLabel11.TabIndex = 21
        Me.MetroLabel11.Text = "Direction Cosines"
        Me.MetroLabel11.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox8
        '
        Me.MetroTextBox8.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox8.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox8.Lines = New String(-1) {}
        Me.MetroTextBox8.Location = New System.Drawing.Point(498, 333)
        Me.MetroTextBox8.MaxLength = 32767
        Me.MetroTextBox8.Name = "MetroTextBox8"
        Me.MetroTextBox8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox8.ReadOnly = True
        Me.MetroTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox8.SelectedText = ""
        Me.MetroTextBox8.Size = New System.Drawing.Size(105, 25)
        Me.MetroTextBox8.TabIndex = 20
        Me.MetroTextBox8.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox8.UseSelectable = True
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel10.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel10.Location = New System.Drawing.Point(498, 295)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(105, 25)
        Me.MetroLabel10.TabIndex = 19
        Me.MetroLabel10.Text = "Magnitude"
        Me.MetroLabel10.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox5
        '
        Me.MetroTextBox5.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox5.Lines = New String(-1) {}
        Me.MetroTextBox5.Location = New System.Drawing.Point(116, 254)
        Me.MetroTextBox5.MaxLength = 32767
        Me.MetroTextBox5.Name = "MetroTextBox5"
        Me.MetroTextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox5.SelectedText = ""
        Me.MetroTextBox5.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox5.TabIndex = 18
        Me.MetroTextBox5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox5.UseSelectable = True
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel7.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel7.Location = New System.Drawing.Point(373, 254)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(37, 25)
        Me.MetroLabel7.TabIndex = 17
        Me.MetroLabel7.Text = "γ : "
        Me.MetroLabel7.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox6
        '
        Me.MetroTextBox6.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox6.Lines = New String(-1) {}
        Me.MetroTextBox6.Location = New System.Drawing.Point(250, 254)
        Me.MetroTextBox6.MaxLength = 32767
        Me.MetroTextBox6.Name = "MetroTextBox6"
        Me.MetroTextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox6.SelectedText = ""
        Me.MetroTextBox6.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox6.TabIndex = 16
        Me.MetroTextBox6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox6.UseSelectable = True
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel8.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel8.Location = New System.Drawing.Point(206, 254)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(38, 25)
        Me.MetroLabel8.TabIndex = 15
        Me.MetroLabel8.Text = "β : "
        Me.MetroLabel8.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox7
        '
        Me.MetroTextBox7.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox7.Lines = New String(-1) {}
        Me.MetroTextBox7.Location = New System.Drawing.Point(416, 254)
        Me.MetroTextBox7.MaxLength = 32767
        Me.MetroTextBox7.Name = "MetroTextBox7"
        Me.MetroTextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox7.SelectedText = ""
        Me.MetroTextBox7.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox7.TabIndex = 14
        Me.MetroTextBox7.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox7.UseSelectable = True
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel9.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel9.Location = New System.Drawing.Point(72, 254)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(38, 25)
        Me.MetroLabel9.TabIndex = 13
        Me.MetroLabel9.Text = "α : "
        Me.MetroLabel9.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel6.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel6.Location = New System.Drawing.Point(6, 211)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(347, 25)
        Me.MetroLabel6.TabIndex = 12
        Me.MetroLabel6.Text = "Angles of Inclination with Coordinate Axes"
        Me.MetroLabel6.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel5.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel5.Location = New System.Drawing.Point(6, 14)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(649, 75)
        Me.MetroLabel5.TabIndex = 10
        Me.MetroLabel5.Text = "To calculate the DC's of a given line or plane, please enter either of the follow" & _
            "ing:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      1. DR's of the line or plane" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      2. Angles alpha, beta && gamma"
        Me.MetroLabel5.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox4
        '
        Me.MetroTextBox4.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox4.Lines = New String(-1) {}
        Me.MetroTextBox4.Location = New System.Drawing.Point(416, 162)
        Me.MetroTextBox4.MaxLength = 32767
        Me.MetroTextBox4.Name = "MetroTextBox4"
        Me.MetroTextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox4.SelectedText = ""
        Me.MetroTextBox4.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox4.TabIndex = 9
        Me.MetroTextBox4.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox4.UseSelectable = True
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel4.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel4.Location = New System.Drawing.Point(373, 162)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(36, 25)
        Me.MetroLabel4.TabIndex = 8
        Me.MetroLabel4.Text = "c : "
        Me.MetroLabel4.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox3
        '
        Me.MetroTextBox3.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox3.Lines = New String(-1) {}
        Me.MetroTextBox3.Location = New System.Drawing.Point(250, 162)
        Me.MetroTextBox3.MaxLength = 32767
        Me.MetroTextBox3.Name = "MetroTextBox3"
        Me.MetroTextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox3.SelectedText = ""
        Me.MetroTextBox3.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox3.TabIndex = 7
        Me.MetroTextBox3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox3.UseSelectable = True
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel3.Location = New System.Drawing.Point(207, 162)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(38, 25)
        Me.MetroLabel3.TabIndex = 6
        Me.MetroLabel3.Text = "b : "
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox2
        '
        Me.MetroTextBox2.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox2.Lines = New String(-1) {}
        Me.MetroTextBox2.Location = New System.Drawing.Point(116, 162)
        Me.MetroTextBox2.MaxLength = 32767
        Me.MetroTextBox2.Name = "MetroTextBox2"
        Me.MetroTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox2.SelectedText = ""
        Me.MetroTextBox2.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox2.TabIndex = 5
        Me.MetroTextBox2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox2.UseSelectable = True
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel2.Location = New System.Drawing.Point(73, 162)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(37, 25)
        Me.MetroLabel2.TabIndex = 4
        Me.MetroLabel2.Text = "a : "
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel1.Location = New System.Drawing.Point(6, 121)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(137, 25)
        Me.MetroLabel1.TabIndex = 3
        Me.MetroLabel1.Text = "Direction Ratios"
        Me.MetroLabel1.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTabPage2
        '
        Me.MetroTabPage2.Controls.Add(Me.MetroTile4)
        Me.MetroTabPage2.Controls.Add(Me.MetroTile3)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox18)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel20)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox19)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox20)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox21)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel21)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox22)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox23)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox24)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel22)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel19)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox17)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel18)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox14)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox15)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox16)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel17)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox1)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox12)
        Me.MetroTabPage2.Controls.Add(Me.MetroTextBox13)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel16)
        Me.MetroTabPage2.Controls.Add(Me.MetroLabel15)
        Me.MetroTabPage2.HorizontalScrollbarBarColor = True
        Me.MetroTabPage2.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.HorizontalScrollbarSize = 10
        Me.MetroTabPage2.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage2.Name = "MetroTabPage2"
        Me.MetroTabPage2.Size = New System.Drawing.Size(752, 378)
        Me.MetroTabPage2.TabIndex = 1
        Me.MetroTabPage2.Text = "Equation of Line |"
        Me.MetroTabPage2.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage2.VerticalScrollbarBarColor = True
        Me.MetroTabPage2.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.VerticalScrollbarSize = 10
        '
        'MetroTile4
        '
        Me.MetroTile4.ActiveControl = Nothing
        Me.MetroTile4.Location = New System.Drawing.Point(600, 339)
        Me.MetroTile4.Name = "MetroTile4"
        Me.MetroTile4.Size = New System.Drawing.Size(90, 30)
        Me.MetroTile4.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile4.TabIndex = 34
        Me.MetroTile4.Text = "Calculate!"
        Me.MetroTile4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile4.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile4.UseSelectable = True
        '
        'MetroTile3
        '
        Me.MetroTile3.ActiveControl = Nothing
        Me.MetroTile3.Location = New System.Drawing.Point(600, 141)
        Me.MetroTile3.Name = "MetroTile3"
        Me.MetroTile3.Size = New System.Drawing.Size(90, 30)
        Me.MetroTile3.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile3.TabIndex = 33
        Me.MetroTile3.Text = "Calculate!"
        Me.MetroTile3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile3.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile3.UseSelectable = True
        '
        'MetroTextBox18
        '
        Me.MetroTextBox18.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox18.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox18.Lines = New String(-1) {}
        Me.MetroTextBox18.Location = New System.Drawing.Point(229, 344)
        Me.MetroTextBox18.MaxLength = 32767
        Me.MetroTextBox18.Name = "MetroTextBox18"
        Me.MetroTextBox18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox18.ReadOnly = True
        Me.MetroTextBox18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox18.SelectedText = ""
        Me.MetroTextBox18.Size = New System.Drawing.Size(291, 25)
        Me.MetroTextBox18.TabIndex = 32
        Me.MetroTextBox18.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox18.UseSelectable = True
        '
        'MetroLabel20
        '
        Me.MetroLabel20.AutoSize = True
        Me.MetroLabel20.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel20.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel20.Location = New System.Drawing.Point(3, 344)
        Me.MetroLabel20.Name = "MetroLabel20"
        Me.MetroLabel20.Size = New System.Drawing.Size(216, 25)
        Me.MetroLabel20.TabIndex = 31
        Me.MetroLabel20.Text = "Required Equation of Line"
        Me.MetroLabel20.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox19
        '
        Me.MetroTextBox19.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox19.Lines = New String(-1) {}
        Me.MetroTextBox19.Location = New System.Drawing.Point(229, 292)
        Me.MetroTextBox19.MaxLength = 32767
        Me.MetroTextBox19.Name = "MetroTextBox19"
        Me.MetroTextBox19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox19.SelectedText = ""
        Me.MetroTextBox19.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox19.TabIndex = 30
        Me.MetroTextBox19.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox19.UseSelectable = True
        '
        'MetroTextBox20
        '
        Me.MetroTextBox20.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox20.Lines = New String(-1) {}
        Me.MetroTextBox20.Location = New System.Drawing.Point(275, 292)
        Me.MetroTextBox20.MaxLength = 32767
        Me.MetroTextBox20.Name = "MetroTextBox20"
        Me.MetroTextBox20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox20.SelectedText = ""
        Me.MetroTextBox20.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox20.TabIndex = 29
        Me.MetroTextBox20.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox20.UseSelectable = True
        '
        'MetroTextBox21
        '
        Me.MetroTextBox21.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox21.Lines = New String(-1) {}
        Me.MetroTextBox21.Location = New System.Drawing.Point(321, 292)
        Me.MetroTextBox21.MaxLength = 32767
        Me.MetroTextBox21.Name = "MetroTextBox21"
        Me.MetroTextBox21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox21.SelectedText = ""
        Me.MetroTextBox21.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox21.TabIndex = 28
        Me.MetroTextBox21.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox21.UseSelectable = True
        '
        'MetroLabel21
        '
        Me.MetroLabel21.AutoSize = True
        Me.MetroLabel21.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel21.Location = New System.Drawing.Point(3, 292)
        Me.MetroLabel21.Name = "MetroLabel21"
        Me.MetroLabel21.Size = New System.Drawing.Size(181, 25)
        Me.MetroLabel21.TabIndex = 27
        Me.MetroLabel21.Text = "Coordinates of Point B"
        Me.MetroLabel21.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox22
        '
        Me.MetroTextBox22.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox22.Lines = New String(-1) {}
        Me.MetroTextBox22.Location = New System.Drawing.Point(229, 253)
        Me.MetroTextBox22.MaxLength = 32767
        Me.MetroTextBox22.Name = "MetroTextBox22"
        Me.MetroTextBox22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox22.SelectedText = ""
        Me.MetroTextBox22.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox22.TabIndex = 26
        Me.MetroTextBox22.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox22.UseSelectable = True
        '
        'MetroTextBox23
        '
        Me.MetroTextBox23.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox23.Lines = New String(-1) {}
        Me.MetroTextBox23.Location = New System.Drawing.Point(275, 253)
        Me.MetroTextBox23.MaxLength = 32767
        Me.MetroTextBox23.Name = "MetroTextBox23"
        Me.MetroTextBox23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox23.SelectedText = ""
        Me.MetroTextBox23.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox23.TabIndex = 25
        Me.MetroTextBox23.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox23.UseSelectable = True
        '
        'MetroTextBox24
        '
        Me.MetroTextBox24.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox24.Lines = New String(-1) {}
        Me.MetroTextBox24.Location = New System.Drawing.Point(321, 253)
        Me.MetroTextBox24.MaxLength = 32767
        Me.MetroTextBox24.Name = "MetroTextBox24"
        Me.MetroTextBox24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox24.SelectedText = ""
        Me.MetroTextBox24.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox24.TabIndex = 24
        Me.MetroTextBox24.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox24.UseSelectable = True
        '
        'MetroLabel22
        '
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel22.Location = New System.Drawing.Point(3, 253)
        Me.MetroLabel22.Name = "MetroLabel22"
        Me.MetroLabel22.Size = New System.Drawing.Size(182, 25)
        Me.MetroLabel22.TabIndex = 23
        Me.MetroLabel22.Text = "Coordinates of Point A"
        Me.MetroLabel22.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel19
        '
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel19.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel19.Location = New System.Drawing.Point(3, 210)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(410, 25)
        Me.MetroLabel19.TabIndex = 22
        Me.MetroLabel19.Text = "Equation of a Line Passing Through Two Points"
        Me.MetroLabel19.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox17
        '
        Me.MetroTextBox17.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox17.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox17.Lines = New String(-1) {}
        Me.MetroTextBox17.Location = New System.Drawing.Point(229, 146)
        Me.MetroTextBox17.MaxLength = 32767
        Me.MetroTextBox17.Name = "MetroTextBox17"
        Me.MetroTextBox17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox17.ReadOnly = True
        Me.MetroTextBox17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox17.SelectedText = ""
        Me.MetroTextBox17.Size = New System.Drawing.Size(291, 25)
        Me.MetroTextBox17.TabIndex = 21
        Me.MetroTextBox17.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox17.UseSelectable = True
        '
        'MetroLabel18
        '
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel18.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel18.Location = New System.Drawing.Point(3, 146)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(216, 25)
        Me.MetroLabel18.TabIndex = 17
        Me.MetroLabel18.Text = "Required Equation of Line"
        Me.MetroLabel18.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox14
        '
        Me.MetroTextBox14.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox14.Lines = New String(-1) {}
        Me.MetroTextBox14.Location = New System.Drawing.Point(321, 94)
        Me.MetroTextBox14.MaxLength = 32767
        Me.MetroTextBox14.Name = "MetroTextBox14"
        Me.MetroTextBox14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox14.SelectedText = ""
        Me.MetroTextBox14.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox14.TabIndex = 16
        Me.MetroTextBox14.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox14.UseSelectable = True
        '
        'MetroTextBox15
        '
        Me.MetroTextBox15.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox15.Lines = New String(-1) {}
        Me.MetroTextBox15.Location = New System.Drawing.Point(275, 94)
        Me.MetroTextBox15.MaxLength = 32767
        Me.MetroTextBox15.Name = "MetroTextBox15"
        Me.MetroTextBox15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox15.SelectedText = ""
        Me.MetroTextBox15.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox15.TabIndex = 15
        Me.MetroTextBox15.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox15.UseSelectable = True
        '
        'MetroTextBox16
        '
        Me.MetroTextBox16.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox16.Lines = New String(-1) {}
        Me.MetroTextBox16.Location = New System.Drawing.Point(229, 94)
        Me.MetroTextBox16.MaxLength = 32767
        Me.MetroTextBox16.Name = "MetroTextBox16"
        Me.MetroTextBox16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox16.SelectedText = ""
        Me.MetroTextBox16.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox16.TabIndex = 14
        Me.MetroTextBox16.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox16.UseSelectable = True
        '
        'MetroLabel17
        '
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel17.Location = New System.Drawing.Point(3, 94)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(130, 25)
        Me.MetroLabel17.TabIndex = 13
        Me.MetroLabel17.Text = "Direction Ratios"
        Me.MetroLabel17.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox1
        '
        Me.MetroTextBox1.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox1.Lines = New String(-1) {}
        Me.MetroTextBox1.Location = New System.Drawing.Point(321, 55)
        Me.MetroTextBox1.MaxLength = 32767
        Me.MetroTextBox1.Name = "MetroTextBox1"
        Me.MetroTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox1.SelectedText = ""
        Me.MetroTextBox1.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox1.TabIndex = 12
        Me.MetroTextBox1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox1.UseSelectable = True
        '
        'MetroTextBox12
        '
        Me.MetroTextBox12.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox12.Lines = New String(-1) {}
        Me.MetroTextBox12.Location = New System.Drawing.Point(275, 55)
        Me.MetroTextBox12.MaxLength = 32767
        Me.MetroTextBox12.Name = "MetroTextBox12"
        Me.MetroTextBox12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox12.SelectedText = ""
        Me.MetroTextBox12.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox12.TabIndex = 11
        Me.MetroTextBox12.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox12.UseSelectable = True
        '
        'MetroTextBox13
        '
        Me.MetroTextBox13.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox13.Lines = New String(-1) {}
        Me.MetroTextBox13.Location = New System.Drawing.Point(229, 55)
        Me.MetroTextBox13.MaxLength = 32767
        Me.MetroTextBox13.Name = "MetroTextBox13"
        Me.MetroTextBox13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox13.SelectedText = ""
        Me.MetroTextBox13.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox13.TabIndex = 10
        Me.MetroTextBox13.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox13.UseSelectable = True
        '
        'MetroLabel16
        '
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel16.Location = New System.Drawing.Point(3, 55)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(195, 25)
        Me.MetroLabel16.TabIndex = 5
        Me.MetroLabel16.Text = "Coordinates of the Point"
        Me.MetroLabel16.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel15
        '
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel15.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel15.Location = New System.Drawing.Point(3, 11)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(515, 25)
        Me.MetroLabel15.TabIndex = 4
        Me.MetroLabel15.Text = "Equation of a Line Passing Through a Point with Given DR's"
        Me.MetroLabel15.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTabPage3
        '
        Me.MetroTabPage3.Controls.Add(Me.MetroTile5)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox34)
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel27)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox31)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox32)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox33)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox28)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox29)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox30)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox25)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox26)
        Me.MetroTabPage3.Controls.Add(Me.MetroTextBox27)
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel24)
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel25)
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel26)
        Me.MetroTabPage3.Controls.Add(Me.MetroLabel23)
        Me.MetroTabPage3.HorizontalScrollbarBarColor = True
        Me.MetroTabPage3.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.HorizontalScrollbarSize = 10
        Me.MetroTabPage3.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage3.Name = "MetroTabPage3"
        Me.MetroTabPage3.Size = New System.Drawing.Size(752, 378)
        Me.MetroTabPage3.TabIndex = 2
        Me.MetroTabPage3.Text = "Area of Triangle |"
        Me.MetroTabPage3.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage3.VerticalScrollbarBarColor = True
        Me.MetroTabPage3.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.VerticalScrollbarSize = 10
        '
        'MetroTile5
        '
        Me.MetroTile5.ActiveControl = Nothing
        Me.MetroTile5.Location = New System.Drawing.Point(501, 251)
        Me.MetroTile5.Name = "MetroTile5"
        Me.MetroTile5.Size = New System.Drawing.Size(90, 30)
        Me.MetroTile5.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile5.TabIndex = 38
        Me.MetroTile5.Text = "Calculate!"
        Me.MetroTile5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile5.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile5.UseSelectable = True
        '
        'MetroTextBox34
        '
        Me.MetroTextBox34.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox34.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox34.Lines = New String(-1) {}
        Me.MetroTextBox34.Location = New System.Drawing.Point(323, 254)
        Me.MetroTextBox34.MaxLength = 32767
        Me.MetroTextBox34.Name = "MetroTextBox34"
        Me.MetroTextBox34.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox34.ReadOnly = True
        Me.MetroTextBox34.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox34.SelectedText = ""
        Me.MetroTextBox34.Size = New System.Drawing.Size(132, 25)
        Me.MetroTextBox34.TabIndex = 37
        Me.MetroTextBox34.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox34.UseSelectable = True
        '
        'MetroLabel27
        '
        Me.MetroLabel27.AutoSize = True
        Me.MetroLabel27.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel27.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel27.Location = New System.Drawing.Point(124, 254)
        Me.MetroLabel27.Name = "MetroLabel27"
        Me.MetroLabel27.Size = New System.Drawing.Size(129, 25)
        Me.MetroLabel27.TabIndex = 36
        Me.MetroLabel27.Text = "Area of ΔABC"
        Me.MetroLabel27.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox31
        '
        Me.MetroTextBox31.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox31.Lines = New String(-1) {}
        Me.MetroTextBox31.Location = New System.Drawing.Point(323, 99)
        Me.MetroTextBox31.MaxLength = 32767
        Me.MetroTextBox31.Name = "MetroTextBox31"
        Me.MetroTextBox31.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox31.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox31.SelectedText = ""
        Me.MetroTextBox31.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox31.TabIndex = 35
        Me.MetroTextBox31.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox31.UseSelectable = True
        '
        'MetroTextBox32
        '
        Me.MetroTextBox32.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox32.Lines = New String(-1) {}
        Me.MetroTextBox32.Location = New System.Drawing.Point(369, 99)
        Me.MetroTextBox32.MaxLength = 32767
        Me.MetroTextBox32.Name = "MetroTextBox32"
        Me.MetroTextBox32.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox32.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox32.SelectedText = ""
        Me.MetroTextBox32.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox32.TabIndex = 34
        Me.MetroTextBox32.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox32.UseSelectable = True
        '
        'MetroTextBox33
        '
        Me.MetroTextBox33.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox33.Lines = New String(-1) {}
        Me.MetroTextBox33.Location = New System.Drawing.Point(415, 99)
        Me.MetroTextBox33.MaxLength = 32767
        Me.MetroTextBox33.Name = "MetroTextBox33"
        Me.MetroTextBox33.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox33.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox33.SelectedText = ""
        Me.MetroTextBox33.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox33.TabIndex = 33
        Me.MetroTextBox33.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox33.UseSelectable = True
        '
        'MetroTextBox28
        '
        Me.MetroTextBox28.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox28.Lines = New String(-1) {}
        Me.MetroTextBox28.Location = New System.Drawing.Point(323, 143)
        Me.MetroTextBox28.MaxLength = 32767
        Me.MetroTextBox28.Name = "MetroTextBox28"
        Me.MetroTextBox28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox28.SelectedText = ""
        Me.MetroTextBox28.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox28.TabIndex = 32
        Me.MetroTextBox28.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox28.UseSelectable = True
        '
        'MetroTextBox29
        '
        Me.MetroTextBox29.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox29.Lines = New String(-1) {}
        Me.MetroTextBox29.Location = New System.Drawing.Point(369, 143)
        Me.MetroTextBox29.MaxLength = 32767
        Me.MetroTextBox29.Name = "MetroTextBox29"
        Me.MetroTextBox29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox29.SelectedText = ""
        Me.MetroTextBox29.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox29.TabIndex = 31
        Me.MetroTextBox29.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox29.UseSelectable = True
        '
        'MetroTextBox30
        '
        Me.MetroTextBox30.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox30.Lines = New String(-1) {}
        Me.MetroTextBox30.Location = New System.Drawing.Point(415, 143)
        Me.MetroTextBox30.MaxLength = 32767
        Me.MetroTextBox30.Name = "MetroTextBox30"
        Me.MetroTextBox30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox30.SelectedText = ""
        Me.MetroTextBox30.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox30.TabIndex = 30
        Me.MetroTextBox30.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox30.UseSelectable = True
        '
        'MetroTextBox25
        '
        Me.MetroTextBox25.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox25.Lines = New String(-1) {}
        Me.MetroTextBox25.Location = New System.Drawing.Point(323, 186)
        Me.MetroTextBox25.MaxLength = 32767
        Me.MetroTextBox25.Name = "MetroTextBox25"
        Me.MetroTextBox25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox25.SelectedText = ""
        Me.MetroTextBox25.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox25.TabIndex = 29
        Me.MetroTextBox25.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox25.UseSelectable = True
        '
        'MetroTextBox26
        '
        Me.MetroTextBox26.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox26.Lines = New String(-1) {}
        Me.MetroTextBox26.Location = New System.Drawing.Point(369, 186)
        Me.MetroTextBox26.MaxLength = 32767
        Me.MetroTextBox26.Name = "MetroTextBox26"
        Me.MetroTextBox26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox26.SelectedText = ""
        Me.MetroTextBox26.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox26.TabIndex = 28
        Me.MetroTextBox26.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox26.UseSelectable = True
        '
        'MetroTextBox27
        '
        Me.MetroTextBox27.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox27.Lines = New String(-1) {}
        Me.MetroTextBox27.Location = New System.Drawing.Point(415, 186)
        Me.MetroTextBox27.MaxLength = 32767
        Me.MetroTextBox27.Name = "MetroTextBox27"
        Me.MetroTextBox27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox27.SelectedText = ""
        Me.MetroTextBox27.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox27.TabIndex = 27
        Me.MetroTextBox27.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox27.UseSelectable = True
        '
        'MetroLabel24
        '
        Me.MetroLabel24.AutoSize = True
        Me.MetroLabel24.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel24.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel24.Location = New System.Drawing.Point(124, 186)
        Me.MetroLabel24.Name = "MetroLabel24"
        Me.MetroLabel24.Size = New System.Drawing.Size(153, 25)
        Me.MetroLabel24.TabIndex = 21
        Me.MetroLabel24.Text = "Coordinates of C"
        Me.MetroLabel24.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel25
        '
        Me.MetroLabel25.AutoSize = True
        Me.MetroLabel25.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel25.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel25.Location = New System.Drawing.Point(124, 143)
        Me.MetroLabel25.Name = "MetroLabel25"
        Me.MetroLabel25.Size = New System.Drawing.Size(154, 25)
        Me.MetroLabel25.TabIndex = 20
        Me.MetroLabel25.Text = "Coordinates of B"
        Me.MetroLabel25.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel26
        '
        Me.MetroLabel26.AutoSize = True
        Me.MetroLabel26.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel26.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel26.Location = New System.Drawing.Point(124, 99)
        Me.MetroLabel26.Name = "MetroLabel26"
        Me.MetroLabel26.Size = New System.Drawing.Size(160, 25)
        Me.MetroLabel26.TabIndex = 19
        Me.MetroLabel26.Text = "Coordinates of A "
        Me.MetroLabel26.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel23
        '
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel23.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel23.Location = New System.Drawing.Point(3, 16)
        Me.MetroLabel23.Name = "MetroLabel23"
        Me.MetroLabel23.Size = New System.Drawing.Size(192, 25)
        Me.MetroLabel23.TabIndex = 18
        Me.MetroLabel23.Text = "Vertices of the Triangle"
        Me.MetroLabel23.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTabPage5
        '
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox45)
        Me.MetroTabPage5.Controls.Add(Me.MetroTile7)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox52)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox53)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox54)
        Me.MetroTabPage5.Controls.Add(Me.MetroLabel39)
        Me.MetroTabPage5.Controls.Add(Me.MetroLabel38)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox46)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox47)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox48)
        Me.MetroTabPage5.Controls.Add(Me.MetroLabel36)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox49)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox50)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox51)
        Me.MetroTabPage5.Controls.Add(Me.MetroLabel37)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox43)
        Me.MetroTabPage5.Controls.Add(Me.MetroTextBox44)
        Me.MetroTabPage5.Controls.Add(Me.MetroLabel35)
        Me.MetroTabPage5.Controls.Add(Me.MetroLabel34)
        Me.MetroTabPage5.HorizontalScrollbarBarColor = True
        Me.MetroTabPage5.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage5.HorizontalScrollbarSize = 10
        Me.MetroTabPage5.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage5.Name = "MetroTabPage5"
        Me.MetroTabPage5.Size = New System.Drawing.Size(752, 378)
        Me.MetroTabPage5.TabIndex = 4
        Me.MetroTabPage5.Text = "Foot of Perpendicular |"
        Me.MetroTabPage5.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage5.VerticalScrollbarBarColor = True
        Me.MetroTabPage5.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage5.VerticalScrollbarSize = 10
        '
        'MetroTextBox45
        '
        Me.MetroTextBox45.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox45.Lines = New String(-1) {}
        Me.MetroTextBox45.Location = New System.Drawing.Point(699, 111)
        Me.MetroTextBox45.MaxLength = 32767
        Me.MetroTextBox45.Name = "MetroTextBox45"
        Me.MetroTextBox45.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox45.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox45.SelectedText = ""
        Me.MetroTextBox45.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox45.TabIndex = 14
        Me.MetroTextBox45.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox45.UseSelectable = True
        '
        'MetroTile7
        '
        Me.MetroTile7.ActiveControl = Nothing
        Me.MetroTile7.Location = New System.Drawing.Point(163, 310)
        Me.MetroTile7.Name = "MetroTile7"
        Me.MetroTile7.Size = New System.Drawing.Size(90, 30)
        Me.MetroTile7.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile7.TabIndex = 42
        Me.MetroTile7.Text = "Calculate!"
        Me.MetroTile7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile7.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile7.UseSelectable = True
        '
        'MetroTextBox52
        '
        Me.MetroTextBox52.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox52.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox52.Lines = New String(-1) {}
        Me.MetroTextBox52.Location = New System.Drawing.Point(144, 270)
        Me.MetroTextBox52.MaxLength = 32767
        Me.MetroTextBox52.Name = "MetroTextBox52"
        Me.MetroTextBox52.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox52.ReadOnly = True
        Me.MetroTextBox52.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox52.SelectedText = ""
        Me.MetroTextBox52.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox52.TabIndex = 38
        Me.MetroTextBox52.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox52.UseSelectable = True
        '
        'MetroTextBox53
        '
        Me.MetroTextBox53.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox53.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox53.Lines = New String(-1) {}
        Me.MetroTextBox53.Location = New System.Drawing.Point(190, 270)
        Me.MetroTextBox53.MaxLength = 32767
        Me.MetroTextBox53.Name = "MetroTextBox53"
        Me.MetroTextBox53.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox53.ReadOnly = True
        Me.MetroTextBox53.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox53.SelectedText = ""
        Me.MetroTextBox53.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox53.TabIndex = 37
        Me.MetroTextBox53.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox53.UseSelectable = True
        '
        'MetroTextBox54
        '
        Me.MetroTextBox54.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox54.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox54.Lines = New String(-1) {}
        Me.MetroTextBox54.Location = New System.Drawing.Point(236, 270)
        Me.MetroTextBox54.MaxLength = 32767
        Me.MetroTextBox54.Name = "MetroTextBox54"
        Me.MetroTextBox54.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox54.ReadOnly = True
        Me.MetroTextBox54.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox54.SelectedText = ""
        Me.MetroTextBox54.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox54.TabIndex = 36
        Me.MetroTextBox54.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox54.UseSelectable = True
        '
        'MetroLabel39
        '
        Me.MetroLabel39.AutoSize = True
        Me.MetroLabel39.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel39.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel39.Location = New System.Drawing.Point(119, 242)
        Me.MetroLabel39.Name = "MetroLabel39"
        Me.MetroLabel39.Size = New System.Drawing.Size(195, 25)
        Me.MetroLabel39.TabIndex = 34
        Me.MetroLabel39.Text = "Foot of Perpendicular"
        Me.MetroLabel39.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel38
        '
        Me.MetroLabel38.AutoSize = True
        Me.MetroLabel38.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel38.Location = New System.Drawing.Point(3, 73)
        Me.MetroLabel38.Name = "MetroLabel38"
        Me.MetroLabel38.Size = New System.Drawing.Size(98, 19)
        Me.MetroLabel38.TabIndex = 33
        Me.MetroLabel38.Text = "Line Equation"
        Me.MetroLabel38.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox46
        '
        Me.MetroTextBox46.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox46.Lines = New String(-1) {}
        Me.MetroTextBox46.Location = New System.Drawing.Point(229, 131)
        Me.MetroTextBox46.MaxLength = 32767
        Me.MetroTextBox46.Name = "MetroTextBox46"
        Me.MetroTextBox46.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox46.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox46.SelectedText = ""
        Me.MetroTextBox46.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox46.TabIndex = 32
        Me.MetroTextBox46.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox46.UseSelectable = True
        '
        'MetroTextBox47
        '
        Me.MetroTextBox47.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox47.Lines = New String(-1) {}
        Me.MetroTextBox47.Location = New System.Drawing.Point(275, 131)
        Me.MetroTextBox47.MaxLength = 32767
        Me.MetroTextBox47.Name = "MetroTextBox47"
        Me.MetroTextBox47.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox47.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox47.SelectedText = ""
        Me.MetroTextBox47.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox47.TabIndex = 31
        Me.MetroTextBox47.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox47.UseSelectable = True
        '
        'MetroTextBox48
        '
        Me.MetroTextBox48.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox48.Lines = New String(-1) {}
        Me.MetroTextBox48.Location = New System.Drawing.Point(321, 131)
        Me.MetroTextBox48.MaxLength = 32767
        Me.MetroTextBox48.Name = "MetroTextBox48"
        Me.MetroTextBox48.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox48.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox48.SelectedText = ""
        Me.MetroTextBox48.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox48.TabIndex = 30
        Me.MetroTextBox48.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox48.UseSelectable = True
        '
        'MetroLabel36
        '
        Me.MetroLabel36.AutoSize = True
        Me.MetroLabel36.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel36.Location = New System.Drawing.Point(3, 131)
        Me.MetroLabel36.Name = "MetroLabel36"
        Me.MetroLabel36.Size = New System.Drawing.Size(130, 25)
        Me.MetroLabel36.TabIndex = 29
        Me.MetroLabel36.Text = "Direction Ratios"
        Me.MetroLabel36.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox49
        '
        Me.MetroTextBox49.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox49.Lines = New String(-1) {}
        Me.MetroTextBox49.Location = New System.Drawing.Point(229, 96)
        Me.MetroTextBox49.MaxLength = 32767
        Me.MetroTextBox49.Name = "MetroTextBox49"
        Me.MetroTextBox49.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox49.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox49.SelectedText = ""
        Me.MetroTextBox49.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox49.TabIndex = 28
        Me.MetroTextBox49.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox49.UseSelectable = True
        '
        'MetroTextBox50
        '
        Me.MetroTextBox50.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox50.Lines = New String(-1) {}
        Me.MetroTextBox50.Location = New System.Drawing.Point(275, 96)
        Me.MetroTextBox50.MaxLength = 32767
        Me.MetroTextBox50.Name = "MetroTextBox50"
        Me.MetroTextBox50.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox50.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox50.SelectedText = ""
        Me.MetroTextBox50.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox50.TabIndex = 27
        Me.MetroTextBox50.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox50.UseSelectable = True
        '
        'MetroTextBox51
        '
        Me.MetroTextBox51.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox51.Lines = New String(-1) {}
        Me.MetroTextBox51.Location = New System.Drawing.Point(321, 96)
        Me.MetroTextBox51.MaxLength = 32767
        Me.MetroTextBox51.Name = "MetroTextBox51"
        Me.MetroTextBox51.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox51.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox51.SelectedText = ""
        Me.MetroTextBox51.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox51.TabIndex = 26
        Me.MetroTextBox51.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox51.UseSelectable = True
        '
        'MetroLabel37
        '
        Me.MetroLabel37.AutoSize = True
        Me.MetroLabel37.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel37.Location = New System.Drawing.Point(3, 96)
        Me.MetroLabel37.Name = "MetroLabel37"
        Me.MetroLabel37.Size = New System.Drawing.Size(195, 25)
        Me.MetroLabel37.TabIndex = 25
        Me.MetroLabel37.Text = "Coordinates of the Point"
        Me.MetroLabel37.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox43
        '
        Me.MetroTextBox43.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox43.Lines = New String(-1) {}
        Me.MetroTextBox43.Location = New System.Drawing.Point(607, 111)
        Me.MetroTextBox43.MaxLength = 32767
        Me.MetroTextBox43.Name = "MetroTextBox43"
        Me.MetroTextBox43.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox43.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox43.SelectedText = ""
        Me.MetroTextBox43.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox43.TabIndex = 16
        Me.MetroTextBox43.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox43.UseSelectable = True
        '
        'MetroTextBox44
        '
        Me.MetroTextBox44.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox44.Lines = New String(-1) {}
        Me.MetroTextBox44.Location = New System.Drawing.Point(653, 111)
        Me.MetroTextBox44.MaxLength = 32767
        Me.MetroTextBox44.Name = "MetroTextBox44"
        Me.MetroTextBox44.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox44.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox44.SelectedText = ""
        Me.MetroTextBox44.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox44.TabIndex = 15
        Me.MetroTextBox44.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox44.UseSelectable = True
        '
        'MetroLabel35
        '
        Me.MetroLabel35.AutoSize = True
        Me.MetroLabel35.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel35.Location = New System.Drawing.Point(381, 111)
        Me.MetroLabel35.Name = "MetroLabel35"
        Me.MetroLabel35.Size = New System.Drawing.Size(195, 25)
        Me.MetroLabel35.TabIndex = 13
        Me.MetroLabel35.Text = "Coordinates of the Point"
        Me.MetroLabel35.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel34
        '
        Me.MetroLabel34.AutoSize = True
        Me.MetroLabel34.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel34.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel34.Location = New System.Drawing.Point(3, 14)
        Me.MetroLabel34.Name = "MetroLabel34"
        Me.MetroLabel34.Size = New System.Drawing.Size(325, 25)
        Me.MetroLabel34.TabIndex = 5
        Me.MetroLabel34.Text = "Foot of Perpendicular && Image of Point"
        Me.MetroLabel34.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTabPage6
        '
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox113)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox114)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox115)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel75)
        Me.MetroTabPage6.Controls.Add(Me.MetroTile17)
        Me.MetroTabPage6.Controls.Add(Me.MetroTile16)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel58)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox82)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox83)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox84)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox85)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel56)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel57)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel49)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox70)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox71)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox72)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel50)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox73)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox74)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox75)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel51)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel48)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel45)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox64)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox65)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox66)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel46)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox67)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox68)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox69)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel47)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel42)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox58)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox59)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox60)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel43)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox61)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox62)
        Me.MetroTabPage6.Controls.Add(Me.MetroTextBox63)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel44)
        Me.MetroTabPage6.Controls.Add(Me.MetroLabel41)
        Me.MetroTabPage6.HorizontalScrollbarBarColor = True
        Me.MetroTabPage6.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage6.HorizontalScrollbarSize = 10
        Me.MetroTabPage6.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage6.Name = "MetroTabPage6"
        Me.MetroTabPage6.Size = New System.Drawing.Size(752, 378)
        Me.MetroTabPage6.TabIndex = 5
        Me.MetroTabPage6.Text = "Intersection |"
        Me.MetroTabPage6.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage6.VerticalScrollbarBarColor = True
        Me.MetroTabPage6.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage6.VerticalScrollbarSize = 10
        '
        'MetroTextBox113
        '
        Me.MetroTextBox113.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox113.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox113.Lines = New String(-1) {}
        Me.MetroTextBox113.Location = New System.Drawing.Point(386, 331)
        Me.MetroTextBox113.MaxLength = 32767
        Me.MetroTextBox113.Name = "MetroTextBox113"
        Me.MetroTextBox113.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox113.ReadOnly = True
        Me.MetroTextBox113.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox113.SelectedText = ""
        Me.MetroTextBox113.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox113.TabIndex = 74
        Me.MetroTextBox113.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox113.UseSelectable = True
        '
        'MetroTextBox114
        '
        Me.MetroTextBox114.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox114.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox114.Lines = New String(-1) {}
        Me.MetroTextBox114.Location = New System.Drawing.Point(432, 331)
        Me.MetroTextBox114.MaxLength = 32767
        Me.MetroTextBox114.Name = "MetroTextBox114"
        Me.MetroTextBox114.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox114.ReadOnly = True
        Me.MetroTextBox114.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox114.SelectedText = ""
        Me.MetroTextBox114.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox114.TabIndex = 73
        Me.MetroTextBox114.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox114.UseSelectable = True
        '
        'MetroTextBox115
        '
        Me.MetroTextBox115.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox115.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox115.Lines = New String(-1) {}
        Me.MetroTextBox115.Location = New System.Drawing.Point(479, 331)
        Me.MetroTextBox115.MaxLength = 32767
        Me.MetroTextBox115.Name = "MetroTextBox115"
        Me.MetroTextBox115.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox115.ReadOnly = True
        Me.MetroTextBox115.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox115.SelectedText = ""
        Me.MetroTextBox115.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox115.TabIndex = 72
        Me.MetroTextBox115.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox115.UseSelectable = True
        '
        'MetroLabel75
        '
        Me.MetroLabel75.AutoSize = True
        Me.MetroLabel75.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel75.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel75.Location = New System.Drawing.Point(193, 331)
        Me.MetroLabel75.Name = "MetroLabel75"
        Me.MetroLabel75.Size = New System.Drawing.Size(186, 25)
        Me.MetroLabel75.TabIndex = 71
        Me.MetroLabel75.Text = "Point of Intersection"
        Me.MetroLabel75.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTile17
        '
        Me.MetroTile17.ActiveControl = Nothing
        Me.MetroTile17.Location = New System.Drawing.Point(612, 260)
        Me.MetroTile17.Name = "MetroTile17"
        Me.MetroTile17.Size = New System.Drawing.Size(132, 30)
        Me.MetroTile17.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile17.TabIndex = 70
        Me.MetroTile17.Text = "Check!"
        Me.MetroTile17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile17.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile17.UseSelectable = True
        '
        'MetroTile16
        '
        Me.MetroTile16.ActiveControl = Nothing
        Me.MetroTile16.Location = New System.Drawing.Point(229, 260)
        Me.MetroTile16.Name = "MetroTile16"
        Me.MetroTile16.Size = New System.Drawing.Size(132, 30)
        Me.MetroTile16.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile16.TabIndex = 69
        Me.MetroTile16.Text = "Check!"
        Me.MetroTile16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile16.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile16.UseSelectable = True
        '
        'MetroLabel58
        '
        Me.MetroLabel58.AutoSize = True
        Me.MetroLabel58.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel58.Location = New System.Drawing.Point(389, 165)
        Me.MetroLabel58.Name = "MetroLabel58"
        Me.MetroLabel58.Size = New System.Drawing.Size(108, 19)
        Me.MetroLabel58.TabIndex = 68
        Me.MetroLabel58.Text = "Plane Equation"
        Me.MetroLabel58.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox82
        '
        Me.MetroTextBox82.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox82.Lines = New String(-1) {}
        Me.MetroTextBox82.Location = New System.Drawing.Point(612, 219)
        Me.MetroTextBox82.MaxLength = 32767
        Me.MetroTextBox82.Name = "MetroTextBox82"
        Me.MetroTextBox82.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox82.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox82.SelectedText = ""
        Me.MetroTextBox82.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox82.TabIndex = 67
        Me.MetroTextBox82.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox82.UseSelectable = True
        '
        'MetroTextBox83
        '
        Me.MetroTextBox83.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox83.Lines = New String(-1) {}
        Me.MetroTextBox83.Location = New System.Drawing.Point(612, 184)
        Me.MetroTextBox83.MaxLength = 32767
        Me.MetroTextBox83.Name = "MetroTextBox83"
        Me.MetroTextBox83.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox83.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox83.SelectedText = ""
        Me.MetroTextBox83.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox83.TabIndex = 66
        Me.MetroTextBox83.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox83.UseSelectable = True
        '
        'MetroTextBox84
        '
        Me.MetroTextBox84.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox84.Lines = New String(-1) {}
        Me.MetroTextBox84.Location = New System.Drawing.Point(658, 184)
        Me.MetroTextBox84.MaxLength = 32767
        Me.MetroTextBox84.Name = "MetroTextBox84"
        Me.MetroTextBox84.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox84.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox84.SelectedText = ""
        Me.MetroTextBox84.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox84.TabIndex = 65
        Me.MetroTextBox84.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox84.UseSelectable = True
        '
        'MetroTextBox85
        '
        Me.MetroTextBox85.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox85.Lines = New String(-1) {}
        Me.MetroTextBox85.Location = New System.Drawing.Point(704, 184)
        Me.MetroTextBox85.MaxLength = 32767
        Me.MetroTextBox85.Name = "MetroTextBox85"
        Me.MetroTextBox85.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox85.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox85.SelectedText = ""
        Me.MetroTextBox85.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox85.TabIndex = 64
        Me.MetroTextBox85.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox85.UseSelectable = True
        '
        'MetroLabel56
        '
        Me.MetroLabel56.AutoSize = True
        Me.MetroLabel56.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel56.Location = New System.Drawing.Point(389, 219)
        Me.MetroLabel56.Name = "MetroLabel56"
        Me.MetroLabel56.Size = New System.Drawing.Size(79, 25)
        Me.MetroLabel56.TabIndex = 63
        Me.MetroLabel56.Text = "Constant"
        Me.MetroLabel56.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel57
        '
        Me.MetroLabel57.AutoSize = True
        Me.MetroLabel57.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel57.Location = New System.Drawing.Point(389, 184)
        Me.MetroLabel57.Name = "MetroLabel57"
        Me.MetroLabel57.Size = New System.Drawing.Size(126, 25)
        Me.MetroLabel57.TabIndex = 62
        Me.MetroLabel57.Text = "DR's of Normal"
        Me.MetroLabel57.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel49
        '
        Me.MetroLabel49.AutoSize = True
        Me.MetroLabel49.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel49.Location = New System.Drawing.Point(386, 59)
        Me.MetroLabel49.Name = "MetroLabel49"
        Me.MetroLabel49.Size = New System.Drawing.Size(98, 19)
        Me.MetroLabel49.TabIndex = 61
        Me.MetroLabel49.Text = "Line Equation"
        Me.MetroLabel49.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox70
        '
        Me.MetroTextBox70.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox70.Lines = New String(-1) {}
        Me.MetroTextBox70.Location = New System.Drawing.Point(612, 117)
        Me.MetroTextBox70.MaxLength = 32767
        Me.MetroTextBox70.Name = "MetroTextBox70"
        Me.MetroTextBox70.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox70.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox70.SelectedText = ""
        Me.MetroTextBox70.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox70.TabIndex = 60
        Me.MetroTextBox70.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox70.UseSelectable = True
        '
        'MetroTextBox71
        '
        Me.MetroTextBox71.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox71.Lines = New String(-1) {}
        Me.MetroTextBox71.Location = New System.Drawing.Point(658, 117)
        Me.MetroTextBox71.MaxLength = 32767
        Me.MetroTextBox71.Name = "MetroTextBox71"
        Me.MetroTextBox71.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox71.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox71.SelectedText = ""
        Me.MetroTextBox71.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox71.TabIndex = 59
        Me.MetroTextBox71.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox71.UseSelectable = True
        '
        'MetroTextBox72
        '
        Me.MetroTextBox72.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox72.Lines = New String(-1) {}
        Me.MetroTextBox72.Location = New System.Drawing.Point(704, 117)
        Me.MetroTextBox72.MaxLength = 32767
        Me.MetroTextBox72.Name = "MetroTextBox72"
        Me.MetroTextBox72.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox72.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox72.SelectedText = ""
        Me.MetroTextBox72.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox72.TabIndex = 58
        Me.MetroTextBox72.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox72.UseSelectable = True
        '
        'MetroLabel50
        '
        Me.MetroLabel50.AutoSize = True
        Me.MetroLabel50.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel50.Location = New System.Drawing.Point(386, 117)
        Me.MetroLabel50.Name = "MetroLabel50"
        Me.MetroLabel50.Size = New System.Drawing.Size(130, 25)
        Me.MetroLabel50.TabIndex = 57
        Me.MetroLabel50.Text = "Direction Ratios"
        Me.MetroLabel50.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox73
        '
        Me.MetroTextBox73.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox73.Lines = New String(-1) {}
        Me.MetroTextBox73.Location = New System.Drawing.Point(612, 82)
        Me.MetroTextBox73.MaxLength = 32767
        Me.MetroTextBox73.Name = "MetroTextBox73"
        Me.MetroTextBox73.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox73.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox73.SelectedText = ""
        Me.MetroTextBox73.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox73.TabIndex = 56
        Me.MetroTextBox73.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox73.UseSelectable = True
        '
        'MetroTextBox74
        '
        Me.MetroTextBox74.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox74.Lines = New String(-1) {}
        Me.MetroTextBox74.Location = New System.Drawing.Point(658, 82)
        Me.MetroTextBox74.MaxLength = 32767
        Me.MetroTextBox74.Name = "MetroTextBox74"
        Me.MetroTextBox74.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox74.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox74.SelectedText = ""
        Me.MetroTextBox74.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox74.TabIndex = 55
        Me.MetroTextBox74.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox74.UseSelectable = True
        '
        'MetroTextBox75
        '
        Me.MetroTextBox75.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox75.Lines = New String(-1) {}
        Me.MetroTextBox75.Location = New System.Drawing.Point(704, 82)
        Me.MetroTextBox75.MaxLength = 32767
        Me.MetroTextBox75.Name = "MetroTextBox75"
        Me.MetroTextBox75.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox75.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox75.SelectedText = ""
        Me.MetroTextBox75.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox75.TabIndex = 54
        Me.MetroTextBox75.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox75.UseSelectable = True
        '
        'MetroLabel51
        '
        Me.MetroLabel51.AutoSize = True
        Me.MetroLabel51.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel51.Location = New System.Drawing.Point(386, 82)
        Me.MetroLabel51.Name = "MetroLabel51"
        Me.MetroLabel51.Size = New System.Drawing.Size(195, 25)
        Me.MetroLabel51.TabIndex = 53
        Me.MetroLabel51.Text = "Coordinates of the Point"
        Me.MetroLabel51.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel48
        '
        Me.MetroLabel48.AutoSize = True
        Me.MetroLabel48.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel48.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel48.Location = New System.Drawing.Point(386, 15)
        Me.MetroLabel48.Name = "MetroLabel48"
        Me.MetroLabel48.Size = New System.Drawing.Size(258, 25)
        Me.MetroLabel48.TabIndex = 52
        Me.MetroLabel48.Text = "Intersection of a Line and Plane"
        Me.MetroLabel48.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel45
        '
        Me.MetroLabel45.AutoSize = True
        Me.MetroLabel45.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel45.Location = New System.Drawing.Point(3, 161)
        Me.MetroLabel45.Name = "MetroLabel45"
        Me.MetroLabel45.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel45.TabIndex = 51
        Me.MetroLabel45.Text = "Line Equation 2"
        Me.MetroLabel45.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox64
        '
        Me.MetroTextBox64.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox64.Lines = New String(-1) {}
        Me.MetroTextBox64.Location = New System.Drawing.Point(229, 219)
        Me.MetroTextBox64.MaxLength = 32767
        Me.MetroTextBox64.Name = "MetroTextBox64"
        Me.MetroTextBox64.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox64.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox64.SelectedText = ""
        Me.MetroTextBox64.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox64.TabIndex = 50
        Me.MetroTextBox64.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox64.UseSelectable = True
        '
        'MetroTextBox65
        '
        Me.MetroTextBox65.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox65.Lines = New String(-1) {}
        Me.MetroTextBox65.Location = New System.Drawing.Point(275, 219)
        Me.MetroTextBox65.MaxLength = 32767
        Me.MetroTextBox65.Name = "MetroTextBox65"
        Me.MetroTextBox65.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox65.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox65.SelectedText = ""
        Me.MetroTextBox65.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox65.TabIndex = 49
        Me.MetroTextBox65.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox65.UseSelectable = True
        '
        'MetroTextBox66
        '
        Me.MetroTextBox66.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox66.Lines = New String(-1) {}
        Me.MetroTextBox66.Location = New System.Drawing.Point(321, 219)
        Me.MetroTextBox66.MaxLength = 32767
        Me.MetroTextBox66.Name = "MetroTextBox66"
        Me.MetroTextBox66.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox66.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox66.SelectedText = ""
        Me.MetroTextBox66.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox66.TabIndex = 48
        Me.MetroTextBox66.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox66.UseSelectable = True
        '
        'MetroLabel46
        '
        Me.MetroLabel46.AutoSize = True
        Me.MetroLabel46.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel46.Location = New System.Drawing.Point(3, 219)
        Me.MetroLabel46.Name = "MetroLabel46"
        Me.MetroLabel46.Size = New System.Drawing.Size(130, 25)
        Me.MetroLabel46.TabIndex = 47
        Me.MetroLabel46.Text = "Direction Ratios"
        Me.MetroLabel46.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox67
        '
        Me.MetroTextBox67.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox67.Lines = New String(-1) {}
        Me.MetroTextBox67.Location = New System.Drawing.Point(229, 184)
        Me.MetroTextBox67.MaxLength = 32767
        Me.MetroTextBox67.Name = "MetroTextBox67"
        Me.MetroTextBox67.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox67.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox67.SelectedText = ""
        Me.MetroTextBox67.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox67.TabIndex = 46
        Me.MetroTextBox67.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox67.UseSelectable = True
        '
        'MetroTextBox68
        '
        Me.MetroTextBox68.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox68.Lines = New String(-1) {}
        Me.MetroTextBox68.Location = New System.Drawing.Point(275, 184)
        Me.MetroTextBox68.MaxLength = 32767
        Me.MetroTextBox68.Name = "MetroTextBox68"
        Me.MetroTextBox68.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox68.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox68.SelectedText = ""
        Me.MetroTextBox68.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox68.TabIndex = 45
        Me.MetroTextBox68.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox68.UseSelectable = True
        '
        'MetroTextBox69
        '
        Me.MetroTextBox69.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox69.Lines = New String(-1) {}
        Me.MetroTextBox69.Location = New System.Drawing.Point(321, 184)
        Me.MetroTextBox69.MaxLength = 32767
        Me.MetroTextBox69.Name = "MetroTextBox69"
        Me.MetroTextBox69.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox69.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox69.SelectedText = ""
        Me.MetroTextBox69.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox69.TabIndex = 44
        Me.MetroTextBox69.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox69.UseSelectable = True
        '
        'MetroLabel47
        '
        Me.MetroLabel47.AutoSize = True
        Me.MetroLabel47.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel47.Location = New System.Drawing.Point(3, 184)
        Me.MetroLabel47.Name = "MetroLabel47"
        Me.MetroLabel47.Size = New System.Drawing.Size(195, 25)
        Me.MetroLabel47.TabIndex = 43
        Me.MetroLabel47.Text = "Coordinates of the Point"
        Me.MetroLabel47.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel42
        '
        Me.MetroLabel42.AutoSize = True
        Me.MetroLabel42.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel42.Location = New System.Drawing.Point(3, 59)
        Me.MetroLabel42.Name = "MetroLabel42"
        Me.MetroLabel42.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel42.TabIndex = 42
        Me.MetroLabel42.Text = "Line Equation 1"
        Me.MetroLabel42.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox58
        '
        Me.MetroTextBox58.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox58.Lines = New String(-1) {}
        Me.MetroTextBox58.Location = New System.Drawing.Point(229, 117)
        Me.MetroTextBox58.MaxLength = 32767
        Me.MetroTextBox58.Name = "MetroTextBox58"
        Me.MetroTextBox58.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox58.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox58.SelectedText = ""
        Me.MetroTextBox58.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox58.TabIndex = 41
        Me.MetroTextBox58.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox58.UseSelectable = True
        '
        'MetroTextBox59
        '
        Me.MetroTextBox59.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox59.Lines = New String(-1) {}
        Me.MetroTextBox59.Location = New System.Drawing.Point(275, 117)
        Me.MetroTextBox59.MaxLength = 32767
        Me.MetroTextBox59.Name = "MetroTextBox59"
        Me.MetroTextBox59.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox59.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox59.SelectedText = ""
        Me.MetroTextBox59.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox59.TabIndex = 40
        Me.MetroTextBox59.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox59.UseSelectable = True
        '
        'MetroTextBox60
        '
        Me.MetroTextBox60.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox60.Lines = New String(-1) {}
        Me.MetroTextBox60.Location = New System.Drawing.Point(321, 117)
        Me.MetroTextBox60.MaxLength = 32767
        Me.MetroTextBox60.Name = "MetroTextBox60"
        Me.MetroTextBox60.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox60.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox60.SelectedText = ""
        Me.MetroTextBox60.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox60.TabIndex = 39
        Me.MetroTextBox60.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox60.UseSelectable = True
        '
        'MetroLabel43
        '
        Me.MetroLabel43.AutoSize = True
        Me.MetroLabel43.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel43.Location = New System.Drawing.Point(3, 117)
        Me.MetroLabel43.Name = "MetroLabel43"
        Me.MetroLabel43.Size = New System.Drawing.Size(130, 25)
        Me.MetroLabel43.TabIndex = 38
        Me.MetroLabel43.Text = "Direction Ratios"
        Me.MetroLabel43.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox61
        '
        Me.MetroTextBox61.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox61.Lines = New String(-1) {}
        Me.MetroTextBox61.Location = New System.Drawing.Point(229, 82)
        Me.MetroTextBox61.MaxLength = 32767
        Me.MetroTextBox61.Name = "MetroTextBox61"
        Me.MetroTextBox61.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox61.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox61.SelectedText = ""
        Me.MetroTextBox61.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox61.TabIndex = 37
        Me.MetroTextBox61.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox61.UseSelectable = True
        '
        'MetroTextBox62
        '
        Me.MetroTextBox62.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox62.Lines = New String(-1) {}
        Me.MetroTextBox62.Location = New System.Drawing.Point(275, 82)
        Me.MetroTextBox62.MaxLength = 32767
        Me.MetroTextBox62.Name = "MetroTextBox62"
        Me.MetroTextBox62.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox62.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox62.SelectedText = ""
        Me.MetroTextBox62.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox62.TabIndex = 36
        Me.MetroTextBox62.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox62.UseSelectable = True
        '
        'MetroTextBox63
        '
        Me.MetroTextBox63.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox63.Lines = New String(-1) {}
        Me.MetroTextBox63.Location = New System.Drawing.Point(321, 82)
        Me.MetroTextBox63.MaxLength = 32767
        Me.MetroTextBox63.Name = "MetroTextBox63"
        Me.MetroTextBox63.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox63.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox63.SelectedText = ""
        Me.MetroTextBox63.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox63.TabIndex = 35
        Me.MetroTextBox63.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox63.UseSelectable = True
        '
        'MetroLabel44
        '
        Me.MetroLabel44.AutoSize = True
        Me.MetroLabel44.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel44.Location = New System.Drawing.Point(3, 82)
        Me.MetroLabel44.Name = "MetroLabel44"
        Me.MetroLabel44.Size = New System.Drawing.Size(195, 25)
        Me.MetroLabel44.TabIndex = 34
        Me.MetroLabel44.Text = "Coordinates of the Point"
        Me.MetroLabel44.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel41
        '
        Me.MetroLabel41.AutoSize = True
        Me.MetroLabel41.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel41.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel41.Location = New System.Drawing.Point(3, 15)
        Me.MetroLabel41.Name = "MetroLabel41"
        Me.MetroLabel41.Size = New System.Drawing.Size(208, 25)
        Me.MetroLabel41.TabIndex = 4
        Me.MetroLabel41.Text = "Intersection of Two Lines"
        Me.MetroLabel41.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTabPage7
        '
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox112)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel74)
        Me.MetroTabPage7.Controls.Add(Me.MetroTile15)
        Me.MetroTabPage7.Controls.Add(Me.MetroTile13)
        Me.MetroTabPage7.Controls.Add(Me.MetroTile12)
        Me.MetroTabPage7.Controls.Add(Me.MetroTile11)
        Me.MetroTabPage7.Controls.Add(Me.MetroTile10)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel71)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox108)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox109)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox110)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox111)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel72)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel73)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel68)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox104)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox105)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox106)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox107)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel69)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel70)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel63)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel64)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel62)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox92)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox93)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox94)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox95)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox96)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox97)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel65)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox98)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox99)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox100)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel66)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox101)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox102)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox103)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel67)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox89)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox90)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox91)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel61)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox86)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox87)
        Me.MetroTabPage7.Controls.Add(Me.MetroTextBox88)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel60)
        Me.MetroTabPage7.Controls.Add(Me.MetroLabel59)
        Me.MetroTabPage7.HorizontalScrollbarBarColor = True
        Me.MetroTabPage7.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage7.HorizontalScrollbarSize = 10
        Me.MetroTabPage7.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage7.Name = "MetroTabPage7"
        Me.MetroTabPage7.Size = New System.Drawing.Size(752, 378)
        Me.MetroTabPage7.TabIndex = 6
        Me.MetroTabPage7.Text = "Distances"
        Me.MetroTabPage7.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabPage7.VerticalScrollbarBarColor = True
        Me.MetroTabPage7.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage7.VerticalScrollbarSize = 10
        '
        'MetroTextBox112
        '
        Me.MetroTextBox112.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox112.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox112.Lines = New String(-1) {}
        Me.MetroTextBox112.Location = New System.Drawing.Point(621, 284)
        Me.MetroTextBox112.MaxLength = 32767
        Me.MetroTextBox112.Name = "MetroTextBox112"
        Me.MetroTextBox112.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox112.ReadOnly = True
        Me.MetroTextBox112.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox112.SelectedText = ""
        Me.MetroTextBox112.Size = New System.Drawing.Size(105, 25)
        Me.MetroTextBox112.TabIndex = 111
        Me.MetroTextBox112.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox112.UseSelectable = True
        '
        'MetroLabel74
        '
        Me.MetroLabel74.AutoSize = True
        Me.MetroLabel74.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel74.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel74.Location = New System.Drawing.Point(631, 256)
        Me.MetroLabel74.Name = "MetroLabel74"
        Me.MetroLabel74.Size = New System.Drawing.Size(85, 25)
        Me.MetroLabel74.TabIndex = 110
        Me.MetroLabel74.Text = "Distance"
        Me.MetroLabel74.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTile15
        '
        Me.MetroTile15.ActiveControl = Nothing
        Me.MetroTile15.Location = New System.Drawing.Point(186, 330)
        Me.MetroTile15.Name = "MetroTile15"
        Me.MetroTile15.Size = New System.Drawing.Size(150, 30)
        Me.MetroTile15.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile15.TabIndex = 109
        Me.MetroTile15.Text = "Plane 1 -> Plane 2"
        Me.MetroTile15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile15.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile15.UseSelectable = True
        '
        'MetroTile13
        '
        Me.MetroTile13.ActiveControl = Nothing
        Me.MetroTile13.Location = New System.Drawing.Point(3, 330)
        Me.MetroTile13.Name = "MetroTile13"
        Me.MetroTile13.Size = New System.Drawing.Size(150, 30)
        Me.MetroTile13.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile13.TabIndex = 107
        Me.MetroTile13.Text = "Line 1 -> Line 2"
        Me.MetroTile13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile13.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile13.UseSelectable = True
        '
        'MetroTile12
        '
        Me.MetroTile12.ActiveControl = Nothing
        Me.MetroTile12.Location = New System.Drawing.Point(367, 279)
        Me.MetroTile12.Name = "MetroTile12"
        Me.MetroTile12.Size = New System.Drawing.Size(210, 30)
        Me.MetroTile12.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile12.TabIndex = 106
        Me.MetroTile12.Text = "Point A -> Plane 1"
        Me.MetroTile12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile12.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile12.UseSelectable = True
        '
        'MetroTile11
        '
        Me.MetroTile11.ActiveControl = Nothing
        Me.MetroTile11.Location = New System.Drawing.Point(186, 279)
        Me.MetroTile11.Name = "MetroTile11"
        Me.MetroTile11.Size = New System.Drawing.Size(150, 30)
        Me.MetroTile11.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile11.TabIndex = 105
        Me.MetroTile11.Text = "Point A -> Line 1"
        Me.MetroTile11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile11.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile11.UseSelectable = True
        '
        'MetroTile10
        '
        Me.MetroTile10.ActiveControl = Nothing
        Me.MetroTile10.Location = New System.Drawing.Point(3, 279)
        Me.MetroTile10.Name = "MetroTile10"
        Me.MetroTile10.Size = New System.Drawing.Size(150, 30)
        Me.MetroTile10.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTile10.TabIndex = 104
        Me.MetroTile10.Text = "Point A -> Point B"
        Me.MetroTile10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile10.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        Me.MetroTile10.UseSelectable = True
        '
        'MetroLabel71
        '
        Me.MetroLabel71.AutoSize = True
        Me.MetroLabel71.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel71.Location = New System.Drawing.Point(487, 163)
        Me.MetroLabel71.Name = "MetroLabel71"
        Me.MetroLabel71.Size = New System.Drawing.Size(120, 19)
        Me.MetroLabel71.TabIndex = 103
        Me.MetroLabel71.Text = "Plane Equation 2"
        Me.MetroLabel71.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox108
        '
        Me.MetroTextBox108.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox108.Lines = New String(-1) {}
        Me.MetroTextBox108.Location = New System.Drawing.Point(594, 220)
        Me.MetroTextBox108.MaxLength = 32767
        Me.MetroTextBox108.Name = "MetroTextBox108"
        Me.MetroTextBox108.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox108.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox108.SelectedText = ""
        Me.MetroTextBox108.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox108.TabIndex = 102
        Me.MetroTextBox108.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox108.UseSelectable = True
        '
        'MetroTextBox109
        '
        Me.MetroTextBox109.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox109.Lines = New String(-1) {}
        Me.MetroTextBox109.Location = New System.Drawing.Point(594, 185)
        Me.MetroTextBox109.MaxLength = 32767
        Me.MetroTextBox109.Name = "MetroTextBox109"
        Me.MetroTextBox109.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox109.ReadOnly = True
        Me.MetroTextBox109.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox109.SelectedText = ""
        Me.MetroTextBox109.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox109.TabIndex = 101
        Me.MetroTextBox109.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox109.UseSelectable = True
        '
        'MetroTextBox110
        '
        Me.MetroTextBox110.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox110.Lines = New String(-1) {}
        Me.MetroTextBox110.Location = New System.Drawing.Point(640, 185)
        Me.MetroTextBox110.MaxLength = 32767
        Me.MetroTextBox110.Name = "MetroTextBox110"
        Me.MetroTextBox110.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox110.ReadOnly = True
        Me.MetroTextBox110.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox110.SelectedText = ""
        Me.MetroTextBox110.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox110.TabIndex = 100
        Me.MetroTextBox110.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox110.UseSelectable = True
        '
        'MetroTextBox111
        '
        Me.MetroTextBox111.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox111.Lines = New String(-1) {}
        Me.MetroTextBox111.Location = New System.Drawing.Point(686, 185)
        Me.MetroTextBox111.MaxLength = 32767
        Me.MetroTextBox111.Name = "MetroTextBox111"
        Me.MetroTextBox111.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox111.ReadOnly = True
        Me.MetroTextBox111.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox111.SelectedText = ""
        Me.MetroTextBox111.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox111.TabIndex = 99
        Me.MetroTextBox111.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox111.UseSelectable = True
        '
        'MetroLabel72
        '
        Me.MetroLabel72.AutoSize = True
        Me.MetroLabel72.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel72.Location = New System.Drawing.Point(487, 221)
        Me.MetroLabel72.Name = "MetroLabel72"
        Me.MetroLabel72.Size = New System.Drawing.Size(17, 19)
        Me.MetroLabel72.TabIndex = 98
        Me.MetroLabel72.Text = "d"
        Me.MetroLabel72.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel73
        '
        Me.MetroLabel73.AutoSize = True
        Me.MetroLabel73.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel73.Location = New System.Drawing.Point(487, 185)
        Me.MetroLabel73.Name = "MetroLabel73"
        Me.MetroLabel73.Size = New System.Drawing.Size(101, 19)
        Me.MetroLabel73.TabIndex = 97
        Me.MetroLabel73.Text = "DR's of Normal"
        Me.MetroLabel73.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel68
        '
        Me.MetroLabel68.AutoSize = True
        Me.MetroLabel68.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel68.Location = New System.Drawing.Point(487, 57)
        Me.MetroLabel68.Name = "MetroLabel68"
        Me.MetroLabel68.Size = New System.Drawing.Size(120, 19)
        Me.MetroLabel68.TabIndex = 96
        Me.MetroLabel68.Text = "Plane Equation 1"
        Me.MetroLabel68.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox104
        '
        Me.MetroTextBox104.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox104.Lines = New String(-1) {}
        Me.MetroTextBox104.Location = New System.Drawing.Point(594, 114)
        Me.MetroTextBox104.MaxLength = 32767
        Me.MetroTextBox104.Name = "MetroTextBox104"
        Me.MetroTextBox104.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox104.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox104.SelectedText = ""
        Me.MetroTextBox104.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox104.TabIndex = 95
        Me.MetroTextBox104.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox104.UseSelectable = True
        '
        'MetroTextBox105
        '
        Me.MetroTextBox105.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox105.Lines = New String(-1) {}
        Me.MetroTextBox105.Location = New System.Drawing.Point(594, 79)
        Me.MetroTextBox105.MaxLength = 32767
        Me.MetroTextBox105.Name = "MetroTextBox105"
        Me.MetroTextBox105.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox105.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox105.SelectedText = ""
        Me.MetroTextBox105.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox105.TabIndex = 94
        Me.MetroTextBox105.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox105.UseSelectable = True
        '
        'MetroTextBox106
        '
        Me.MetroTextBox106.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox106.Lines = New String(-1) {}
        Me.MetroTextBox106.Location = New System.Drawing.Point(640, 79)
        Me.MetroTextBox106.MaxLength = 32767
        Me.MetroTextBox106.Name = "MetroTextBox106"
        Me.MetroTextBox106.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox106.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox106.SelectedText = ""
        Me.MetroTextBox106.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox106.TabIndex = 93
        Me.MetroTextBox106.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox106.UseSelectable = True
        '
        'MetroTextBox107
        '
        Me.MetroTextBox107.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox107.Lines = New String(-1) {}
        Me.MetroTextBox107.Location = New System.Drawing.Point(686, 79)
        Me.MetroTextBox107.MaxLength = 32767
        Me.MetroTextBox107.Name = "MetroTextBox107"
        Me.MetroTextBox107.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox107.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox107.SelectedText = ""
        Me.MetroTextBox107.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox107.TabIndex = 92
        Me.MetroTextBox107.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox107.UseSelectable = True
        '
        'MetroLabel69
        '
        Me.MetroLabel69.AutoSize = True
        Me.MetroLabel69.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel69.Location = New System.Drawing.Point(487, 115)
        Me.MetroLabel69.Name = "MetroLabel69"
        Me.MetroLabel69.Size = New System.Drawing.Size(17, 19)
        Me.MetroLabel69.TabIndex = 91
        Me.MetroLabel69.Text = "d"
        Me.MetroLabel69.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel70
        '
        Me.MetroLabel70.AutoSize = True
        Me.MetroLabel70.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel70.Location = New System.Drawing.Point(487, 79)
        Me.MetroLabel70.Name = "MetroLabel70"
        Me.MetroLabel70.Size = New System.Drawing.Size(101, 19)
        Me.MetroLabel70.TabIndex = 90
        Me.MetroLabel70.Text = "DR's of Normal"
        Me.MetroLabel70.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel63
        '
        Me.MetroLabel63.AutoSize = True
        Me.MetroLabel63.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel63.Location = New System.Drawing.Point(161, 217)
        Me.MetroLabel63.Name = "MetroLabel63"
        Me.MetroLabel63.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel63.TabIndex = 89
        Me.MetroLabel63.Text = "Direction Ratios"
        Me.MetroLabel63.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel64
        '
        Me.MetroLabel64.AutoSize = True
        Me.MetroLabel64.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel64.Location = New System.Drawing.Point(161, 182)
        Me.MetroLabel64.Name = "MetroLabel64"
        Me.MetroLabel64.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel64.TabIndex = 88
        Me.MetroLabel64.Text = "Coordinates of the Point"
        Me.MetroLabel64.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel62
        '
        Me.MetroLabel62.AutoSize = True
        Me.MetroLabel62.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel62.Location = New System.Drawing.Point(161, 163)
        Me.MetroLabel62.Name = "MetroLabel62"
        Me.MetroLabel62.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel62.TabIndex = 87
        Me.MetroLabel62.Text = "Line Equation 2"
        Me.MetroLabel62.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox92
        '
        Me.MetroTextBox92.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox92.Lines = New String(-1) {}
        Me.MetroTextBox92.Location = New System.Drawing.Point(339, 217)
        Me.MetroTextBox92.MaxLength = 32767
        Me.MetroTextBox92.Name = "MetroTextBox92"
        Me.MetroTextBox92.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox92.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox92.SelectedText = ""
        Me.MetroTextBox92.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox92.TabIndex = 86
        Me.MetroTextBox92.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox92.UseSelectable = True
        '
        'MetroTextBox93
        '
        Me.MetroTextBox93.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox93.Lines = New String(-1) {}
        Me.MetroTextBox93.Location = New System.Drawing.Point(385, 217)
        Me.MetroTextBox93.MaxLength = 32767
        Me.MetroTextBox93.Name = "MetroTextBox93"
        Me.MetroTextBox93.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox93.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox93.SelectedText = ""
        Me.MetroTextBox93.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox93.TabIndex = 85
        Me.MetroTextBox93.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox93.UseSelectable = True
        '
        'MetroTextBox94
        '
        Me.MetroTextBox94.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox94.Lines = New String(-1) {}
        Me.MetroTextBox94.Location = New System.Drawing.Point(431, 217)
        Me.MetroTextBox94.MaxLength = 32767
        Me.MetroTextBox94.Name = "MetroTextBox94"
        Me.MetroTextBox94.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox94.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox94.SelectedText = ""
        Me.MetroTextBox94.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox94.TabIndex = 84
        Me.MetroTextBox94.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox94.UseSelectable = True
        '
        'MetroTextBox95
        '
        Me.MetroTextBox95.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox95.Lines = New String(-1) {}
        Me.MetroTextBox95.Location = New System.Drawing.Point(339, 182)
        Me.MetroTextBox95.MaxLength = 32767
        Me.MetroTextBox95.Name = "MetroTextBox95"
        Me.MetroTextBox95.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox95.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox95.SelectedText = ""
        Me.MetroTextBox95.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox95.TabIndex = 82
        Me.MetroTextBox95.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox95.UseSelectable = True
        '
        'MetroTextBox96
        '
        Me.MetroTextBox96.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox96.Lines = New String(-1) {}
        Me.MetroTextBox96.Location = New System.Drawing.Point(385, 182)
        Me.MetroTextBox96.MaxLength = 32767
        Me.MetroTextBox96.Name = "MetroTextBox96"
        Me.MetroTextBox96.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox96.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox96.SelectedText = ""
        Me.MetroTextBox96.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox96.TabIndex = 81
        Me.MetroTextBox96.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox96.UseSelectable = True
        '
        'MetroTextBox97
        '
        Me.MetroTextBox97.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox97.Lines = New String(-1) {}
        Me.MetroTextBox97.Location = New System.Drawing.Point(431, 182)
        Me.MetroTextBox97.MaxLength = 32767
        Me.MetroTextBox97.Name = "MetroTextBox97"
        Me.MetroTextBox97.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox97.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox97.SelectedText = ""
        Me.MetroTextBox97.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox97.TabIndex = 80
        Me.MetroTextBox97.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox97.UseSelectable = True
        '
        'MetroLabel65
        '
        Me.MetroLabel65.AutoSize = True
        Me.MetroLabel65.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel65.Location = New System.Drawing.Point(161, 57)
        Me.MetroLabel65.Name = "MetroLabel65"
        Me.MetroLabel65.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel65.TabIndex = 78
        Me.MetroLabel65.Text = "Line Equation 1"
        Me.MetroLabel65.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox98
        '
        Me.MetroTextBox98.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox98.Lines = New String(-1) {}
        Me.MetroTextBox98.Location = New System.Drawing.Point(339, 115)
        Me.MetroTextBox98.MaxLength = 32767
        Me.MetroTextBox98.Name = "MetroTextBox98"
        Me.MetroTextBox98.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox98.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox98.SelectedText = ""
        Me.MetroTextBox98.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox98.TabIndex = 77
        Me.MetroTextBox98.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox98.UseSelectable = True
        '
        'MetroTextBox99
        '
        Me.MetroTextBox99.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox99.Lines = New String(-1) {}
        Me.MetroTextBox99.Location = New System.Drawing.Point(385, 115)
        Me.MetroTextBox99.MaxLength = 32767
        Me.MetroTextBox99.Name = "MetroTextBox99"
        Me.MetroTextBox99.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox99.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox99.SelectedText = ""
        Me.MetroTextBox99.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox99.TabIndex = 76
        Me.MetroTextBox99.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox99.UseSelectable = True
        '
        'MetroTextBox100
        '
        Me.MetroTextBox100.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox100.Lines = New String(-1) {}
        Me.MetroTextBox100.Location = New System.Drawing.Point(431, 115)
        Me.MetroTextBox100.MaxLength = 32767
        Me.MetroTextBox100.Name = "MetroTextBox100"
        Me.MetroTextBox100.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox100.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox100.SelectedText = ""
        Me.MetroTextBox100.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox100.TabIndex = 75
        Me.MetroTextBox100.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox100.UseSelectable = True
        '
        'MetroLabel66
        '
        Me.MetroLabel66.AutoSize = True
        Me.MetroLabel66.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel66.Location = New System.Drawing.Point(161, 115)
        Me.MetroLabel66.Name = "MetroLabel66"
        Me.MetroLabel66.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel66.TabIndex = 74
        Me.MetroLabel66.Text = "Direction Ratios"
        Me.MetroLabel66.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox101
        '
        Me.MetroTextBox101.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox101.Lines = New String(-1) {}
        Me.MetroTextBox101.Location = New System.Drawing.Point(339, 79)
        Me.MetroTextBox101.MaxLength = 32767
        Me.MetroTextBox101.Name = "MetroTextBox101"
        Me.MetroTextBox101.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox101.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox101.SelectedText = ""
        Me.MetroTextBox101.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox101.TabIndex = 73
        Me.MetroTextBox101.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox101.UseSelectable = True
        '
        'MetroTextBox102
        '
        Me.MetroTextBox102.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox102.Lines = New String(-1) {}
        Me.MetroTextBox102.Location = New System.Drawing.Point(385, 79)
        Me.MetroTextBox102.MaxLength = 32767
        Me.MetroTextBox102.Name = "MetroTextBox102"
        Me.MetroTextBox102.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox102.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox102.SelectedText = ""
        Me.MetroTextBox102.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox102.TabIndex = 72
        Me.MetroTextBox102.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox102.UseSelectable = True
        '
        'MetroTextBox103
        '
        Me.MetroTextBox103.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox103.Lines = New String(-1) {}
        Me.MetroTextBox103.Location = New System.Drawing.Point(431, 79)
        Me.MetroTextBox103.MaxLength = 32767
        Me.MetroTextBox103.Name = "MetroTextBox103"
        Me.MetroTextBox103.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox103.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox103.SelectedText = ""
        Me.MetroTextBox103.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox103.TabIndex = 71
        Me.MetroTextBox103.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox103.UseSelectable = True
        '
        'MetroLabel67
        '
        Me.MetroLabel67.AutoSize = True
        Me.MetroLabel67.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel67.Location = New System.Drawing.Point(161, 79)
        Me.MetroLabel67.Name = "MetroLabel67"
        Me.MetroLabel67.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel67.TabIndex = 70
        Me.MetroLabel67.Text = "Coordinates of the Point"
        Me.MetroLabel67.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox89
        '
        Me.MetroTextBox89.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox89.Lines = New String(-1) {}
        Me.MetroTextBox89.Location = New System.Drawing.Point(3, 182)
        Me.MetroTextBox89.MaxLength = 32767
        Me.MetroTextBox89.Name = "MetroTextBox89"
        Me.MetroTextBox89.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox89.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox89.SelectedText = ""
        Me.MetroTextBox89.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox89.TabIndex = 69
        Me.MetroTextBox89.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox89.UseSelectable = True
        '
        'MetroTextBox90
        '
        Me.MetroTextBox90.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox90.Lines = New String(-1) {}
        Me.MetroTextBox90.Location = New System.Drawing.Point(49, 182)
        Me.MetroTextBox90.MaxLength = 32767
        Me.MetroTextBox90.Name = "MetroTextBox90"
        Me.MetroTextBox90.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox90.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox90.SelectedText = ""
        Me.MetroTextBox90.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox90.TabIndex = 68
        Me.MetroTextBox90.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox90.UseSelectable = True
        '
        'MetroTextBox91
        '
        Me.MetroTextBox91.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox91.Lines = New String(-1) {}
        Me.MetroTextBox91.Location = New System.Drawing.Point(95, 182)
        Me.MetroTextBox91.MaxLength = 32767
        Me.MetroTextBox91.Name = "MetroTextBox91"
        Me.MetroTextBox91.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox91.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox91.SelectedText = ""
        Me.MetroTextBox91.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox91.TabIndex = 67
        Me.MetroTextBox91.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox91.UseSelectable = True
        '
        'MetroLabel61
        '
        Me.MetroLabel61.AutoSize = True
        Me.MetroLabel61.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel61.Location = New System.Drawing.Point(0, 163)
        Me.MetroLabel61.Name = "MetroLabel61"
        Me.MetroLabel61.Size = New System.Drawing.Size(57, 19)
        Me.MetroLabel61.TabIndex = 66
        Me.MetroLabel61.Text = "Point B"
        Me.MetroLabel61.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroTextBox86
        '
        Me.MetroTextBox86.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox86.Lines = New String(-1) {}
        Me.MetroTextBox86.Location = New System.Drawing.Point(3, 79)
        Me.MetroTextBox86.MaxLength = 32767
        Me.MetroTextBox86.Name = "MetroTextBox86"
        Me.MetroTextBox86.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox86.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox86.SelectedText = ""
        Me.MetroTextBox86.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox86.TabIndex = 65
        Me.MetroTextBox86.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox86.UseSelectable = True
        '
        'MetroTextBox87
        '
        Me.MetroTextBox87.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox87.Lines = New String(-1) {}
        Me.MetroTextBox87.Location = New System.Drawing.Point(49, 79)
        Me.MetroTextBox87.MaxLength = 32767
        Me.MetroTextBox87.Name = "MetroTextBox87"
        Me.MetroTextBox87.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox87.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox87.SelectedText = ""
        Me.MetroTextBox87.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox87.TabIndex = 64
        Me.MetroTextBox87.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox87.UseSelectable = True
        '
        'MetroTextBox88
        '
        Me.MetroTextBox88.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MetroTextBox88.Lines = New String(-1) {}
        Me.MetroTextBox88.Location = New System.Drawing.Point(95, 79)
        Me.MetroTextBox88.MaxLength = 32767
        Me.MetroTextBox88.Name = "MetroTextBox88"
        Me.MetroTextBox88.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox88.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox88.SelectedText = ""
        Me.MetroTextBox88.Size = New System.Drawing.Size(40, 25)
        Me.MetroTextBox88.TabIndex = 63
        Me.MetroTextBox88.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTextBox88.UseSelectable = True
        '
        'MetroLabel60
        '
        Me.MetroLabel60.AutoSize = True
        Me.MetroLabel60.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel60.Location = New System.Drawing.Point(3, 57)
        Me.MetroLabel60.Name = "MetroLabel60"
        Me.MetroLabel60.Size = New System.Drawing.Size(58, 19)
        Me.MetroLabel60.TabIndex = 62
        Me.MetroLabel60.Text = "Point A"
        Me.MetroLabel60.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'MetroLabel59
        '
        Me.MetroLabel59.AutoSize = True
        Me.MetroLabel59.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel59.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel59.Location = New System.Drawing.Point(3, 14)
        Me.MetroLabel59.Name = "MetroLabel59"
        Me.MetroLabel59.Size = New System.Drawing.Size(87, 25)
        Me.MetroLabel59.TabIndex = 5
        Me.MetroLabel59.Text = "Distances"
        Me.MetroLabel59.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "Three Dimensional Geometry"
        Me.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.MetroTabControl1.ResumeLayout(False)
        Me.MetroTabPage1.ResumeLayout(False)
        Me.MetroTabPage1.PerformLayout()
        Me.MetroTabPage2.ResumeLayout(False)
        Me.MetroTabPage2.PerformLayout()
        Me.MetroTabPage3.ResumeLayout(False)
        Me.MetroTabPage3.PerformLayout()
        Me.MetroTabPage5.ResumeLayout(False)
        Me.MetroTabPage5.PerformLayout()
        Me.MetroTabPage6.ResumeLayout(False)
        Me.MetroTabPage6.PerformLayout()
        Me.MetroTabPage7.ResumeLayout(False)
        Me.MetroTabPage7.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents MetroTabControl1 As MetroFramework.Controls.MetroTabControl
    Friend WithEvents MetroTabPage1 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox2 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox4 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox3 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTile1 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTextBox9 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel12 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox10 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel13 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox11 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel14 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel11 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox8 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel10 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox5 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox6 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox7 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTile2 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTabPage2 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTile4 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile3 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTextBox18 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel20 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox19 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox20 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox21 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel21 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox22 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox23 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox24 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel22 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel19 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox17 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel18 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox14 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox15 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox16 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel17 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox1 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox12 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox13 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel16 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel15 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTabPage3 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTile5 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTextBox34 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel27 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox31 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox32 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox33 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox28 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox29 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox30 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox25 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox26 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox27 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel24 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel25 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel26 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel23 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTabPage5 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTile7 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTextBox52 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox53 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox54 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel39 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel38 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox46 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox47 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox48 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel36 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox49 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox50 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox51 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel37 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox43 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox44 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox45 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel35 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel34 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTabPage6 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroLabel49 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox70 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox71 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox72 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel50 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox73 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox74 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox75 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel51 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel48 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel45 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox64 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox65 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox66 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel46 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox67 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox68 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox69 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel47 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel42 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox58 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox59 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox60 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel43 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox61 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox62 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox63 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel44 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel41 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel58 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox82 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox83 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox84 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox85 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel56 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel57 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTabPage7 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroTile15 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile13 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile12 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile11 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile10 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroLabel71 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox108 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox109 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox110 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox111 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel72 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel73 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel68 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox104 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox105 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox106 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox107 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel69 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel70 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel63 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel64 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel62 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox92 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox93 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox94 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox95 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox96 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox97 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel65 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox98 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox99 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox100 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel66 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox101 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox102 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox103 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel67 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox89 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox90 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox91 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel61 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox86 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox87 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox88 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel60 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel59 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox112 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel74 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTextBox113 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox114 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroTextBox115 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel75 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroTile17 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile16 As MetroFramework.Controls.MetroTile
End Class
