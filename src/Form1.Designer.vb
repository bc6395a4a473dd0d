<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.COM = New System.Windows.Forms.ListBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.ComboBox112 = New System.Windows.Forms.ComboBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.ComboBox113 = New System.Windows.Forms.ComboBox()
        Me.ComboBox114 = New System.Windows.Forms.ComboBox()
        Me.ComboBox115 = New System.Windows.Forms.ComboBox()
        Me.ComboBox116 = New System.Windows.Forms.ComboBox()
        Me.ComboBox117 = New System.Windows.Forms.ComboBox()
        Me.ComboBox118 = New System.Windows.Forms.ComboBox()
        Me.ComboBox119 = New System.Windows.Forms.ComboBox()
        Me.ComboBox120 = New System.Windows.Forms.ComboBox()
        Me.ComboBox121 = New System.Windows.Forms.ComboBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox132 = New System.Windows.Forms.ComboBox()
        Me.ComboBox131 = New System.Windows.Forms.ComboBox()
        Me.ComboBox101 = New System.Windows.Forms.ComboBox()
        Me.ComboBox102 = New System.Windows.Forms.ComboBox()
        Me.ComboBox103 = New System.Windows.Forms.ComboBox()
        Me.ComboBox104 = New System.Windows.Forms.ComboBox()
        Me.ComboBox105 = New System.Windows.Forms.ComboBox()
        Me.ComboBox106 = New System.Windows.Forms.ComboBox()
        Me.ComboBox110 = New System.Windows.Forms.ComboBox()
        Me.ComboBox107 = New System.Windows.Forms.ComboBox()
        Me.ComboBox109 = New System.Windows.Forms.ComboBox()
        Me.ComboBox108 = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox130 = New System.Windows.Forms.ComboBox()
        Me.ComboBox129 = New System.Windows.Forms.ComboBox()
        Me.ComboBox128 = New System.Windows.Forms.ComboBox()
        Me.ComboBox127 = New System.Windows.Forms.ComboBox()
        Me.ComboBox90 = New System.Windows.Forms.ComboBox()
        Me.ComboBox91 = New System.Windows.Forms.ComboBox()
        Me.ComboBox92 = New System.Windows.Forms.ComboBox()
        Me.ComboBox93 = New System.Windows.Forms.ComboBox()
        Me.ComboBox94 = New System.Windows.Forms.ComboBox()
        Me.ComboBox95 = New System.Windows.Forms.ComboBox()
        Me.ComboBox96 = New System.Windows.Forms.ComboBox()
        Me.ComboBox97 = New System.Windows.Forms.ComboBox()
        Me.ComboBox98 = New System.Windows.Forms.ComboBox()
        Me.ComboBox99 = New System.Windows.Forms.ComboBox()
        Me.ComboBox79 = New System.Windows.Forms.ComboBox()
        Me.ComboBox80 = New System.Windows.Forms.ComboBox()
        Me.ComboBox81 = New System.Windows.Forms.ComboBox()
        Me.ComboBox82 = New System.Windows.Forms.ComboBox()
        Me.ComboBox83 = New System.Windows.Forms.ComboBox()
        Me.ComboBox84 = New System.Windows.Forms.ComboBox()
        Me.ComboBox85 = New System.Windows.Forms.ComboBox()
        Me.ComboBox86 = New System.Windows.Forms.ComboBox()
        Me.ComboBox87 = New System.Windows.Forms.ComboBox()
        Me.ComboBox88 = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ComboBox126 = New System.Windows.Forms.ComboBox()
        Me.ComboBox125 = New System.Windows.Forms.ComboBox()
        Me.ComboBox124 = New System.Windows.Forms.ComboBox()
        Me.ComboBox123 = New System.Windows.Forms.ComboBox()
        Me.ComboBox67 = New System.Windows.Forms.ComboBox()
        Me.ComboBox68 = New System.Windows.Forms.ComboBox()
        Me.ComboBox69 = New System.Windows.Forms.ComboBox()
        Me.ComboBox70 = New System.Windows.Forms.ComboBox()
        Me.ComboBox71 = New System.Windows.Forms.ComboBox()
        Me.ComboBox72 = New System.Windows.Forms.ComboBox()
        Me.ComboBox73 = New System.Windows.Forms.ComboBox()
        Me.ComboBox74 = New System.Windows.Forms.ComboBox()
        Me.ComboBox75 = New System.Windows.Forms.ComboBox()
        Me.ComboBox76 = New System.Windows.Forms.ComboBox()
        Me.ComboBox56 = New System.Windows.Forms.ComboBox()
        Me.ComboBox57 = New System.Windows.Forms.ComboBox()
        Me.ComboBox58 = New System.Windows.Forms.ComboBox()
        Me.ComboBox59 = New System.Windows.Forms.ComboBox()
        Me.ComboBox60 = New System.Windows.Forms.ComboBox()
        Me.ComboBox61 = New System.Windows.Forms.ComboBox()
        Me.ComboBox62 = New System.Windows.Forms.ComboBox()
        Me.ComboBox63 = New System.Windows.Forms.ComboBox()
        Me.ComboBox64 = New System.Windows.Forms.ComboBox()
        Me.ComboBox65 = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox122 = New System.Windows.Forms.ComboBox()
        Me.ComboBox111 = New System.Windows.Forms.ComboBox()
        Me.ComboBox46 = New System.Windows.Forms.ComboBox()
        Me.ComboBox47 = New System.Windows.Forms.ComboBox()
        Me.ComboBox48 = New System.Windows.Forms.ComboBox()
        Me.ComboBox49 = New System.Windows.Forms.ComboBox()
        Me.ComboBox50 = New System.Windows.Forms.ComboBox()
        Me.ComboBox51 = New System.Windows.Forms.ComboBox()
        Me.ComboBox55 = New System.Windows.Forms.ComboBox()
        Me.ComboBox52 = New System.Windows.Forms.ComboBox()
        Me.ComboBox54 = New System.Windows.Forms.ComboBox()
        Me.ComboBox53 = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox100 = New System.Windows.Forms.ComboBox()
        Me.ComboBox89 = New System.Windows.Forms.ComboBox()
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.ComboBox37 = New System.Windows.Forms.ComboBox()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.ComboBox39 = New System.Windows.Forms.ComboBox()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.ComboBox44 = New System.Windows.Forms.ComboBox()
        Me.ComboBox41 = New System.Windows.Forms.ComboBox()
        Me.ComboBox43 = New System.Windows.Forms.ComboBox()
        Me.ComboBox42 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox145 = New System.Windows.Forms.ComboBox()
        Me.ComboBox156 = New System.Windows.Forms.ComboBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.ComboBox146 = New System.Windows.Forms.ComboBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.ComboBox155 = New System.Windows.Forms.ComboBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.ComboBox147 = New System.Windows.Forms.ComboBox()
        Me.ComboBox154 = New System.Windows.Forms.ComboBox()
        Me.ComboBox78 = New System.Windows.Forms.ComboBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.ComboBox148 = New System.Windows.Forms.ComboBox()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.ComboBox149 = New System.Windows.Forms.ComboBox()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.ComboBox77 = New System.Windows.Forms.ComboBox()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.ComboBox152 = New System.Windows.Forms.ComboBox()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.ComboBox151 = New System.Windows.Forms.ComboBox()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
        Me.ComboBox150 = New System.Windows.Forms.ComboBox()
        Me.ComboBox153 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox144 = New System.Windows.Forms.ComboBox()
        Me.ComboBox143 = New System.Windows.Forms.ComboBox()
        Me.ComboBox142 = New System.Windows.Forms.ComboBox()
        Me.ComboBox141 = New System.Windows.Forms.ComboBox()
        Me.ComboBox140 = New System.Windows.Forms.ComboBox()
        Me.ComboBox139 = New System.Windows.Forms.ComboBox()
        Me.ComboBox138 = New System.Windows.Forms.ComboBox()
        Me.ComboBox137 = New System.Windows.Forms.ComboBox()
        Me.ComboBox136 = New System.Windows.Forms.ComboBox()
        Me.ComboBox135 = New System.Windows.Forms.ComboBox()
        Me.ComboBox134 = New System.Windows.Forms.ComboBox()
        Me.ComboBox133 = New System.Windows.Forms.ComboBox()
        Me.ComboBox66 = New System.Windows.Forms.ComboBox()
        Me.ComboBox45 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ComboBox157 = New System.Windows.Forms.ComboBox()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialPort1
        '
        Me.SerialPort1.PortName = "COM2"
        '
        'COM
        '
        Me.COM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.COM.FormattingEnabled = True
        Me.COM.Location = New System.Drawing.Point(50, 26)
        Me.COM.Name = "COM"
        Me.COM.Size = New System.Drawing.Size(46, 28)
        Me.COM.TabIndex = 3
        '
        'Button26
        '
        Me.Button26.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button26.Location = New System.Drawing.Point(838, 423)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(97, 44)
        Me.Button26.TabIndex = 24
        Me.Button26.Text = "Abort"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox24)
        Me.GroupBox9.Controls.Add(Me.ComboBox112)
        Me.GroupBox9.Controls.Add(Me.ComboBox23)
        Me.GroupBox9.Controls.Add(Me.ComboBox113)
        Me.GroupBox9.Controls.Add(Me.ComboBox114)
        Me.GroupBox9.Controls.Add(Me.ComboBox115)
        Me.GroupBox9.Controls.Add(Me.ComboBox116)
        Me.GroupBox9.Controls.Add(Me.ComboBox117)
        Me.GroupBox9.Controls.Add(Me.ComboBox118)
        Me.GroupBox9.Controls.Add(Me.ComboBox119)
        Me.GroupBox9.Controls.Add(Me.ComboBox120)
        Me.GroupBox9.Controls.Add(Me.ComboBox121)
        Me.GroupBox9.Location = New System.Drawing.Point(748, 9)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(62, 359)
        Me.GroupBox9.TabIndex = 21
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Source"
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox24.Location = New System.Drawing.Point(6, 332)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox24.TabIndex = 14
        '
        'ComboBox112
        '
        Me.ComboBox112.FormattingEnabled = True
        Me.ComboBox112.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox112.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox112.Name = "ComboBox112"
        Me.ComboBox112.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox112.TabIndex = 14
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox23.Location = New System.Drawing.Point(6, 304)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox23.TabIndex = 31
        '
        'ComboBox113
        '
        Me.ComboBox113.FormattingEnabled = True
        Me.ComboBox113.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox113.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox113.Name = "ComboBox113"
        Me.ComboBox113.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox113.TabIndex = 4
        '
        'ComboBox114
        '
        Me.ComboBox114.FormattingEnabled = True
        Me.ComboBox114.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox114.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox114.Name = "ComboBox114"
        Me.ComboBox114.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox114.TabIndex = 4
        '
        'ComboBox115
        '
        Me.ComboBox115.FormattingEnabled = True
        Me.ComboBox115.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox115.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox115.Name = "ComboBox115"
        Me.ComboBox115.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox115.TabIndex = 4
        '
        'ComboBox116
        '
        Me.ComboBox116.FormattingEnabled = True
        Me.ComboBox116.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox116.Location = New System.Drawing.Point(6, 142)
        Me.ComboBox116.Name = "ComboBox116"
        Me.ComboBox116.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox116.TabIndex = 12
        '
        'ComboBox117
        '
        Me.ComboBox117.FormattingEnabled = True
        Me.ComboBox117.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox117.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox117.Name = "ComboBox117"
        Me.ComboBox117.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox117.TabIndex = 10
        '
        'ComboBox118
        '
        Me.ComboBox118.FormattingEnabled = True
        Me.ComboBox118.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox118.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox118.Name = "ComboBox118"
        Me.ComboBox118.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox118.TabIndex = 8
        '
        'ComboBox119
        '
        Me.ComboBox119.FormattingEnabled = True
        Me.ComboBox119.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox119.Location = New System.Drawing.Point(6, 223)
        Me.ComboBox119.Name = "ComboBox119"
        Me.ComboBox119.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox119.TabIndex = 6
        '
        'ComboBox120
        '
        Me.ComboBox120.FormattingEnabled = True
        Me.ComboBox120.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox120.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox120.Name = "ComboBox120"
        Me.ComboBox120.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox120.TabIndex = 4
        '
        'ComboBox121
        '
        Me.ComboBox121.FormattingEnabled = True
        Me.ComboBox121.Items.AddRange(New Object() {"ECU", "RC1", "RC2"})
        Me.ComboBox121.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox121.Name = "ComboBox121"
        Me.ComboBox121.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox121.TabIndex = 2
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.TrackBar1)
        Me.GroupBox8.Controls.Add(Me.TrackBar2)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.ComboBox132)
        Me.GroupBox8.Controls.Add(Me.ComboBox131)
        Me.GroupBox8.Controls.Add(Me.ComboBox101)
        Me.GroupBox8.Controls.Add(Me.ComboBox102)
        Me.GroupBox8.Controls.Add(Me.ComboBox103)
        Me.GroupBox8.Controls.Add(Me.ComboBox104)
        Me.GroupBox8.Controls.Add(Me.ComboBox105)
        Me.GroupBox8.Controls.Add(Me.ComboBox106)
        Me.GroupBox8.Controls.Add(Me.ComboBox110)
        Me.GroupBox8.Controls.Add(Me.ComboBox107)
        Me.GroupBox8.Controls.Add(Me.ComboBox109)
        Me.GroupBox8.Controls.Add(Me.ComboBox108)
        Me.GroupBox8.Location = New System.Drawing.Point(671, 9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(71, 360)
        Me.GroupBox8.TabIndex = 25
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Intensity"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 336)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 13)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "2.2V"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(36, 304)
        Me.TrackBar1.Maximum = 66
        Me.TrackBar1.Minimum = 10
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(35, 21)
        Me.TrackBar1.TabIndex = 36
        Me.TrackBar1.Value = 10
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.LargeChange = 10
        Me.TrackBar2.Location = New System.Drawing.Point(36, 332)
        Me.TrackBar2.Maximum = 66
        Me.TrackBar2.Minimum = 10
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(35, 21)
        Me.TrackBar2.TabIndex = 33
        Me.TrackBar2.Value = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 308)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "2.2V"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBox132
        '
        Me.ComboBox132.FormattingEnabled = True
        Me.ComboBox132.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox132.Location = New System.Drawing.Point(6, 333)
        Me.ComboBox132.Name = "ComboBox132"
        Me.ComboBox132.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox132.TabIndex = 34
        '
        'ComboBox131
        '
        Me.ComboBox131.FormattingEnabled = True
        Me.ComboBox131.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox131.Location = New System.Drawing.Point(6, 305)
        Me.ComboBox131.Name = "ComboBox131"
        Me.ComboBox131.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox131.TabIndex = 34
        '
        'ComboBox101
        '
        Me.ComboBox101.FormattingEnabled = True
        Me.ComboBox101.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox101.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox101.Name = "ComboBox101"
        Me.ComboBox101.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox101.TabIndex = 14
        '
        'ComboBox102
        '
        Me.ComboBox102.FormattingEnabled = True
        Me.ComboBox102.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox102.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox102.Name = "ComboBox102"
        Me.ComboBox102.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox102.TabIndex = 4
        '
        'ComboBox103
        '
        Me.ComboBox103.FormattingEnabled = True
        Me.ComboBox103.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox103.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox103.Name = "ComboBox103"
        Me.ComboBox103.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox103.TabIndex = 4
        '
        'ComboBox104
        '
        Me.ComboBox104.FormattingEnabled = True
        Me.ComboBox104.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox104.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox104.Name = "ComboBox104"
        Me.ComboBox104.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox104.TabIndex = 4
        '
        'ComboBox105
        '
        Me.ComboBox105.FormattingEnabled = True
        Me.ComboBox105.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox105.Location = New System.Drawing.Point(6, 142)
        Me.ComboBox105.Name = "ComboBox105"
        Me.ComboBox105.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox105.TabIndex = 12
        '
        'ComboBox106
        '
        Me.ComboBox106.FormattingEnabled = True
        Me.ComboBox106.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox106.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox106.Name = "ComboBox106"
        Me.ComboBox106.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox106.TabIndex = 10
        '
        'ComboBox110
        '
        Me.ComboBox110.FormattingEnabled = True
        Me.ComboBox110.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox110.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox110.Name = "ComboBox110"
        Me.ComboBox110.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox110.TabIndex = 2
        '
        'ComboBox107
        '
        Me.ComboBox107.FormattingEnabled = True
        Me.ComboBox107.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox107.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox107.Name = "ComboBox107"
        Me.ComboBox107.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox107.TabIndex = 8
        '
        'ComboBox109
        '
        Me.ComboBox109.FormattingEnabled = True
        Me.ComboBox109.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox109.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox109.Name = "ComboBox109"
        Me.ComboBox109.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox109.TabIndex = 4
        '
        'ComboBox108
        '
        Me.ComboBox108.FormattingEnabled = True
        Me.ComboBox108.Items.AddRange(New Object() {"6%", "12%", "25%", "50%", "100%"})
        Me.ComboBox108.Location = New System.Drawing.Point(6, 223)
        Me.ComboBox108.Name = "ComboBox108"
        Me.ComboBox108.Size = New System.Drawing.Size(59, 21)
        Me.ComboBox108.TabIndex = 6
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox130)
        Me.GroupBox7.Controls.Add(Me.ComboBox129)
        Me.GroupBox7.Controls.Add(Me.ComboBox128)
        Me.GroupBox7.Controls.Add(Me.ComboBox127)
        Me.GroupBox7.Controls.Add(Me.ComboBox90)
        Me.GroupBox7.Controls.Add(Me.ComboBox91)
        Me.GroupBox7.Controls.Add(Me.ComboBox92)
        Me.GroupBox7.Controls.Add(Me.ComboBox93)
        Me.GroupBox7.Controls.Add(Me.ComboBox94)
        Me.GroupBox7.Controls.Add(Me.ComboBox95)
        Me.GroupBox7.Controls.Add(Me.ComboBox96)
        Me.GroupBox7.Controls.Add(Me.ComboBox97)
        Me.GroupBox7.Controls.Add(Me.ComboBox98)
        Me.GroupBox7.Controls.Add(Me.ComboBox99)
        Me.GroupBox7.Controls.Add(Me.ComboBox79)
        Me.GroupBox7.Controls.Add(Me.ComboBox80)
        Me.GroupBox7.Controls.Add(Me.ComboBox81)
        Me.GroupBox7.Controls.Add(Me.ComboBox82)
        Me.GroupBox7.Controls.Add(Me.ComboBox83)
        Me.GroupBox7.Controls.Add(Me.ComboBox84)
        Me.GroupBox7.Controls.Add(Me.ComboBox85)
        Me.GroupBox7.Controls.Add(Me.ComboBox86)
        Me.GroupBox7.Controls.Add(Me.ComboBox87)
        Me.GroupBox7.Controls.Add(Me.ComboBox88)
        Me.GroupBox7.Location = New System.Drawing.Point(540, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(125, 360)
        Me.GroupBox7.TabIndex = 23
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Flash Time off  ms"
        '
        'ComboBox130
        '
        Me.ComboBox130.FormattingEnabled = True
        Me.ComboBox130.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox130.Location = New System.Drawing.Point(63, 333)
        Me.ComboBox130.Name = "ComboBox130"
        Me.ComboBox130.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox130.TabIndex = 34
        '
        'ComboBox129
        '
        Me.ComboBox129.FormattingEnabled = True
        Me.ComboBox129.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox129.Location = New System.Drawing.Point(63, 305)
        Me.ComboBox129.Name = "ComboBox129"
        Me.ComboBox129.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox129.TabIndex = 34
        '
        'ComboBox128
        '
        Me.ComboBox128.FormattingEnabled = True
        Me.ComboBox128.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox128.Location = New System.Drawing.Point(6, 333)
        Me.ComboBox128.Name = "ComboBox128"
        Me.ComboBox128.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox128.TabIndex = 34
        '
        'ComboBox127
        '
        Me.ComboBox127.FormattingEnabled = True
        Me.ComboBox127.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox127.Location = New System.Drawing.Point(6, 305)
        Me.ComboBox127.Name = "ComboBox127"
        Me.ComboBox127.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox127.TabIndex = 34
        '
        'ComboBox90
        '
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox90.Location = New System.Drawing.Point(63, 34)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox90.TabIndex = 25
        '
        'ComboBox91
        '
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox91.Location = New System.Drawing.Point(63, 61)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox91.TabIndex = 17
        '
        'ComboBox92
        '
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox92.Location = New System.Drawing.Point(63, 88)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox92.TabIndex = 18
        '
        'ComboBox93
        '
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox93.Location = New System.Drawing.Point(63, 115)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox93.TabIndex = 19
        '
        'ComboBox94
        '
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox94.Location = New System.Drawing.Point(63, 142)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox94.TabIndex = 24
        '
        'ComboBox95
        '
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox95.Location = New System.Drawing.Point(63, 169)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox95.TabIndex = 23
        '
        'ComboBox96
        '
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox96.Location = New System.Drawing.Point(63, 196)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox96.TabIndex = 22
        '
        'ComboBox97
        '
        Me.ComboBox97.FormattingEnabled = True
        Me.ComboBox97.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox97.Location = New System.Drawing.Point(63, 223)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox97.TabIndex = 21
        '
        'ComboBox98
        '
        Me.ComboBox98.FormattingEnabled = True
        Me.ComboBox98.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox98.Location = New System.Drawing.Point(63, 250)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox98.TabIndex = 20
        '
        'ComboBox99
        '
        Me.ComboBox99.FormattingEnabled = True
        Me.ComboBox99.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox99.Location = New System.Drawing.Point(63, 277)
        Me.ComboBox99.Name = "ComboBox99"
        Me.ComboBox99.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox99.TabIndex = 15
        '
        'ComboBox79
        '
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox79.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox79.TabIndex = 14
        '
        'ComboBox80
        '
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox80.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox80.TabIndex = 4
        '
        'ComboBox81
        '
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox81.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox81.TabIndex = 4
        '
        'ComboBox82
        '
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox82.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox82.TabIndex = 4
        '
        'ComboBox83
        '
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox83.Location = New System.Drawing.Point(6, 142)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox83.TabIndex = 12
        '
        'ComboBox84
        '
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox84.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox84.TabIndex = 10
        '
        'ComboBox85
        '
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox85.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox85.TabIndex = 8
        '
        'ComboBox86
        '
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox86.Location = New System.Drawing.Point(6, 223)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox86.TabIndex = 6
        '
        'ComboBox87
        '
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox87.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox87.TabIndex = 4
        '
        'ComboBox88
        '
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"})
        Me.ComboBox88.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(51, 21)
        Me.ComboBox88.TabIndex = 2
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox126)
        Me.GroupBox6.Controls.Add(Me.ComboBox125)
        Me.GroupBox6.Controls.Add(Me.ComboBox124)
        Me.GroupBox6.Controls.Add(Me.ComboBox123)
        Me.GroupBox6.Controls.Add(Me.ComboBox67)
        Me.GroupBox6.Controls.Add(Me.ComboBox68)
        Me.GroupBox6.Controls.Add(Me.ComboBox69)
        Me.GroupBox6.Controls.Add(Me.ComboBox70)
        Me.GroupBox6.Controls.Add(Me.ComboBox71)
        Me.GroupBox6.Controls.Add(Me.ComboBox72)
        Me.GroupBox6.Controls.Add(Me.ComboBox73)
        Me.GroupBox6.Controls.Add(Me.ComboBox74)
        Me.GroupBox6.Controls.Add(Me.ComboBox75)
        Me.GroupBox6.Controls.Add(Me.ComboBox76)
        Me.GroupBox6.Controls.Add(Me.ComboBox56)
        Me.GroupBox6.Controls.Add(Me.ComboBox57)
        Me.GroupBox6.Controls.Add(Me.ComboBox58)
        Me.GroupBox6.Controls.Add(Me.ComboBox59)
        Me.GroupBox6.Controls.Add(Me.ComboBox60)
        Me.GroupBox6.Controls.Add(Me.ComboBox61)
        Me.GroupBox6.Controls.Add(Me.ComboBox62)
        Me.GroupBox6.Controls.Add(Me.ComboBox63)
        Me.GroupBox6.Controls.Add(Me.ComboBox64)
        Me.GroupBox6.Controls.Add(Me.ComboBox65)
        Me.GroupBox6.Location = New System.Drawing.Point(439, 10)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(95, 359)
        Me.GroupBox6.TabIndex = 28
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Flash Count"
        '
        'ComboBox126
        '
        Me.ComboBox126.FormattingEnabled = True
        Me.ComboBox126.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox126.Location = New System.Drawing.Point(49, 332)
        Me.ComboBox126.Name = "ComboBox126"
        Me.ComboBox126.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox126.TabIndex = 34
        '
        'ComboBox125
        '
        Me.ComboBox125.FormattingEnabled = True
        Me.ComboBox125.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox125.Location = New System.Drawing.Point(49, 304)
        Me.ComboBox125.Name = "ComboBox125"
        Me.ComboBox125.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox125.TabIndex = 34
        '
        'ComboBox124
        '
        Me.ComboBox124.FormattingEnabled = True
        Me.ComboBox124.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox124.Location = New System.Drawing.Point(6, 332)
        Me.ComboBox124.Name = "ComboBox124"
        Me.ComboBox124.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox124.TabIndex = 34
        '
        'ComboBox123
        '
        Me.ComboBox123.FormattingEnabled = True
        Me.ComboBox123.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox123.Location = New System.Drawing.Point(6, 304)
        Me.ComboBox123.Name = "ComboBox123"
        Me.ComboBox123.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox123.TabIndex = 34
        '
        'ComboBox67
        '
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox67.Location = New System.Drawing.Point(49, 34)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox67.TabIndex = 16
        '
        'ComboBox68
        '
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox68.Location = New System.Drawing.Point(49, 61)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox68.TabIndex = 25
        '
        'ComboBox69
        '
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox69.Location = New System.Drawing.Point(49, 88)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox69.TabIndex = 17
        '
        'ComboBox70
        '
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox70.Location = New System.Drawing.Point(49, 115)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox70.TabIndex = 18
        '
        'ComboBox71
        '
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox71.Location = New System.Drawing.Point(49, 142)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox71.TabIndex = 19
        '
        'ComboBox72
        '
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox72.Location = New System.Drawing.Point(49, 169)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox72.TabIndex = 24
        '
        'ComboBox73
        '
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox73.Location = New System.Drawing.Point(49, 196)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox73.TabIndex = 23
        '
        'ComboBox74
        '
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox74.Location = New System.Drawing.Point(49, 223)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox74.TabIndex = 22
        '
        'ComboBox75
        '
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox75.Location = New System.Drawing.Point(49, 250)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox75.TabIndex = 21
        '
        'ComboBox76
        '
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox76.Location = New System.Drawing.Point(49, 277)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox76.TabIndex = 20
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox56.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox56.TabIndex = 4
        '
        'ComboBox57
        '
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox57.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox57.TabIndex = 14
        '
        'ComboBox58
        '
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox58.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox58.TabIndex = 4
        '
        'ComboBox59
        '
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox59.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox59.TabIndex = 4
        '
        'ComboBox60
        '
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox60.Location = New System.Drawing.Point(6, 142)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox60.TabIndex = 4
        '
        'ComboBox61
        '
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox61.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox61.TabIndex = 12
        '
        'ComboBox62
        '
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox62.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox62.TabIndex = 10
        '
        'ComboBox63
        '
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox63.Location = New System.Drawing.Point(6, 223)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox63.TabIndex = 8
        '
        'ComboBox64
        '
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox64.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox64.TabIndex = 6
        '
        'ComboBox65
        '
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {"1x", "2x", "3x", "4x"})
        Me.ComboBox65.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox65.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox122)
        Me.GroupBox5.Controls.Add(Me.ComboBox111)
        Me.GroupBox5.Controls.Add(Me.ComboBox46)
        Me.GroupBox5.Controls.Add(Me.ComboBox47)
        Me.GroupBox5.Controls.Add(Me.ComboBox48)
        Me.GroupBox5.Controls.Add(Me.ComboBox49)
        Me.GroupBox5.Controls.Add(Me.ComboBox50)
        Me.GroupBox5.Controls.Add(Me.ComboBox51)
        Me.GroupBox5.Controls.Add(Me.ComboBox55)
        Me.GroupBox5.Controls.Add(Me.ComboBox52)
        Me.GroupBox5.Controls.Add(Me.ComboBox54)
        Me.GroupBox5.Controls.Add(Me.ComboBox53)
        Me.GroupBox5.Location = New System.Drawing.Point(380, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(53, 359)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fading  down"
        '
        'ComboBox122
        '
        Me.ComboBox122.FormattingEnabled = True
        Me.ComboBox122.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox122.Location = New System.Drawing.Point(6, 332)
        Me.ComboBox122.Name = "ComboBox122"
        Me.ComboBox122.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox122.TabIndex = 34
        '
        'ComboBox111
        '
        Me.ComboBox111.FormattingEnabled = True
        Me.ComboBox111.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox111.Location = New System.Drawing.Point(6, 304)
        Me.ComboBox111.Name = "ComboBox111"
        Me.ComboBox111.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox111.TabIndex = 34
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox46.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox46.TabIndex = 14
        '
        'ComboBox47
        '
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox47.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox47.TabIndex = 4
        '
        'ComboBox48
        '
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox48.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox48.TabIndex = 4
        '
        'ComboBox49
        '
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox49.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox49.TabIndex = 4
        '
        'ComboBox50
        '
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox50.Location = New System.Drawing.Point(6, 142)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox50.TabIndex = 12
        '
        'ComboBox51
        '
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox51.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox51.TabIndex = 10
        '
        'ComboBox55
        '
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox55.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox55.TabIndex = 2
        '
        'ComboBox52
        '
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox52.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox52.TabIndex = 8
        '
        'ComboBox54
        '
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox54.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox54.TabIndex = 4
        '
        'ComboBox53
        '
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox53.Location = New System.Drawing.Point(6, 223)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox53.TabIndex = 6
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox100)
        Me.GroupBox4.Controls.Add(Me.ComboBox89)
        Me.GroupBox4.Controls.Add(Me.ComboBox35)
        Me.GroupBox4.Controls.Add(Me.ComboBox36)
        Me.GroupBox4.Controls.Add(Me.ComboBox37)
        Me.GroupBox4.Controls.Add(Me.ComboBox38)
        Me.GroupBox4.Controls.Add(Me.ComboBox39)
        Me.GroupBox4.Controls.Add(Me.ComboBox40)
        Me.GroupBox4.Controls.Add(Me.ComboBox44)
        Me.GroupBox4.Controls.Add(Me.ComboBox41)
        Me.GroupBox4.Controls.Add(Me.ComboBox43)
        Me.GroupBox4.Controls.Add(Me.ComboBox42)
        Me.GroupBox4.Location = New System.Drawing.Point(321, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(53, 359)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fading    up"
        '
        'ComboBox100
        '
        Me.ComboBox100.FormattingEnabled = True
        Me.ComboBox100.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox100.Location = New System.Drawing.Point(6, 332)
        Me.ComboBox100.Name = "ComboBox100"
        Me.ComboBox100.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox100.TabIndex = 34
        '
        'ComboBox89
        '
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox89.Location = New System.Drawing.Point(6, 304)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox89.TabIndex = 34
        '
        'ComboBox35
        '
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox35.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox35.TabIndex = 14
        '
        'ComboBox36
        '
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox36.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox36.TabIndex = 4
        '
        'ComboBox37
        '
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox37.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox37.TabIndex = 4
        '
        'ComboBox38
        '
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox38.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox38.TabIndex = 4
        '
        'ComboBox39
        '
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox39.Location = New System.Drawing.Point(6, 141)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox39.TabIndex = 12
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox40.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox40.TabIndex = 10
        '
        'ComboBox44
        '
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox44.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox44.TabIndex = 2
        '
        'ComboBox41
        '
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox41.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox41.TabIndex = 8
        '
        'ComboBox43
        '
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox43.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox43.TabIndex = 4
        '
        'ComboBox42
        '
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"1x", "2x", "3x", "4x", "5x", "6x", "7x"})
        Me.ComboBox42.Location = New System.Drawing.Point(6, 222)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(37, 21)
        Me.ComboBox42.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox145)
        Me.GroupBox3.Controls.Add(Me.ComboBox156)
        Me.GroupBox3.Controls.Add(Me.ComboBox25)
        Me.GroupBox3.Controls.Add(Me.ComboBox146)
        Me.GroupBox3.Controls.Add(Me.ComboBox26)
        Me.GroupBox3.Controls.Add(Me.ComboBox155)
        Me.GroupBox3.Controls.Add(Me.ComboBox27)
        Me.GroupBox3.Controls.Add(Me.ComboBox147)
        Me.GroupBox3.Controls.Add(Me.ComboBox154)
        Me.GroupBox3.Controls.Add(Me.ComboBox78)
        Me.GroupBox3.Controls.Add(Me.ComboBox28)
        Me.GroupBox3.Controls.Add(Me.ComboBox148)
        Me.GroupBox3.Controls.Add(Me.ComboBox29)
        Me.GroupBox3.Controls.Add(Me.ComboBox30)
        Me.GroupBox3.Controls.Add(Me.ComboBox149)
        Me.GroupBox3.Controls.Add(Me.ComboBox31)
        Me.GroupBox3.Controls.Add(Me.ComboBox77)
        Me.GroupBox3.Controls.Add(Me.ComboBox32)
        Me.GroupBox3.Controls.Add(Me.ComboBox152)
        Me.GroupBox3.Controls.Add(Me.ComboBox33)
        Me.GroupBox3.Controls.Add(Me.ComboBox151)
        Me.GroupBox3.Controls.Add(Me.ComboBox34)
        Me.GroupBox3.Controls.Add(Me.ComboBox150)
        Me.GroupBox3.Controls.Add(Me.ComboBox153)
        Me.GroupBox3.Location = New System.Drawing.Point(249, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(65, 359)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Time Off ms"
        '
        'ComboBox145
        '
        Me.ComboBox145.FormattingEnabled = True
        Me.ComboBox145.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox145.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox145.Name = "ComboBox145"
        Me.ComboBox145.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox145.TabIndex = 44
        '
        'ComboBox156
        '
        Me.ComboBox156.FormattingEnabled = True
        Me.ComboBox156.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox156.Location = New System.Drawing.Point(6, 332)
        Me.ComboBox156.Name = "ComboBox156"
        Me.ComboBox156.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox156.TabIndex = 41
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox25.Location = New System.Drawing.Point(6, 34)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox25.TabIndex = 4
        '
        'ComboBox146
        '
        Me.ComboBox146.FormattingEnabled = True
        Me.ComboBox146.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox146.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox146.Name = "ComboBox146"
        Me.ComboBox146.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox146.TabIndex = 45
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox26.Location = New System.Drawing.Point(6, 61)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox26.TabIndex = 4
        '
        'ComboBox155
        '
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox155.Location = New System.Drawing.Point(6, 304)
        Me.ComboBox155.Name = "ComboBox155"
        Me.ComboBox155.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox155.TabIndex = 42
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox27.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox27.TabIndex = 4
        '
        'ComboBox147
        '
        Me.ComboBox147.FormattingEnabled = True
        Me.ComboBox147.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox147.Location = New System.Drawing.Point(6, 88)
        Me.ComboBox147.Name = "ComboBox147"
        Me.ComboBox147.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox147.TabIndex = 46
        '
        'ComboBox154
        '
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox154.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox154.Name = "ComboBox154"
        Me.ComboBox154.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox154.TabIndex = 43
        '
        'ComboBox78
        '
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox78.Location = New System.Drawing.Point(6, 332)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox78.TabIndex = 34
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox28.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox28.TabIndex = 12
        '
        'ComboBox148
        '
        Me.ComboBox148.FormattingEnabled = True
        Me.ComboBox148.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox148.Location = New System.Drawing.Point(6, 115)
        Me.ComboBox148.Name = "ComboBox148"
        Me.ComboBox148.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox148.TabIndex = 52
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox29.Location = New System.Drawing.Point(6, 142)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox29.TabIndex = 10
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox30.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox30.TabIndex = 8
        '
        'ComboBox149
        '
        Me.ComboBox149.FormattingEnabled = True
        Me.ComboBox149.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox149.Location = New System.Drawing.Point(6, 142)
        Me.ComboBox149.Name = "ComboBox149"
        Me.ComboBox149.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox149.TabIndex = 47
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox31.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox31.TabIndex = 6
        '
        'ComboBox77
        '
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox77.Location = New System.Drawing.Point(6, 304)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox77.TabIndex = 14
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox32.Location = New System.Drawing.Point(6, 223)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox32.TabIndex = 4
        '
        'ComboBox152
        '
        Me.ComboBox152.FormattingEnabled = True
        Me.ComboBox152.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox152.Location = New System.Drawing.Point(6, 223)
        Me.ComboBox152.Name = "ComboBox152"
        Me.ComboBox152.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox152.TabIndex = 49
        '
        'ComboBox33
        '
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox33.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox33.TabIndex = 2
        '
        'ComboBox151
        '
        Me.ComboBox151.FormattingEnabled = True
        Me.ComboBox151.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox151.Location = New System.Drawing.Point(6, 196)
        Me.ComboBox151.Name = "ComboBox151"
        Me.ComboBox151.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox151.TabIndex = 48
        '
        'ComboBox34
        '
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox34.Location = New System.Drawing.Point(6, 277)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox34.TabIndex = 13
        '
        'ComboBox150
        '
        Me.ComboBox150.FormattingEnabled = True
        Me.ComboBox150.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox150.Location = New System.Drawing.Point(6, 169)
        Me.ComboBox150.Name = "ComboBox150"
        Me.ComboBox150.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox150.TabIndex = 51
        '
        'ComboBox153
        '
        Me.ComboBox153.FormattingEnabled = True
        Me.ComboBox153.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox153.Location = New System.Drawing.Point(6, 250)
        Me.ComboBox153.Name = "ComboBox153"
        Me.ComboBox153.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox153.TabIndex = 50
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox144)
        Me.GroupBox2.Controls.Add(Me.ComboBox143)
        Me.GroupBox2.Controls.Add(Me.ComboBox142)
        Me.GroupBox2.Controls.Add(Me.ComboBox141)
        Me.GroupBox2.Controls.Add(Me.ComboBox140)
        Me.GroupBox2.Controls.Add(Me.ComboBox139)
        Me.GroupBox2.Controls.Add(Me.ComboBox138)
        Me.GroupBox2.Controls.Add(Me.ComboBox137)
        Me.GroupBox2.Controls.Add(Me.ComboBox136)
        Me.GroupBox2.Controls.Add(Me.ComboBox135)
        Me.GroupBox2.Controls.Add(Me.ComboBox134)
        Me.GroupBox2.Controls.Add(Me.ComboBox133)
        Me.GroupBox2.Controls.Add(Me.ComboBox66)
        Me.GroupBox2.Controls.Add(Me.ComboBox45)
        Me.GroupBox2.Controls.Add(Me.ComboBox14)
        Me.GroupBox2.Controls.Add(Me.ComboBox13)
        Me.GroupBox2.Controls.Add(Me.ComboBox15)
        Me.GroupBox2.Controls.Add(Me.ComboBox16)
        Me.GroupBox2.Controls.Add(Me.ComboBox17)
        Me.GroupBox2.Controls.Add(Me.ComboBox18)
        Me.GroupBox2.Controls.Add(Me.ComboBox22)
        Me.GroupBox2.Controls.Add(Me.ComboBox19)
        Me.GroupBox2.Controls.Add(Me.ComboBox21)
        Me.GroupBox2.Controls.Add(Me.ComboBox20)
        Me.GroupBox2.Location = New System.Drawing.Point(179, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(65, 359)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Time On ms"
        '
        'ComboBox144
        '
        Me.ComboBox144.FormattingEnabled = True
        Me.ComboBox144.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox144.Location = New System.Drawing.Point(9, 332)
        Me.ComboBox144.Name = "ComboBox144"
        Me.ComboBox144.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox144.TabIndex = 38
        '
        'ComboBox143
        '
        Me.ComboBox143.FormattingEnabled = True
        Me.ComboBox143.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox143.Location = New System.Drawing.Point(9, 304)
        Me.ComboBox143.Name = "ComboBox143"
        Me.ComboBox143.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox143.TabIndex = 38
        '
        'ComboBox142
        '
        Me.ComboBox142.FormattingEnabled = True
        Me.ComboBox142.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox142.Location = New System.Drawing.Point(8, 277)
        Me.ComboBox142.Name = "ComboBox142"
        Me.ComboBox142.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox142.TabIndex = 38
        '
        'ComboBox141
        '
        Me.ComboBox141.FormattingEnabled = True
        Me.ComboBox141.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox141.Location = New System.Drawing.Point(8, 250)
        Me.ComboBox141.Name = "ComboBox141"
        Me.ComboBox141.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox141.TabIndex = 40
        '
        'ComboBox140
        '
        Me.ComboBox140.FormattingEnabled = True
        Me.ComboBox140.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox140.Location = New System.Drawing.Point(8, 223)
        Me.ComboBox140.Name = "ComboBox140"
        Me.ComboBox140.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox140.TabIndex = 38
        '
        'ComboBox139
        '
        Me.ComboBox139.FormattingEnabled = True
        Me.ComboBox139.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox139.Location = New System.Drawing.Point(8, 196)
        Me.ComboBox139.Name = "ComboBox139"
        Me.ComboBox139.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox139.TabIndex = 39
        '
        'ComboBox138
        '
        Me.ComboBox138.FormattingEnabled = True
        Me.ComboBox138.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox138.Location = New System.Drawing.Point(8, 169)
        Me.ComboBox138.Name = "ComboBox138"
        Me.ComboBox138.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox138.TabIndex = 38
        '
        'ComboBox137
        '
        Me.ComboBox137.FormattingEnabled = True
        Me.ComboBox137.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox137.Location = New System.Drawing.Point(8, 142)
        Me.ComboBox137.Name = "ComboBox137"
        Me.ComboBox137.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox137.TabIndex = 38
        '
        'ComboBox136
        '
        Me.ComboBox136.FormattingEnabled = True
        Me.ComboBox136.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox136.Location = New System.Drawing.Point(8, 115)
        Me.ComboBox136.Name = "ComboBox136"
        Me.ComboBox136.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox136.TabIndex = 38
        '
        'ComboBox135
        '
        Me.ComboBox135.FormattingEnabled = True
        Me.ComboBox135.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox135.Location = New System.Drawing.Point(8, 88)
        Me.ComboBox135.Name = "ComboBox135"
        Me.ComboBox135.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox135.TabIndex = 37
        '
        'ComboBox134
        '
        Me.ComboBox134.FormattingEnabled = True
        Me.ComboBox134.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox134.Location = New System.Drawing.Point(8, 61)
        Me.ComboBox134.Name = "ComboBox134"
        Me.ComboBox134.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox134.TabIndex = 36
        '
        'ComboBox133
        '
        Me.ComboBox133.FormattingEnabled = True
        Me.ComboBox133.Items.AddRange(New Object() {"0", "150", "350", "750", "1000", "1250", "1500", "2000"})
        Me.ComboBox133.Location = New System.Drawing.Point(8, 34)
        Me.ComboBox133.Name = "ComboBox133"
        Me.ComboBox133.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox133.TabIndex = 35
        '
        'ComboBox66
        '
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox66.Location = New System.Drawing.Point(9, 332)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox66.TabIndex = 34
        '
        'ComboBox45
        '
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox45.Location = New System.Drawing.Point(9, 304)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox45.TabIndex = 16
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox14.Location = New System.Drawing.Point(8, 61)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox14.TabIndex = 4
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox13.Location = New System.Drawing.Point(8, 34)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox13.TabIndex = 15
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox15.Location = New System.Drawing.Point(8, 88)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox15.TabIndex = 4
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox16.Location = New System.Drawing.Point(8, 115)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox16.TabIndex = 4
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox17.Location = New System.Drawing.Point(8, 142)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox17.TabIndex = 12
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox18.Location = New System.Drawing.Point(8, 169)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox18.TabIndex = 10
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox22.Location = New System.Drawing.Point(8, 277)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox22.TabIndex = 2
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox19.Location = New System.Drawing.Point(8, 196)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox19.TabIndex = 8
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox21.Location = New System.Drawing.Point(8, 250)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox21.TabIndex = 4
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"200", "400", "600", "800", "1250", "1500", "1750", "2000"})
        Me.ComboBox20.Location = New System.Drawing.Point(8, 223)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox20.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.CheckBox13)
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox12)
        Me.GroupBox1.Controls.Add(Me.ComboBox10)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ComboBox9)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ComboBox8)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox11)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.ComboBox6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(167, 359)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Output Type"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 13)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Test"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(10, 335)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 48
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(10, 308)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 47
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(10, 280)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 46
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(10, 253)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 45
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(10, 226)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 39
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(10, 200)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 44
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(10, 172)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 43
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(10, 145)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 42
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(10, 118)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 41
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(10, 92)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 40
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(10, 64)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 39
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(10, 38)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 38
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", " Flash Light", "Afterburner 1", "Afterburner 2", "Afterburner 3", "Off (Disabled)"})
        Me.ComboBox12.Location = New System.Drawing.Point(67, 331)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox12.TabIndex = 16
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox10.Location = New System.Drawing.Point(67, 276)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox10.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(41, 279)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "A10"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox9.Location = New System.Drawing.Point(67, 249)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox9.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(41, 252)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "A9"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox8.Location = New System.Drawing.Point(67, 222)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox8.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(41, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "A8"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(41, 306)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "A11"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox7.Location = New System.Drawing.Point(67, 195)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox7.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(41, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "A7"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", " Flash Light", "Afterburner 1", "Afterburner 2", "Afterburner 3", "Off (Disabled)"})
        Me.ComboBox11.Location = New System.Drawing.Point(67, 303)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox11.TabIndex = 4
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(41, 334)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "A12"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox6.Location = New System.Drawing.Point(67, 168)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox6.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(41, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "A6"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox5.Location = New System.Drawing.Point(67, 141)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox5.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(41, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "A5"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox4.Location = New System.Drawing.Point(67, 114)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox4.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "A4"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox3.Location = New System.Drawing.Point(67, 87)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox3.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "A3"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox2.Location = New System.Drawing.Point(67, 60)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox2.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(41, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "A2"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"})
        Me.ComboBox1.Location = New System.Drawing.Point(67, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(94, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(41, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "A1"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox14)
        Me.GroupBox10.Controls.Add(Me.GroupBox9)
        Me.GroupBox10.Controls.Add(Me.GroupBox1)
        Me.GroupBox10.Controls.Add(Me.GroupBox8)
        Me.GroupBox10.Controls.Add(Me.GroupBox2)
        Me.GroupBox10.Controls.Add(Me.GroupBox7)
        Me.GroupBox10.Controls.Add(Me.GroupBox3)
        Me.GroupBox10.Controls.Add(Me.GroupBox6)
        Me.GroupBox10.Controls.Add(Me.GroupBox4)
        Me.GroupBox10.Controls.Add(Me.GroupBox5)
        Me.GroupBox10.Location = New System.Drawing.Point(5, 26)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(943, 377)
        Me.GroupBox10.TabIndex = 31
        Me.GroupBox10.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label21)
        Me.GroupBox14.Controls.Add(Me.Label17)
        Me.GroupBox14.Controls.Add(Me.Button24)
        Me.GroupBox14.Controls.Add(Me.Button23)
        Me.GroupBox14.Controls.Add(Me.Button22)
        Me.GroupBox14.Controls.Add(Me.Button21)
        Me.GroupBox14.Controls.Add(Me.Button20)
        Me.GroupBox14.Controls.Add(Me.Button19)
        Me.GroupBox14.Controls.Add(Me.Button18)
        Me.GroupBox14.Controls.Add(Me.Button17)
        Me.GroupBox14.Controls.Add(Me.Button16)
        Me.GroupBox14.Controls.Add(Me.Button15)
        Me.GroupBox14.Controls.Add(Me.Button14)
        Me.GroupBox14.Controls.Add(Me.Button13)
        Me.GroupBox14.Controls.Add(Me.Button12)
        Me.GroupBox14.Controls.Add(Me.Button11)
        Me.GroupBox14.Controls.Add(Me.Button10)
        Me.GroupBox14.Controls.Add(Me.Button9)
        Me.GroupBox14.Controls.Add(Me.Button8)
        Me.GroupBox14.Controls.Add(Me.Button7)
        Me.GroupBox14.Controls.Add(Me.Button6)
        Me.GroupBox14.Controls.Add(Me.Button5)
        Me.GroupBox14.Controls.Add(Me.Button4)
        Me.GroupBox14.Controls.Add(Me.Button3)
        Me.GroupBox14.Controls.Add(Me.Button2)
        Me.GroupBox14.Controls.Add(Me.Button1)
        Me.GroupBox14.Location = New System.Drawing.Point(816, 8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(121, 360)
        Me.GroupBox14.TabIndex = 29
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "RC Setpoints"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(78, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 13)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "Off"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "On"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(63, 333)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(51, 23)
        Me.Button24.TabIndex = 51
        Me.Button24.Text = "Off"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(6, 333)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(51, 23)
        Me.Button23.TabIndex = 50
        Me.Button23.Text = "On"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(63, 305)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(51, 23)
        Me.Button22.TabIndex = 49
        Me.Button22.Text = "Off"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(6, 305)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(51, 23)
        Me.Button21.TabIndex = 48
        Me.Button21.Text = "On"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(63, 278)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(51, 23)
        Me.Button20.TabIndex = 47
        Me.Button20.Text = "Off"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(6, 278)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(51, 23)
        Me.Button19.TabIndex = 46
        Me.Button19.Text = "On"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(63, 251)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(51, 23)
        Me.Button18.TabIndex = 45
        Me.Button18.Text = "Off"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(6, 251)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(51, 23)
        Me.Button17.TabIndex = 44
        Me.Button17.Text = "On"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(63, 224)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(51, 23)
        Me.Button16.TabIndex = 43
        Me.Button16.Text = "Off"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 224)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(51, 23)
        Me.Button15.TabIndex = 42
        Me.Button15.Text = "On"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(63, 197)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(51, 23)
        Me.Button14.TabIndex = 41
        Me.Button14.Text = "Off"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(6, 197)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(51, 23)
        Me.Button13.TabIndex = 40
        Me.Button13.Text = "On"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(63, 170)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(51, 23)
        Me.Button12.TabIndex = 39
        Me.Button12.Text = "Off"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(6, 170)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(51, 23)
        Me.Button11.TabIndex = 38
        Me.Button11.Text = "On"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(63, 143)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(51, 23)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Off"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 143)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(51, 23)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "On"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(63, 116)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(51, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Off"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 116)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(51, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "On"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(63, 89)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(51, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Off"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 89)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(51, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "On"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(63, 61)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(51, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Off"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 61)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(51, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "On"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(63, 35)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(51, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Off"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(51, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "On"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label14)
        Me.GroupBox11.Controls.Add(Me.COM)
        Me.GroupBox11.Controls.Add(Me.Label12)
        Me.GroupBox11.Controls.Add(Me.Label13)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 409)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(185, 68)
        Me.GroupBox11.TabIndex = 34
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "COM"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(135, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "COM"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(47, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Ports available:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(135, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Used"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.Label24)
        Me.GroupBox12.Controls.Add(Me.Label23)
        Me.GroupBox12.Controls.Add(Me.Label22)
        Me.GroupBox12.Controls.Add(Me.Label16)
        Me.GroupBox12.Controls.Add(Me.Label15)
        Me.GroupBox12.Location = New System.Drawing.Point(499, 409)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(322, 68)
        Me.GroupBox12.TabIndex = 35
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Info"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(226, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "RC2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(226, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 13)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "RC1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(259, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 24)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "0"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(259, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 24)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(113, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 24)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Temp"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(38, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 24)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Batt"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox2)
        Me.GroupBox13.Location = New System.Drawing.Point(355, 409)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(138, 68)
        Me.GroupBox13.TabIndex = 36
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Name"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(18, 28)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 19)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(216, 418)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox1.TabIndex = 37
        Me.CheckBox1.Text = "A10 Heli Mode"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(960, 24)
        Me.MenuStrip1.TabIndex = 38
        Me.MenuStrip1.Text = "File"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveAsToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.OpenToolStripMenuItem.Text = "Open..."
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save as..."
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'Timer2
        '
        Me.Timer2.Interval = 300
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ComboBox157
        '
        Me.ComboBox157.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox157.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox157.FormattingEnabled = True
        Me.ComboBox157.Items.AddRange(New Object() {"Battery: 2S LiPo", "Battery: 3S LiPo", "Battery: 2S LiFePo", "Battery: 3S LiFePo"})
        Me.ComboBox157.Location = New System.Drawing.Point(216, 449)
        Me.ComboBox157.Name = "ComboBox157"
        Me.ComboBox157.Size = New System.Drawing.Size(119, 21)
        Me.ComboBox157.TabIndex = 39
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Button26
        Me.ClientSize = New System.Drawing.Size(960, 485)
        Me.Controls.Add(Me.ComboBox157)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LCUpro(g)Tool v2"
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ComboBox25 As ComboBox
    Friend WithEvents ComboBox26 As ComboBox
    Friend WithEvents ComboBox27 As ComboBox
    Friend WithEvents ComboBox28 As ComboBox
    Friend WithEvents ComboBox29 As ComboBox
    Friend WithEvents ComboBox30 As ComboBox
    Friend WithEvents ComboBox31 As ComboBox
    Friend WithEvents ComboBox32 As ComboBox
    Friend WithEvents ComboBox33 As ComboBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents ComboBox19 As ComboBox
    Friend WithEvents ComboBox20 As ComboBox
    Friend WithEvents ComboBox21 As ComboBox
    Friend WithEvents ComboBox22 As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBox157 As ComboBox
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents Button26 As Button
    Friend WithEvents COM As ListBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents ComboBox112 As ComboBox
    Friend WithEvents ComboBox113 As ComboBox
    Friend WithEvents ComboBox114 As ComboBox
    Friend WithEvents ComboBox115 As ComboBox
    Friend WithEvents ComboBox116 As ComboBox
    Friend WithEvents ComboBox117 As ComboBox
    Friend WithEvents ComboBox118 As ComboBox
    Friend WithEvents ComboBox119 As ComboBox
    Friend WithEvents ComboBox120 As ComboBox
    Friend WithEvents ComboBox121 As ComboBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents ComboBox102 As ComboBox
    Friend WithEvents ComboBox103 As ComboBox
    Friend WithEvents ComboBox104 As ComboBox
    Friend WithEvents ComboBox105 As ComboBox
    Friend WithEvents ComboBox106 As ComboBox
    Friend WithEvents ComboBox107 As ComboBox
    Friend WithEvents ComboBox108 As ComboBox
    Friend WithEvents ComboBox109 As ComboBox
    Friend WithEvents ComboBox110 As ComboBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents ComboBox91 As ComboBox
    Friend WithEvents ComboBox92 As ComboBox
    Friend WithEvents ComboBox93 As ComboBox
    Friend WithEvents ComboBox94 As ComboBox
    Friend WithEvents ComboBox95 As ComboBox
    Friend WithEvents ComboBox96 As ComboBox
    Friend WithEvents ComboBox97 As ComboBox
    Friend WithEvents ComboBox98 As ComboBox
    Friend WithEvents ComboBox99 As ComboBox
    Friend WithEvents ComboBox80 As ComboBox
    Friend WithEvents ComboBox81 As ComboBox
    Friend WithEvents ComboBox82 As ComboBox
    Friend WithEvents ComboBox83 As ComboBox
    Friend WithEvents ComboBox84 As ComboBox
    Friend WithEvents ComboBox85 As ComboBox
    Friend WithEvents ComboBox86 As ComboBox
    Friend WithEvents ComboBox87 As ComboBox
    Friend WithEvents ComboBox88 As ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox67 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox68 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox69 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox70 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox71 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox72 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox73 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox74 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox75 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox57 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox58 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox59 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox60 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox61 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox62 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox63 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox64 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox52 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox53 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox54 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox55 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox101 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox90 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox79 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox76 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox65 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox132 As ComboBox
    Friend WithEvents ComboBox131 As ComboBox
    Friend WithEvents ComboBox130 As ComboBox
    Friend WithEvents ComboBox129 As ComboBox
    Friend WithEvents ComboBox128 As ComboBox
    Friend WithEvents ComboBox127 As ComboBox
    Friend WithEvents ComboBox126 As ComboBox
    Friend WithEvents ComboBox125 As ComboBox
    Friend WithEvents ComboBox124 As ComboBox
    Friend WithEvents ComboBox123 As ComboBox
    Friend WithEvents ComboBox122 As ComboBox
    Friend WithEvents ComboBox111 As ComboBox
    Friend WithEvents ComboBox100 As ComboBox
    Friend WithEvents ComboBox89 As ComboBox
    Friend WithEvents ComboBox78 As ComboBox
    Friend WithEvents ComboBox77 As ComboBox
    Friend WithEvents ComboBox66 As ComboBox
    Friend WithEvents ComboBox45 As ComboBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents Button24 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox133 As ComboBox
    Friend WithEvents ComboBox134 As ComboBox
    Friend WithEvents ComboBox135 As ComboBox
    Friend WithEvents ComboBox136 As ComboBox
    Friend WithEvents ComboBox137 As ComboBox
    Friend WithEvents ComboBox139 As ComboBox
    Friend WithEvents ComboBox138 As ComboBox
    Friend WithEvents ComboBox144 As ComboBox
    Friend WithEvents ComboBox143 As ComboBox
    Friend WithEvents ComboBox142 As ComboBox
    Friend WithEvents ComboBox141 As ComboBox
    Friend WithEvents ComboBox140 As ComboBox
    Friend WithEvents ComboBox145 As ComboBox
    Friend WithEvents ComboBox146 As ComboBox
    Friend WithEvents ComboBox147 As ComboBox
    Friend WithEvents ComboBox148 As ComboBox
    Friend WithEvents ComboBox149 As ComboBox
    Friend WithEvents ComboBox156 As ComboBox
    Friend WithEvents ComboBox155 As ComboBox
    Friend WithEvents ComboBox150 As ComboBox
    Friend WithEvents ComboBox154 As ComboBox
    Friend WithEvents ComboBox153 As ComboBox
    Friend WithEvents ComboBox151 As ComboBox
    Friend WithEvents ComboBox152 As ComboBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
End Class
