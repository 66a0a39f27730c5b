<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class freeplayparams
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(freeplayparams))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.FreeplayParamsSaveExit = New System.Windows.Forms.Button
        Me.FreeplayParamsSave = New System.Windows.Forms.Button
        Me.FreeplayParamsReset = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox95 = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.emergency_4_configurator_logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(773, 81)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'FreeplayParamsSaveExit
        '
        Me.FreeplayParamsSaveExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.FreeplayParamsSaveExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FreeplayParamsSaveExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FreeplayParamsSaveExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.FreeplayParamsSaveExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.FreeplayParamsSaveExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.FreeplayParamsSaveExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FreeplayParamsSaveExit.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreeplayParamsSaveExit.ForeColor = System.Drawing.Color.White
        Me.FreeplayParamsSaveExit.Location = New System.Drawing.Point(591, 515)
        Me.FreeplayParamsSaveExit.Name = "FreeplayParamsSaveExit"
        Me.FreeplayParamsSaveExit.Size = New System.Drawing.Size(170, 52)
        Me.FreeplayParamsSaveExit.TabIndex = 3
        Me.FreeplayParamsSaveExit.Text = "Save and Exit"
        Me.FreeplayParamsSaveExit.UseVisualStyleBackColor = False
        '
        'FreeplayParamsSave
        '
        Me.FreeplayParamsSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.FreeplayParamsSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FreeplayParamsSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FreeplayParamsSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.FreeplayParamsSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.FreeplayParamsSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.FreeplayParamsSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FreeplayParamsSave.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreeplayParamsSave.ForeColor = System.Drawing.Color.White
        Me.FreeplayParamsSave.Location = New System.Drawing.Point(473, 515)
        Me.FreeplayParamsSave.Name = "FreeplayParamsSave"
        Me.FreeplayParamsSave.Size = New System.Drawing.Size(112, 52)
        Me.FreeplayParamsSave.TabIndex = 4
        Me.FreeplayParamsSave.Text = "Save"
        Me.FreeplayParamsSave.UseVisualStyleBackColor = False
        '
        'FreeplayParamsReset
        '
        Me.FreeplayParamsReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.FreeplayParamsReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FreeplayParamsReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FreeplayParamsReset.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.FreeplayParamsReset.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.FreeplayParamsReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.FreeplayParamsReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FreeplayParamsReset.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreeplayParamsReset.ForeColor = System.Drawing.Color.White
        Me.FreeplayParamsReset.Location = New System.Drawing.Point(12, 515)
        Me.FreeplayParamsReset.Name = "FreeplayParamsReset"
        Me.FreeplayParamsReset.Size = New System.Drawing.Size(167, 52)
        Me.FreeplayParamsReset.TabIndex = 5
        Me.FreeplayParamsReset.Text = "Reset Defaults"
        Me.FreeplayParamsReset.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.GroupBox44)
        Me.Panel1.Controls.Add(Me.GroupBox43)
        Me.Panel1.Controls.Add(Me.GroupBox42)
        Me.Panel1.Controls.Add(Me.GroupBox41)
        Me.Panel1.Controls.Add(Me.GroupBox40)
        Me.Panel1.Controls.Add(Me.GroupBox39)
        Me.Panel1.Controls.Add(Me.GroupBox38)
        Me.Panel1.Controls.Add(Me.GroupBox37)
        Me.Panel1.Controls.Add(Me.GroupBox36)
        Me.Panel1.Controls.Add(Me.GroupBox35)
        Me.Panel1.Controls.Add(Me.GroupBox34)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox33)
        Me.Panel1.Controls.Add(Me.GroupBox32)
        Me.Panel1.Controls.Add(Me.GroupBox31)
        Me.Panel1.Controls.Add(Me.GroupBox30)
        Me.Panel1.Controls.Add(Me.GroupBox29)
        Me.Panel1.Controls.Add(Me.GroupBox28)
        Me.Panel1.Controls.Add(Me.GroupBox27)
        Me.Panel1.Controls.Add(Me.GroupBox26)
        Me.Panel1.Controls.Add(Me.GroupBox25)
        Me.Panel1.Controls.Add(Me.GroupBox24)
        Me.Panel1.Controls.Add(Me.GroupBox23)
        Me.Panel1.Controls.Add(Me.GroupBox22)
        Me.Panel1.Controls.Add(Me.GroupBox21)
        Me.Panel1.Controls.Add(Me.GroupBox20)
        Me.Panel1.Controls.Add(Me.GroupBox19)
        Me.Panel1.Controls.Add(Me.GroupBox18)
        Me.Panel1.Controls.Add(Me.GroupBox17)
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.GroupBox15)
        Me.Panel1.Controls.Add(Me.GroupBox14)
        Me.Panel1.Controls.Add(Me.GroupBox13)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(12, 158)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(749, 342)
        Me.Panel1.TabIndex = 6
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Label159)
        Me.GroupBox44.Controls.Add(Me.TextBox158)
        Me.GroupBox44.Controls.Add(Me.TextBox159)
        Me.GroupBox44.Controls.Add(Me.CheckBox44)
        Me.GroupBox44.Controls.Add(Me.Label160)
        Me.GroupBox44.Controls.Add(Me.Label161)
        Me.GroupBox44.Controls.Add(Me.TextBox160)
        Me.GroupBox44.ForeColor = System.Drawing.Color.White
        Me.GroupBox44.Location = New System.Drawing.Point(5, 4808)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox44.TabIndex = 114
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Electrocution"
        Me.GroupBox44.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(441, 46)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(111, 18)
        Me.Label159.TabIndex = 109
        Me.Label159.Text = "Area Radius:"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(558, 41)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(133, 26)
        Me.TextBox158.TabIndex = 110
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(247, 59)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(133, 26)
        Me.TextBox159.TabIndex = 106
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox44.TabIndex = 102
        Me.CheckBox44.Text = "Enabled"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(180, 62)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(61, 18)
        Me.Label160.TabIndex = 105
        Me.Label160.Text = "Worth:"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(142, 27)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(99, 18)
        Me.Label161.TabIndex = 103
        Me.Label161.Text = "Frequency:"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(247, 24)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(133, 26)
        Me.TextBox160.TabIndex = 104
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label155)
        Me.GroupBox43.Controls.Add(Me.TextBox154)
        Me.GroupBox43.Controls.Add(Me.TextBox155)
        Me.GroupBox43.Controls.Add(Me.CheckBox43)
        Me.GroupBox43.Controls.Add(Me.Label156)
        Me.GroupBox43.Controls.Add(Me.Label157)
        Me.GroupBox43.Controls.Add(Me.TextBox156)
        Me.GroupBox43.ForeColor = System.Drawing.Color.White
        Me.GroupBox43.Location = New System.Drawing.Point(5, 4595)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox43.TabIndex = 113
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Zombie"
        Me.GroupBox43.Visible = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(446, 45)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(107, 18)
        Me.Label155.TabIndex = 109
        Me.Label155.Text = "Ignore Date:"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(558, 41)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(133, 26)
        Me.TextBox154.TabIndex = 110
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(247, 59)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(133, 26)
        Me.TextBox155.TabIndex = 106
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox43.TabIndex = 102
        Me.CheckBox43.Text = "Enabled"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(180, 62)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(61, 18)
        Me.Label156.TabIndex = 105
        Me.Label156.Text = "Worth:"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(142, 27)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(99, 18)
        Me.Label157.TabIndex = 103
        Me.Label157.Text = "Frequency:"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(247, 24)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(133, 26)
        Me.TextBox156.TabIndex = 104
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Label152)
        Me.GroupBox42.Controls.Add(Me.TextBox151)
        Me.GroupBox42.Controls.Add(Me.TextBox152)
        Me.GroupBox42.Controls.Add(Me.CheckBox42)
        Me.GroupBox42.Controls.Add(Me.Label153)
        Me.GroupBox42.Controls.Add(Me.Label154)
        Me.GroupBox42.Controls.Add(Me.TextBox153)
        Me.GroupBox42.ForeColor = System.Drawing.Color.White
        Me.GroupBox42.Location = New System.Drawing.Point(5, 4489)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox42.TabIndex = 113
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Toxic Cloud"
        Me.GroupBox42.Visible = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(417, 44)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(139, 18)
        Me.Label152.TabIndex = 109
        Me.Label152.Text = "Contam. Radius:"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(558, 41)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(133, 26)
        Me.TextBox151.TabIndex = 110
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(247, 59)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(133, 26)
        Me.TextBox152.TabIndex = 106
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox42.TabIndex = 102
        Me.CheckBox42.Text = "Enabled"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(180, 62)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(61, 18)
        Me.Label153.TabIndex = 105
        Me.Label153.Text = "Worth:"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(142, 27)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(99, 18)
        Me.Label154.TabIndex = 103
        Me.Label154.Text = "Frequency:"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(247, 24)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(133, 26)
        Me.TextBox153.TabIndex = 104
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Label149)
        Me.GroupBox41.Controls.Add(Me.TextBox148)
        Me.GroupBox41.Controls.Add(Me.TextBox149)
        Me.GroupBox41.Controls.Add(Me.CheckBox41)
        Me.GroupBox41.Controls.Add(Me.Label150)
        Me.GroupBox41.Controls.Add(Me.Label151)
        Me.GroupBox41.Controls.Add(Me.TextBox150)
        Me.GroupBox41.ForeColor = System.Drawing.Color.White
        Me.GroupBox41.Location = New System.Drawing.Point(5, 4383)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox41.TabIndex = 112
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Murder"
        Me.GroupBox41.Visible = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(427, 44)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(129, 18)
        Me.Label149.TabIndex = 109
        Me.Label149.Text = "Attract Radius:"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(558, 41)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(133, 26)
        Me.TextBox148.TabIndex = 110
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(247, 59)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(133, 26)
        Me.TextBox149.TabIndex = 106
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox41.TabIndex = 102
        Me.CheckBox41.Text = "Enabled"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(180, 62)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(61, 18)
        Me.Label150.TabIndex = 105
        Me.Label150.Text = "Worth:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(142, 27)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(99, 18)
        Me.Label151.TabIndex = 103
        Me.Label151.Text = "Frequency:"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(247, 24)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(133, 26)
        Me.TextBox150.TabIndex = 104
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label144)
        Me.GroupBox40.Controls.Add(Me.TextBox143)
        Me.GroupBox40.Controls.Add(Me.TextBox146)
        Me.GroupBox40.Controls.Add(Me.CheckBox40)
        Me.GroupBox40.Controls.Add(Me.Label147)
        Me.GroupBox40.Controls.Add(Me.Label148)
        Me.GroupBox40.Controls.Add(Me.TextBox147)
        Me.GroupBox40.ForeColor = System.Drawing.Color.White
        Me.GroupBox40.Location = New System.Drawing.Point(5, 4277)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox40.TabIndex = 111
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Missing Person"
        Me.GroupBox40.Visible = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(441, 44)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(111, 18)
        Me.Label144.TabIndex = 109
        Me.Label144.Text = "Injure Factor"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(558, 41)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(133, 26)
        Me.TextBox143.TabIndex = 110
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(247, 59)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(133, 26)
        Me.TextBox146.TabIndex = 106
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox40.TabIndex = 102
        Me.CheckBox40.Text = "Enabled"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(180, 62)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(61, 18)
        Me.Label147.TabIndex = 105
        Me.Label147.Text = "Worth:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(142, 27)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(99, 18)
        Me.Label148.TabIndex = 103
        Me.Label148.Text = "Frequency:"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(247, 24)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(133, 26)
        Me.TextBox147.TabIndex = 104
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.TextBox144)
        Me.GroupBox39.Controls.Add(Me.CheckBox39)
        Me.GroupBox39.Controls.Add(Me.Label145)
        Me.GroupBox39.Controls.Add(Me.Label146)
        Me.GroupBox39.Controls.Add(Me.TextBox145)
        Me.GroupBox39.ForeColor = System.Drawing.Color.White
        Me.GroupBox39.Location = New System.Drawing.Point(5, 4205)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(724, 66)
        Me.GroupBox39.TabIndex = 111
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Damaged Fire Hydrant"
        Me.GroupBox39.Visible = False
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(558, 24)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(133, 26)
        Me.TextBox144.TabIndex = 106
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(27, 26)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox39.TabIndex = 102
        Me.CheckBox39.Text = "Enabled"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(491, 27)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(61, 18)
        Me.Label145.TabIndex = 105
        Me.Label145.Text = "Worth:"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(142, 27)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(99, 18)
        Me.Label146.TabIndex = 103
        Me.Label146.Text = "Frequency:"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(247, 24)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(133, 26)
        Me.TextBox145.TabIndex = 104
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label141)
        Me.GroupBox38.Controls.Add(Me.TextBox140)
        Me.GroupBox38.Controls.Add(Me.TextBox141)
        Me.GroupBox38.Controls.Add(Me.CheckBox38)
        Me.GroupBox38.Controls.Add(Me.Label142)
        Me.GroupBox38.Controls.Add(Me.Label143)
        Me.GroupBox38.Controls.Add(Me.TextBox142)
        Me.GroupBox38.ForeColor = System.Drawing.Color.White
        Me.GroupBox38.Location = New System.Drawing.Point(5, 4099)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox38.TabIndex = 110
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Sniper Attack"
        Me.GroupBox38.Visible = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(397, 45)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(209, 18)
        Me.Label141.TabIndex = 109
        Me.Label141.Text = "Min time between events:"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(612, 41)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(79, 26)
        Me.TextBox140.TabIndex = 110
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(247, 59)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(133, 26)
        Me.TextBox141.TabIndex = 106
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox38.TabIndex = 102
        Me.CheckBox38.Text = "Enabled"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(180, 62)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(61, 18)
        Me.Label142.TabIndex = 105
        Me.Label142.Text = "Worth:"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(142, 27)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(99, 18)
        Me.Label143.TabIndex = 103
        Me.Label143.Text = "Frequency:"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(247, 24)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(133, 26)
        Me.TextBox142.TabIndex = 104
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label129)
        Me.GroupBox37.Controls.Add(Me.TextBox128)
        Me.GroupBox37.Controls.Add(Me.TextBox129)
        Me.GroupBox37.Controls.Add(Me.CheckBox37)
        Me.GroupBox37.Controls.Add(Me.Label130)
        Me.GroupBox37.Controls.Add(Me.Label131)
        Me.GroupBox37.Controls.Add(Me.TextBox130)
        Me.GroupBox37.ForeColor = System.Drawing.Color.White
        Me.GroupBox37.Location = New System.Drawing.Point(5, 3463)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox37.TabIndex = 109
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Bird Flu"
        Me.GroupBox37.Visible = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(397, 47)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(188, 18)
        Me.Label129.TabIndex = 107
        Me.Label129.Text = "Contamination Radius:"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(591, 44)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(100, 26)
        Me.TextBox128.TabIndex = 108
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(247, 59)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(133, 26)
        Me.TextBox129.TabIndex = 106
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox37.TabIndex = 102
        Me.CheckBox37.Text = "Enabled"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(180, 62)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(61, 18)
        Me.Label130.TabIndex = 105
        Me.Label130.Text = "Worth:"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(142, 27)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(99, 18)
        Me.Label131.TabIndex = 103
        Me.Label131.Text = "Frequency:"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(247, 24)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(133, 26)
        Me.TextBox130.TabIndex = 104
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label134)
        Me.GroupBox36.Controls.Add(Me.TextBox133)
        Me.GroupBox36.Controls.Add(Me.Label133)
        Me.GroupBox36.Controls.Add(Me.TextBox132)
        Me.GroupBox36.Controls.Add(Me.Label132)
        Me.GroupBox36.Controls.Add(Me.TextBox131)
        Me.GroupBox36.Controls.Add(Me.Label126)
        Me.GroupBox36.Controls.Add(Me.TextBox125)
        Me.GroupBox36.Controls.Add(Me.TextBox126)
        Me.GroupBox36.Controls.Add(Me.CheckBox36)
        Me.GroupBox36.Controls.Add(Me.Label127)
        Me.GroupBox36.Controls.Add(Me.Label128)
        Me.GroupBox36.Controls.Add(Me.TextBox127)
        Me.GroupBox36.ForeColor = System.Drawing.Color.White
        Me.GroupBox36.Location = New System.Drawing.Point(5, 3569)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(724, 136)
        Me.GroupBox36.TabIndex = 109
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Hailstorm"
        Me.GroupBox36.Visible = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(447, 97)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(105, 18)
        Me.Label134.TabIndex = 113
        Me.Label134.Text = "Min Damage"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(558, 94)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(133, 26)
        Me.TextBox133.TabIndex = 114
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(438, 62)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(114, 18)
        Me.Label133.TabIndex = 111
        Me.Label133.Text = "Max Damage:"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(558, 59)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(133, 26)
        Me.TextBox132.TabIndex = 112
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(135, 98)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(106, 18)
        Me.Label132.TabIndex = 109
        Me.Label132.Text = "Max Victims:"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(247, 94)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(133, 26)
        Me.TextBox131.TabIndex = 110
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(450, 27)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(102, 18)
        Me.Label126.TabIndex = 107
        Me.Label126.Text = "Min Victims:"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(558, 23)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(133, 26)
        Me.TextBox125.TabIndex = 108
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(247, 59)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(133, 26)
        Me.TextBox126.TabIndex = 106
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(27, 61)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox36.TabIndex = 102
        Me.CheckBox36.Text = "Enabled"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(180, 62)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(61, 18)
        Me.Label127.TabIndex = 105
        Me.Label127.Text = "Worth:"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(142, 27)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(99, 18)
        Me.Label128.TabIndex = 103
        Me.Label128.Text = "Frequency:"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(247, 24)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(133, 26)
        Me.TextBox127.TabIndex = 104
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.TextBox123)
        Me.GroupBox35.Controls.Add(Me.CheckBox35)
        Me.GroupBox35.Controls.Add(Me.Label135)
        Me.GroupBox35.Controls.Add(Me.Label124)
        Me.GroupBox35.Controls.Add(Me.TextBox134)
        Me.GroupBox35.Controls.Add(Me.Label120)
        Me.GroupBox35.Controls.Add(Me.Label125)
        Me.GroupBox35.Controls.Add(Me.TextBox119)
        Me.GroupBox35.Controls.Add(Me.TextBox124)
        Me.GroupBox35.ForeColor = System.Drawing.Color.White
        Me.GroupBox35.Location = New System.Drawing.Point(5, 3711)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox35.TabIndex = 109
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Hit and Run Driver"
        Me.GroupBox35.Visible = False
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(247, 59)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(133, 26)
        Me.TextBox123.TabIndex = 106
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox35.TabIndex = 102
        Me.CheckBox35.Text = "Enabled"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(392, 28)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(160, 18)
        Me.Label135.TabIndex = 109
        Me.Label135.Text = "Max Path Distance:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(180, 62)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(61, 18)
        Me.Label124.TabIndex = 105
        Me.Label124.Text = "Worth:"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(558, 24)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(133, 26)
        Me.TextBox134.TabIndex = 110
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(391, 63)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(209, 18)
        Me.Label120.TabIndex = 107
        Me.Label120.Text = "Min time between events:"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(142, 27)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(99, 18)
        Me.Label125.TabIndex = 103
        Me.Label125.Text = "Frequency:"
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(606, 59)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(85, 26)
        Me.TextBox119.TabIndex = 108
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(247, 24)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(133, 26)
        Me.TextBox124.TabIndex = 104
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label137)
        Me.GroupBox34.Controls.Add(Me.TextBox136)
        Me.GroupBox34.Controls.Add(Me.Label136)
        Me.GroupBox34.Controls.Add(Me.TextBox135)
        Me.GroupBox34.Controls.Add(Me.Label123)
        Me.GroupBox34.Controls.Add(Me.TextBox122)
        Me.GroupBox34.Controls.Add(Me.TextBox120)
        Me.GroupBox34.Controls.Add(Me.CheckBox34)
        Me.GroupBox34.Controls.Add(Me.Label121)
        Me.GroupBox34.Controls.Add(Me.Label122)
        Me.GroupBox34.Controls.Add(Me.TextBox121)
        Me.GroupBox34.ForeColor = System.Drawing.Color.White
        Me.GroupBox34.Location = New System.Drawing.Point(5, 3817)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(724, 134)
        Me.GroupBox34.TabIndex = 109
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Traffic Jam"
        Me.GroupBox34.Visible = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(406, 79)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(146, 18)
        Me.Label137.TabIndex = 111
        Me.Label137.Text = "Num Cars at End:"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(558, 76)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(133, 26)
        Me.TextBox136.TabIndex = 112
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(90, 96)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(146, 18)
        Me.Label136.TabIndex = 109
        Me.Label136.Text = "Countdown Time:"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(247, 93)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(133, 26)
        Me.TextBox135.TabIndex = 110
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(397, 44)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(155, 18)
        Me.Label123.TabIndex = 107
        Me.Label123.Text = "Num Cars at Start:"
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(558, 41)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(133, 26)
        Me.TextBox122.TabIndex = 108
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(247, 59)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(133, 26)
        Me.TextBox120.TabIndex = 106
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(27, 61)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox34.TabIndex = 102
        Me.CheckBox34.Text = "Enabled"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(180, 62)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(61, 18)
        Me.Label121.TabIndex = 105
        Me.Label121.Text = "Worth:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(142, 27)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(99, 18)
        Me.Label122.TabIndex = 103
        Me.Label122.Text = "Frequency:"
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(247, 24)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(133, 26)
        Me.TextBox121.TabIndex = 104
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox139)
        Me.GroupBox5.Controls.Add(Me.Label140)
        Me.GroupBox5.Controls.Add(Me.TextBox137)
        Me.GroupBox5.Controls.Add(Me.Label138)
        Me.GroupBox5.Controls.Add(Me.Label139)
        Me.GroupBox5.Controls.Add(Me.TextBox138)
        Me.GroupBox5.Controls.Add(Me.Label117)
        Me.GroupBox5.Controls.Add(Me.TextBox116)
        Me.GroupBox5.Controls.Add(Me.TextBox117)
        Me.GroupBox5.Controls.Add(Me.CheckBox33)
        Me.GroupBox5.Controls.Add(Me.Label118)
        Me.GroupBox5.Controls.Add(Me.Label119)
        Me.GroupBox5.Controls.Add(Me.TextBox118)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(5, 3957)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(724, 136)
        Me.GroupBox5.TabIndex = 109
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Saboteur"
        Me.GroupBox5.Visible = False
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(596, 95)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(95, 26)
        Me.TextBox139.TabIndex = 114
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(397, 98)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(193, 18)
        Me.Label140.TabIndex = 113
        Me.Label140.Text = "Avg. Time till Explosion:"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(558, 59)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(133, 26)
        Me.TextBox137.TabIndex = 112
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(423, 62)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(129, 18)
        Me.Label138.TabIndex = 111
        Me.Label138.Text = "Saboteur Time:"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(151, 98)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(90, 18)
        Me.Label139.TabIndex = 109
        Me.Label139.Text = "Wait Time:"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(247, 95)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(133, 26)
        Me.TextBox138.TabIndex = 110
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(397, 27)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(209, 18)
        Me.Label117.TabIndex = 107
        Me.Label117.Text = "Min time between events:"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(612, 23)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(79, 26)
        Me.TextBox116.TabIndex = 108
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(247, 59)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(133, 26)
        Me.TextBox117.TabIndex = 106
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(27, 61)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox33.TabIndex = 102
        Me.CheckBox33.Text = "Enabled"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(180, 62)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(61, 18)
        Me.Label118.TabIndex = 105
        Me.Label118.Text = "Worth:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(142, 27)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(99, 18)
        Me.Label119.TabIndex = 103
        Me.Label119.Text = "Frequency:"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(247, 24)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(133, 26)
        Me.TextBox118.TabIndex = 104
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label158)
        Me.GroupBox1.Controls.Add(Me.TextBox157)
        Me.GroupBox1.Controls.Add(Me.Label97)
        Me.GroupBox1.Controls.Add(Me.TextBox97)
        Me.GroupBox1.Controls.Add(Me.TextBox114)
        Me.GroupBox1.Controls.Add(Me.CheckBox32)
        Me.GroupBox1.Controls.Add(Me.Label99)
        Me.GroupBox1.Controls.Add(Me.Label116)
        Me.GroupBox1.Controls.Add(Me.TextBox115)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(5, 4701)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(724, 101)
        Me.GroupBox1.TabIndex = 109
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = """Sylvester"" Fireworks"
        Me.GroupBox1.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(445, 62)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(107, 18)
        Me.Label158.TabIndex = 109
        Me.Label158.Text = "Ignore Date:"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(558, 59)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(133, 26)
        Me.TextBox157.TabIndex = 110
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(470, 27)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(82, 18)
        Me.Label97.TabIndex = 107
        Me.Label97.Text = "Duration:"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(558, 24)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(133, 26)
        Me.TextBox97.TabIndex = 108
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(247, 59)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(133, 26)
        Me.TextBox114.TabIndex = 106
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox32.TabIndex = 102
        Me.CheckBox32.Text = "Enabled"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(180, 62)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(61, 18)
        Me.Label99.TabIndex = 105
        Me.Label99.Text = "Worth:"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(142, 27)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(99, 18)
        Me.Label116.TabIndex = 103
        Me.Label116.Text = "Frequency:"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(247, 24)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(133, 26)
        Me.TextBox115.TabIndex = 104
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.TextBox112)
        Me.GroupBox33.Controls.Add(Me.Label114)
        Me.GroupBox33.Controls.Add(Me.Label115)
        Me.GroupBox33.Controls.Add(Me.TextBox113)
        Me.GroupBox33.Controls.Add(Me.TextBox110)
        Me.GroupBox33.Controls.Add(Me.Label112)
        Me.GroupBox33.Controls.Add(Me.Label113)
        Me.GroupBox33.Controls.Add(Me.TextBox111)
        Me.GroupBox33.Controls.Add(Me.TextBox63)
        Me.GroupBox33.Controls.Add(Me.Label66)
        Me.GroupBox33.Controls.Add(Me.Label65)
        Me.GroupBox33.Controls.Add(Me.CheckBox31)
        Me.GroupBox33.Controls.Add(Me.TextBox64)
        Me.GroupBox33.ForeColor = System.Drawing.Color.White
        Me.GroupBox33.Location = New System.Drawing.Point(5, 3324)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(724, 133)
        Me.GroupBox33.TabIndex = 5
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Earthquake"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(530, 59)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(133, 26)
        Me.TextBox112.TabIndex = 119
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(388, 28)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(136, 18)
        Me.Label114.TabIndex = 116
        Me.Label114.Text = "Shake Duration:"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(387, 63)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(137, 18)
        Me.Label115.TabIndex = 118
        Me.Label115.Text = "Shake Strength:"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(530, 25)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(133, 26)
        Me.TextBox113.TabIndex = 117
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(530, 92)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(133, 26)
        Me.TextBox110.TabIndex = 115
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(101, 94)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(140, 18)
        Me.Label112.TabIndex = 112
        Me.Label112.Text = "Burning Houses:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(388, 94)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(139, 18)
        Me.Label113.TabIndex = 114
        Me.Label113.Text = "Injured Persons:"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(247, 91)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(133, 26)
        Me.TextBox111.TabIndex = 113
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(247, 59)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(133, 26)
        Me.TextBox63.TabIndex = 111
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(142, 27)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(99, 18)
        Me.Label66.TabIndex = 108
        Me.Label66.Text = "Frequency:"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(180, 62)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(61, 18)
        Me.Label65.TabIndex = 110
        Me.Label65.Text = "Worth:"
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(27, 63)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox31.TabIndex = 107
        Me.CheckBox31.Text = "Enabled"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(247, 24)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(133, 26)
        Me.TextBox64.TabIndex = 109
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label111)
        Me.GroupBox32.Controls.Add(Me.TextBox109)
        Me.GroupBox32.Controls.Add(Me.TextBox61)
        Me.GroupBox32.Controls.Add(Me.CheckBox30)
        Me.GroupBox32.Controls.Add(Me.Label63)
        Me.GroupBox32.Controls.Add(Me.Label64)
        Me.GroupBox32.Controls.Add(Me.TextBox62)
        Me.GroupBox32.ForeColor = System.Drawing.Color.White
        Me.GroupBox32.Location = New System.Drawing.Point(5, 3218)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox32.TabIndex = 5
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Attempted Murder"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(397, 47)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(155, 18)
        Me.Label111.TabIndex = 107
        Me.Label111.Text = "Distance to victim:"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(558, 43)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(133, 26)
        Me.TextBox109.TabIndex = 108
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(247, 59)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(133, 26)
        Me.TextBox61.TabIndex = 106
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox30.TabIndex = 102
        Me.CheckBox30.Text = "Enabled"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(180, 62)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(61, 18)
        Me.Label63.TabIndex = 105
        Me.Label63.Text = "Worth:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(142, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(99, 18)
        Me.Label64.TabIndex = 103
        Me.Label64.Text = "Frequency:"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(247, 24)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(133, 26)
        Me.TextBox62.TabIndex = 104
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.TextBox105)
        Me.GroupBox31.Controls.Add(Me.Label107)
        Me.GroupBox31.Controls.Add(Me.TextBox106)
        Me.GroupBox31.Controls.Add(Me.Label108)
        Me.GroupBox31.Controls.Add(Me.TextBox107)
        Me.GroupBox31.Controls.Add(Me.Label109)
        Me.GroupBox31.Controls.Add(Me.Label110)
        Me.GroupBox31.Controls.Add(Me.TextBox108)
        Me.GroupBox31.Controls.Add(Me.TextBox104)
        Me.GroupBox31.Controls.Add(Me.Label106)
        Me.GroupBox31.Controls.Add(Me.TextBox103)
        Me.GroupBox31.Controls.Add(Me.Label105)
        Me.GroupBox31.Controls.Add(Me.TextBox59)
        Me.GroupBox31.Controls.Add(Me.CheckBox29)
        Me.GroupBox31.Controls.Add(Me.Label61)
        Me.GroupBox31.Controls.Add(Me.Label62)
        Me.GroupBox31.Controls.Add(Me.TextBox60)
        Me.GroupBox31.ForeColor = System.Drawing.Color.White
        Me.GroupBox31.Location = New System.Drawing.Point(5, 3044)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(724, 168)
        Me.GroupBox31.TabIndex = 5
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Person with a Gun"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(556, 127)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(133, 26)
        Me.TextBox105.TabIndex = 113
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(446, 130)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(104, 18)
        Me.Label107.TabIndex = 112
        Me.Label107.Text = "Sight Angle:"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(556, 93)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(133, 26)
        Me.TextBox106.TabIndex = 111
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(427, 96)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(123, 18)
        Me.Label108.TabIndex = 110
        Me.Label108.Text = "Shot Duration:"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(556, 59)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(133, 26)
        Me.TextBox107.TabIndex = 109
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(435, 62)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(115, 18)
        Me.Label109.TabIndex = 108
        Me.Label109.Text = "Shoot Power:"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(428, 27)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(122, 18)
        Me.Label110.TabIndex = 106
        Me.Label110.Text = "Shoot Spread:"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(556, 24)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(133, 26)
        Me.TextBox108.TabIndex = 107
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(285, 127)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(133, 26)
        Me.TextBox104.TabIndex = 105
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(138, 130)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(141, 18)
        Me.Label106.TabIndex = 104
        Me.Label106.Text = "Reaction Range:"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(285, 93)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(133, 26)
        Me.TextBox103.TabIndex = 103
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(135, 96)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(144, 18)
        Me.Label105.TabIndex = 102
        Me.Label105.Text = "Shot Resistance:"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(285, 59)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(133, 26)
        Me.TextBox59.TabIndex = 101
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(27, 79)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox29.TabIndex = 97
        Me.CheckBox29.Text = "Enabled"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(218, 62)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(61, 18)
        Me.Label61.TabIndex = 100
        Me.Label61.Text = "Worth:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(180, 27)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(99, 18)
        Me.Label62.TabIndex = 98
        Me.Label62.Text = "Frequency:"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(285, 24)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(133, 26)
        Me.TextBox60.TabIndex = 99
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.TextBox101)
        Me.GroupBox30.Controls.Add(Me.Label103)
        Me.GroupBox30.Controls.Add(Me.TextBox57)
        Me.GroupBox30.Controls.Add(Me.Label104)
        Me.GroupBox30.Controls.Add(Me.CheckBox28)
        Me.GroupBox30.Controls.Add(Me.TextBox102)
        Me.GroupBox30.Controls.Add(Me.Label59)
        Me.GroupBox30.Controls.Add(Me.Label60)
        Me.GroupBox30.Controls.Add(Me.TextBox58)
        Me.GroupBox30.ForeColor = System.Drawing.Color.White
        Me.GroupBox30.Location = New System.Drawing.Point(5, 2938)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox30.TabIndex = 4
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Electrical Fire"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(556, 59)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(133, 26)
        Me.TextBox101.TabIndex = 95
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(411, 62)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(139, 18)
        Me.Label103.TabIndex = 94
        Me.Label103.Text = "Injured Persons:"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(247, 59)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(133, 26)
        Me.TextBox57.TabIndex = 96
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(443, 27)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(107, 18)
        Me.Label104.TabIndex = 92
        Me.Label104.Text = "Burn House:"
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox28.TabIndex = 92
        Me.CheckBox28.Text = "Enabled"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(556, 24)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(133, 26)
        Me.TextBox102.TabIndex = 93
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(180, 62)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(61, 18)
        Me.Label59.TabIndex = 95
        Me.Label59.Text = "Worth:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(142, 27)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(99, 18)
        Me.Label60.TabIndex = 93
        Me.Label60.Text = "Frequency:"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(247, 24)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(133, 26)
        Me.TextBox58.TabIndex = 94
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.TextBox55)
        Me.GroupBox29.Controls.Add(Me.CheckBox27)
        Me.GroupBox29.Controls.Add(Me.Label57)
        Me.GroupBox29.Controls.Add(Me.Label58)
        Me.GroupBox29.Controls.Add(Me.TextBox56)
        Me.GroupBox29.ForeColor = System.Drawing.Color.White
        Me.GroupBox29.Location = New System.Drawing.Point(5, 2832)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox29.TabIndex = 4
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Gas Explosion"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(247, 60)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(133, 26)
        Me.TextBox55.TabIndex = 91
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox27.TabIndex = 87
        Me.CheckBox27.Text = "Enabled"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(180, 63)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(61, 18)
        Me.Label57.TabIndex = 90
        Me.Label57.Text = "Worth:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(142, 28)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(99, 18)
        Me.Label58.TabIndex = 88
        Me.Label58.Text = "Frequency:"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(247, 25)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(133, 26)
        Me.TextBox56.TabIndex = 89
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label102)
        Me.GroupBox28.Controls.Add(Me.TextBox100)
        Me.GroupBox28.Controls.Add(Me.TextBox53)
        Me.GroupBox28.Controls.Add(Me.CheckBox26)
        Me.GroupBox28.Controls.Add(Me.Label55)
        Me.GroupBox28.Controls.Add(Me.Label56)
        Me.GroupBox28.Controls.Add(Me.TextBox54)
        Me.GroupBox28.ForeColor = System.Drawing.Color.White
        Me.GroupBox28.Location = New System.Drawing.Point(5, 2726)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox28.TabIndex = 4
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Vehicle Fire"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(408, 46)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(152, 18)
        Me.Label102.TabIndex = 87
        Me.Label102.Text = "Time till explosion:"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(566, 43)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(133, 26)
        Me.TextBox100.TabIndex = 88
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(247, 59)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(133, 26)
        Me.TextBox53.TabIndex = 86
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox26.TabIndex = 82
        Me.CheckBox26.Text = "Enabled"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(180, 62)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(61, 18)
        Me.Label55.TabIndex = 85
        Me.Label55.Text = "Worth:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(142, 27)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 18)
        Me.Label56.TabIndex = 83
        Me.Label56.Text = "Frequency:"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(247, 24)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(133, 26)
        Me.TextBox54.TabIndex = 84
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.TextBox98)
        Me.GroupBox27.Controls.Add(Me.Label100)
        Me.GroupBox27.Controls.Add(Me.TextBox99)
        Me.GroupBox27.Controls.Add(Me.Label101)
        Me.GroupBox27.Controls.Add(Me.TextBox51)
        Me.GroupBox27.Controls.Add(Me.CheckBox25)
        Me.GroupBox27.Controls.Add(Me.Label53)
        Me.GroupBox27.Controls.Add(Me.Label54)
        Me.GroupBox27.Controls.Add(Me.TextBox52)
        Me.GroupBox27.ForeColor = System.Drawing.Color.White
        Me.GroupBox27.Location = New System.Drawing.Point(5, 2620)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox27.TabIndex = 4
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Suicide by Window"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(550, 59)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(133, 26)
        Me.TextBox98.TabIndex = 85
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(425, 62)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(114, 18)
        Me.Label100.TabIndex = 84
        Me.Label100.Text = "Waiting Time:"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(550, 24)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(133, 26)
        Me.TextBox99.TabIndex = 83
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(408, 26)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(136, 18)
        Me.Label101.TabIndex = 82
        Me.Label101.Text = "Change of mind:"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(247, 59)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(133, 26)
        Me.TextBox51.TabIndex = 81
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox25.TabIndex = 77
        Me.CheckBox25.Text = "Enabled"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(180, 62)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(61, 18)
        Me.Label53.TabIndex = 80
        Me.Label53.Text = "Worth:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(142, 27)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(99, 18)
        Me.Label54.TabIndex = 78
        Me.Label54.Text = "Frequency:"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(247, 24)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(133, 26)
        Me.TextBox52.TabIndex = 79
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.TextBox96)
        Me.GroupBox26.Controls.Add(Me.Label98)
        Me.GroupBox26.Controls.Add(Me.TextBox49)
        Me.GroupBox26.Controls.Add(Me.Label52)
        Me.GroupBox26.Controls.Add(Me.Label51)
        Me.GroupBox26.Controls.Add(Me.CheckBox24)
        Me.GroupBox26.Controls.Add(Me.TextBox50)
        Me.GroupBox26.ForeColor = System.Drawing.Color.White
        Me.GroupBox26.Location = New System.Drawing.Point(5, 2514)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox26.TabIndex = 4
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Suicide by Railway Track"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(550, 44)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(133, 26)
        Me.TextBox96.TabIndex = 75
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(408, 46)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(136, 18)
        Me.Label98.TabIndex = 74
        Me.Label98.Text = "Change of mind:"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(247, 60)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(133, 26)
        Me.TextBox49.TabIndex = 76
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(142, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(99, 18)
        Me.Label52.TabIndex = 73
        Me.Label52.Text = "Frequency:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(180, 63)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(61, 18)
        Me.Label51.TabIndex = 75
        Me.Label51.Text = "Worth:"
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox24.TabIndex = 72
        Me.CheckBox24.Text = "Enabled"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(247, 25)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(133, 26)
        Me.TextBox50.TabIndex = 74
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.TextBox47)
        Me.GroupBox25.Controls.Add(Me.CheckBox23)
        Me.GroupBox25.Controls.Add(Me.Label49)
        Me.GroupBox25.Controls.Add(Me.Label50)
        Me.GroupBox25.Controls.Add(Me.TextBox48)
        Me.GroupBox25.ForeColor = System.Drawing.Color.White
        Me.GroupBox25.Location = New System.Drawing.Point(5, 2408)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox25.TabIndex = 4
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Suicide by Drowining"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(247, 58)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(133, 26)
        Me.TextBox47.TabIndex = 71
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(27, 44)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox23.TabIndex = 67
        Me.CheckBox23.Text = "Enabled"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(180, 61)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 18)
        Me.Label49.TabIndex = 70
        Me.Label49.Text = "Worth:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(142, 26)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(99, 18)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "Frequency:"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(247, 23)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(133, 26)
        Me.TextBox48.TabIndex = 69
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.TextBox93)
        Me.GroupBox24.Controls.Add(Me.TextBox45)
        Me.GroupBox24.Controls.Add(Me.Label95)
        Me.GroupBox24.Controls.Add(Me.CheckBox22)
        Me.GroupBox24.Controls.Add(Me.Label96)
        Me.GroupBox24.Controls.Add(Me.Label47)
        Me.GroupBox24.Controls.Add(Me.TextBox94)
        Me.GroupBox24.Controls.Add(Me.Label48)
        Me.GroupBox24.Controls.Add(Me.TextBox46)
        Me.GroupBox24.ForeColor = System.Drawing.Color.White
        Me.GroupBox24.Location = New System.Drawing.Point(5, 2302)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox24.TabIndex = 4
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Pickpocketing"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(550, 60)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(133, 26)
        Me.TextBox93.TabIndex = 69
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(247, 60)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(133, 26)
        Me.TextBox45.TabIndex = 66
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(425, 64)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(119, 18)
        Me.Label95.TabIndex = 68
        Me.Label95.Text = "Max Distance:"
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox22.TabIndex = 62
        Me.CheckBox22.Text = "Enabled"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(460, 28)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(84, 18)
        Me.Label96.TabIndex = 66
        Me.Label96.Text = "Is Armed:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(180, 63)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(61, 18)
        Me.Label47.TabIndex = 65
        Me.Label47.Text = "Worth:"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(550, 25)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(133, 26)
        Me.TextBox94.TabIndex = 67
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(142, 28)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(99, 18)
        Me.Label48.TabIndex = 63
        Me.Label48.Text = "Frequency:"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(247, 25)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(133, 26)
        Me.TextBox46.TabIndex = 64
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TextBox91)
        Me.GroupBox23.Controls.Add(Me.Label93)
        Me.GroupBox23.Controls.Add(Me.Label94)
        Me.GroupBox23.Controls.Add(Me.TextBox92)
        Me.GroupBox23.Controls.Add(Me.TextBox43)
        Me.GroupBox23.Controls.Add(Me.CheckBox21)
        Me.GroupBox23.Controls.Add(Me.Label45)
        Me.GroupBox23.Controls.Add(Me.Label46)
        Me.GroupBox23.Controls.Add(Me.TextBox44)
        Me.GroupBox23.ForeColor = System.Drawing.Color.White
        Me.GroupBox23.Location = New System.Drawing.Point(5, 2196)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox23.TabIndex = 4
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Bank Robbery"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(550, 60)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(133, 26)
        Me.TextBox91.TabIndex = 65
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(425, 64)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(119, 18)
        Me.Label93.TabIndex = 64
        Me.Label93.Text = "Max Distance:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(432, 28)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(112, 18)
        Me.Label94.TabIndex = 62
        Me.Label94.Text = "Time in bank:"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(550, 25)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(133, 26)
        Me.TextBox92.TabIndex = 63
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(247, 60)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(133, 26)
        Me.TextBox43.TabIndex = 61
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox21.TabIndex = 57
        Me.CheckBox21.Text = "Enabled"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(180, 63)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(61, 18)
        Me.Label45.TabIndex = 60
        Me.Label45.Text = "Worth:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(142, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(99, 18)
        Me.Label46.TabIndex = 58
        Me.Label46.Text = "Frequency:"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(247, 25)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(133, 26)
        Me.TextBox44.TabIndex = 59
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label92)
        Me.GroupBox22.Controls.Add(Me.TextBox90)
        Me.GroupBox22.Controls.Add(Me.Label43)
        Me.GroupBox22.Controls.Add(Me.TextBox41)
        Me.GroupBox22.Controls.Add(Me.Label44)
        Me.GroupBox22.Controls.Add(Me.TextBox42)
        Me.GroupBox22.Controls.Add(Me.Label88)
        Me.GroupBox22.Controls.Add(Me.TextBox86)
        Me.GroupBox22.Controls.Add(Me.Label89)
        Me.GroupBox22.Controls.Add(Me.TextBox87)
        Me.GroupBox22.Controls.Add(Me.TextBox88)
        Me.GroupBox22.Controls.Add(Me.Label90)
        Me.GroupBox22.Controls.Add(Me.Label91)
        Me.GroupBox22.Controls.Add(Me.TextBox89)
        Me.GroupBox22.Controls.Add(Me.CheckBox20)
        Me.GroupBox22.ForeColor = System.Drawing.Color.White
        Me.GroupBox22.Location = New System.Drawing.Point(5, 2038)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(724, 152)
        Me.GroupBox22.TabIndex = 3
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Demonstration"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(414, 119)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(164, 18)
        Me.Label92.TabIndex = 94
        Me.Label92.Text = "Max Attract Radius:"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(584, 116)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(133, 26)
        Me.TextBox90.TabIndex = 95
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(391, 87)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(186, 18)
        Me.Label43.TabIndex = 92
        Me.Label43.Text = "Molotov Cocktail Time:"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(583, 84)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(133, 26)
        Me.TextBox41.TabIndex = 93
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(440, 55)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(137, 18)
        Me.Label44.TabIndex = 90
        Me.Label44.Text = "Calm down Time"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(583, 52)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(133, 26)
        Me.TextBox42.TabIndex = 91
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(409, 24)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(168, 18)
        Me.Label88.TabIndex = 88
        Me.Label88.Text = "Max Demonstrators:"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(582, 21)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(133, 26)
        Me.TextBox86.TabIndex = 89
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(125, 103)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(119, 18)
        Me.Label89.TabIndex = 86
        Me.Label89.Text = "Max Distance:"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(250, 100)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(133, 26)
        Me.TextBox87.TabIndex = 87
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(250, 68)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(133, 26)
        Me.TextBox88.TabIndex = 85
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(183, 71)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(61, 18)
        Me.Label90.TabIndex = 84
        Me.Label90.Text = "Worth:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(145, 40)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(99, 18)
        Me.Label91.TabIndex = 82
        Me.Label91.Text = "Frequency:"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(250, 37)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(133, 26)
        Me.TextBox89.TabIndex = 83
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(27, 70)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox20.TabIndex = 52
        Me.CheckBox20.Text = "Enabled"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.TextBox84)
        Me.GroupBox21.Controls.Add(Me.TextBox39)
        Me.GroupBox21.Controls.Add(Me.Label86)
        Me.GroupBox21.Controls.Add(Me.CheckBox19)
        Me.GroupBox21.Controls.Add(Me.Label87)
        Me.GroupBox21.Controls.Add(Me.Label41)
        Me.GroupBox21.Controls.Add(Me.TextBox85)
        Me.GroupBox21.Controls.Add(Me.Label42)
        Me.GroupBox21.Controls.Add(Me.TextBox40)
        Me.GroupBox21.ForeColor = System.Drawing.Color.White
        Me.GroupBox21.Location = New System.Drawing.Point(5, 1932)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox21.TabIndex = 3
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Arsonist"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(566, 59)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(133, 26)
        Me.TextBox84.TabIndex = 54
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(247, 59)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(133, 26)
        Me.TextBox39.TabIndex = 51
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(443, 62)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(119, 18)
        Me.Label86.TabIndex = 53
        Me.Label86.Text = "Max Distance:"
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox19.TabIndex = 47
        Me.CheckBox19.Text = "Enabled"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(403, 27)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(159, 18)
        Me.Label87.TabIndex = 51
        Me.Label87.Text = "Time to next arson:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(180, 62)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(61, 18)
        Me.Label41.TabIndex = 50
        Me.Label41.Text = "Worth:"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(566, 24)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(133, 26)
        Me.TextBox85.TabIndex = 52
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(142, 27)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(99, 18)
        Me.Label42.TabIndex = 48
        Me.Label42.Text = "Frequency:"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(247, 24)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(133, 26)
        Me.TextBox40.TabIndex = 49
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox82)
        Me.GroupBox20.Controls.Add(Me.Label84)
        Me.GroupBox20.Controls.Add(Me.Label85)
        Me.GroupBox20.Controls.Add(Me.TextBox83)
        Me.GroupBox20.Controls.Add(Me.TextBox37)
        Me.GroupBox20.Controls.Add(Me.CheckBox18)
        Me.GroupBox20.Controls.Add(Me.Label39)
        Me.GroupBox20.Controls.Add(Me.Label40)
        Me.GroupBox20.Controls.Add(Me.TextBox38)
        Me.GroupBox20.ForeColor = System.Drawing.Color.White
        Me.GroupBox20.Location = New System.Drawing.Point(5, 1826)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Hostage Taking"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(553, 60)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(133, 26)
        Me.TextBox82.TabIndex = 50
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(428, 63)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(119, 18)
        Me.Label84.TabIndex = 49
        Me.Label84.Text = "Max Distance:"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(415, 28)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(132, 18)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "Flight Car Time:"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(553, 25)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(133, 26)
        Me.TextBox83.TabIndex = 48
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(247, 60)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(133, 26)
        Me.TextBox37.TabIndex = 46
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox18.TabIndex = 42
        Me.CheckBox18.Text = "Enabled"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(180, 63)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(61, 18)
        Me.Label39.TabIndex = 45
        Me.Label39.Text = "Worth:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(142, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(99, 18)
        Me.Label40.TabIndex = 43
        Me.Label40.Text = "Frequency:"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(247, 25)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(133, 26)
        Me.TextBox38.TabIndex = 44
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label37)
        Me.GroupBox19.Controls.Add(Me.TextBox35)
        Me.GroupBox19.Controls.Add(Me.Label38)
        Me.GroupBox19.Controls.Add(Me.TextBox36)
        Me.GroupBox19.Controls.Add(Me.Label80)
        Me.GroupBox19.Controls.Add(Me.TextBox78)
        Me.GroupBox19.Controls.Add(Me.Label81)
        Me.GroupBox19.Controls.Add(Me.TextBox79)
        Me.GroupBox19.Controls.Add(Me.TextBox80)
        Me.GroupBox19.Controls.Add(Me.Label82)
        Me.GroupBox19.Controls.Add(Me.Label83)
        Me.GroupBox19.Controls.Add(Me.TextBox81)
        Me.GroupBox19.Controls.Add(Me.CheckBox17)
        Me.GroupBox19.ForeColor = System.Drawing.Color.White
        Me.GroupBox19.Location = New System.Drawing.Point(5, 1705)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(724, 115)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Bomb Attack"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(420, 84)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(132, 18)
        Me.Label37.TabIndex = 80
        Me.Label37.Text = "Min Bomb Time:"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(558, 81)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(133, 26)
        Me.TextBox35.TabIndex = 81
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(416, 54)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(136, 18)
        Me.Label38.TabIndex = 78
        Me.Label38.Text = "Max Bomb Time:"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(558, 49)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(133, 26)
        Me.TextBox36.TabIndex = 79
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(432, 21)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(119, 18)
        Me.Label80.TabIndex = 76
        Me.Label80.Text = "Max Distance:"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(558, 17)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(133, 26)
        Me.TextBox78.TabIndex = 77
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(157, 84)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(84, 18)
        Me.Label81.TabIndex = 74
        Me.Label81.Text = "Is Armed:"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(247, 81)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(133, 26)
        Me.TextBox79.TabIndex = 75
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(247, 49)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(133, 26)
        Me.TextBox80.TabIndex = 73
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(180, 52)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(61, 18)
        Me.Label82.TabIndex = 72
        Me.Label82.Text = "Worth:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(142, 21)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(99, 18)
        Me.Label83.TabIndex = 70
        Me.Label83.Text = "Frequency:"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(247, 18)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(133, 26)
        Me.TextBox81.TabIndex = 71
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox17.TabIndex = 37
        Me.CheckBox17.Text = "Enabled"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox76)
        Me.GroupBox18.Controls.Add(Me.Label78)
        Me.GroupBox18.Controls.Add(Me.TextBox77)
        Me.GroupBox18.Controls.Add(Me.Label79)
        Me.GroupBox18.Controls.Add(Me.TextBox33)
        Me.GroupBox18.Controls.Add(Me.CheckBox16)
        Me.GroupBox18.Controls.Add(Me.Label35)
        Me.GroupBox18.Controls.Add(Me.Label36)
        Me.GroupBox18.Controls.Add(Me.TextBox34)
        Me.GroupBox18.ForeColor = System.Drawing.Color.White
        Me.GroupBox18.Location = New System.Drawing.Point(5, 1599)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Fighting People"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(555, 59)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(133, 26)
        Me.TextBox76.TabIndex = 40
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(430, 62)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(119, 18)
        Me.Label78.TabIndex = 39
        Me.Label78.Text = "Max Distance:"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(555, 24)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(133, 26)
        Me.TextBox77.TabIndex = 38
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(446, 27)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(103, 18)
        Me.Label79.TabIndex = 37
        Me.Label79.Text = "Resistance:"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(247, 59)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(133, 26)
        Me.TextBox33.TabIndex = 36
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox16.TabIndex = 32
        Me.CheckBox16.Text = "Enabled"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(180, 62)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(61, 18)
        Me.Label35.TabIndex = 35
        Me.Label35.Text = "Worth:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(142, 27)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(99, 18)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "Frequency:"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(247, 24)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(133, 26)
        Me.TextBox34.TabIndex = 34
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox31)
        Me.GroupBox17.Controls.Add(Me.CheckBox15)
        Me.GroupBox17.Controls.Add(Me.Label33)
        Me.GroupBox17.Controls.Add(Me.Label34)
        Me.GroupBox17.Controls.Add(Me.TextBox32)
        Me.GroupBox17.ForeColor = System.Drawing.Color.White
        Me.GroupBox17.Location = New System.Drawing.Point(5, 1493)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox17.TabIndex = 3
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Railway Crossing Failure"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(247, 59)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(133, 26)
        Me.TextBox31.TabIndex = 31
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox15.TabIndex = 27
        Me.CheckBox15.Text = "Enabled"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(180, 62)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(61, 18)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "Worth:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(142, 27)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(99, 18)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "Frequency:"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(247, 24)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(133, 26)
        Me.TextBox32.TabIndex = 29
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox29)
        Me.GroupBox16.Controls.Add(Me.CheckBox14)
        Me.GroupBox16.Controls.Add(Me.Label31)
        Me.GroupBox16.Controls.Add(Me.Label32)
        Me.GroupBox16.Controls.Add(Me.TextBox30)
        Me.GroupBox16.ForeColor = System.Drawing.Color.White
        Me.GroupBox16.Location = New System.Drawing.Point(5, 1387)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Traffic Light Failure"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(247, 59)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(133, 26)
        Me.TextBox29.TabIndex = 26
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox14.TabIndex = 22
        Me.CheckBox14.Text = "Enabled"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(180, 62)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(61, 18)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "Worth:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(142, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(99, 18)
        Me.Label32.TabIndex = 23
        Me.Label32.Text = "Frequency:"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(247, 24)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(133, 26)
        Me.TextBox30.TabIndex = 24
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox74)
        Me.GroupBox15.Controls.Add(Me.Label76)
        Me.GroupBox15.Controls.Add(Me.TextBox75)
        Me.GroupBox15.Controls.Add(Me.Label77)
        Me.GroupBox15.Controls.Add(Me.TextBox27)
        Me.GroupBox15.Controls.Add(Me.Label29)
        Me.GroupBox15.Controls.Add(Me.TextBox28)
        Me.GroupBox15.Controls.Add(Me.Label30)
        Me.GroupBox15.Controls.Add(Me.CheckBox13)
        Me.GroupBox15.ForeColor = System.Drawing.Color.White
        Me.GroupBox15.Location = New System.Drawing.Point(5, 1281)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Rabid Dog Attack"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(545, 60)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(133, 26)
        Me.TextBox74.TabIndex = 25
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(420, 63)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(119, 18)
        Me.Label76.TabIndex = 24
        Me.Label76.Text = "Max Distance:"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(545, 25)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(133, 26)
        Me.TextBox75.TabIndex = 23
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(436, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(103, 18)
        Me.Label77.TabIndex = 22
        Me.Label77.Text = "Resistance:"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(247, 60)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(133, 26)
        Me.TextBox27.TabIndex = 21
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(180, 63)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 18)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Worth:"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(247, 25)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(133, 26)
        Me.TextBox28.TabIndex = 19
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(142, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(99, 18)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Frequency:"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox13.TabIndex = 17
        Me.CheckBox13.Text = "Enabled"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox72)
        Me.GroupBox14.Controls.Add(Me.Label74)
        Me.GroupBox14.Controls.Add(Me.Label75)
        Me.GroupBox14.Controls.Add(Me.TextBox73)
        Me.GroupBox14.Controls.Add(Me.TextBox25)
        Me.GroupBox14.Controls.Add(Me.CheckBox12)
        Me.GroupBox14.Controls.Add(Me.Label27)
        Me.GroupBox14.Controls.Add(Me.Label28)
        Me.GroupBox14.Controls.Add(Me.TextBox26)
        Me.GroupBox14.ForeColor = System.Drawing.Color.White
        Me.GroupBox14.Location = New System.Drawing.Point(5, 1175)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Car Accident"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(545, 59)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(133, 26)
        Me.TextBox72.TabIndex = 75
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(450, 62)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(89, 18)
        Me.Label74.TabIndex = 74
        Me.Label74.Text = "Life Drain:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(416, 29)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(123, 18)
        Me.Label75.TabIndex = 72
        Me.Label75.Text = "Safety Radius:"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(545, 24)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(133, 26)
        Me.TextBox73.TabIndex = 73
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(247, 59)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(133, 26)
        Me.TextBox25.TabIndex = 71
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox12.TabIndex = 67
        Me.CheckBox12.Text = "Enabled"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(180, 62)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(61, 18)
        Me.Label27.TabIndex = 70
        Me.Label27.Text = "Worth:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(142, 27)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(99, 18)
        Me.Label28.TabIndex = 68
        Me.Label28.Text = "Frequency:"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(247, 24)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(133, 26)
        Me.TextBox26.TabIndex = 69
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label73)
        Me.GroupBox13.Controls.Add(Me.TextBox71)
        Me.GroupBox13.Controls.Add(Me.TextBox23)
        Me.GroupBox13.Controls.Add(Me.CheckBox11)
        Me.GroupBox13.Controls.Add(Me.Label25)
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.TextBox24)
        Me.GroupBox13.ForeColor = System.Drawing.Color.White
        Me.GroupBox13.Location = New System.Drawing.Point(5, 1069)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Car Theft"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(436, 45)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(103, 18)
        Me.Label73.TabIndex = 67
        Me.Label73.Text = "Max Radius:"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(541, 43)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(133, 26)
        Me.TextBox71.TabIndex = 68
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(247, 59)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(133, 26)
        Me.TextBox23.TabIndex = 66
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox11.TabIndex = 62
        Me.CheckBox11.Text = "Enabled"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(180, 62)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 18)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "Worth:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(142, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(99, 18)
        Me.Label26.TabIndex = 63
        Me.Label26.Text = "Frequency:"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(247, 24)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(133, 26)
        Me.TextBox24.TabIndex = 64
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label72)
        Me.GroupBox12.Controls.Add(Me.TextBox70)
        Me.GroupBox12.Controls.Add(Me.Label71)
        Me.GroupBox12.Controls.Add(Me.TextBox69)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Controls.Add(Me.TextBox68)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.TextBox67)
        Me.GroupBox12.Controls.Add(Me.TextBox21)
        Me.GroupBox12.Controls.Add(Me.CheckBox10)
        Me.GroupBox12.Controls.Add(Me.Label23)
        Me.GroupBox12.Controls.Add(Me.Label24)
        Me.GroupBox12.Controls.Add(Me.TextBox22)
        Me.GroupBox12.ForeColor = System.Drawing.Color.White
        Me.GroupBox12.Location = New System.Drawing.Point(5, 952)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(724, 111)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Shoplifting"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(427, 82)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(152, 18)
        Me.Label72.TabIndex = 68
        Me.Label72.Text = "Victim Wave Time:"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(585, 79)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(133, 26)
        Me.TextBox70.TabIndex = 69
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(402, 50)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(183, 18)
        Me.Label71.TabIndex = 66
        Me.Label71.Text = "Victim Move Distance:"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(585, 47)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(133, 26)
        Me.TextBox69.TabIndex = 67
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(436, 19)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(143, 18)
        Me.Label70.TabIndex = 64
        Me.Label70.Text = "Victim Wait Time:"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(585, 15)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(133, 26)
        Me.TextBox68.TabIndex = 65
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(152, 82)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(84, 18)
        Me.Label69.TabIndex = 62
        Me.Label69.Text = "Is Armed:"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(242, 79)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(133, 26)
        Me.TextBox67.TabIndex = 63
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(242, 47)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(133, 26)
        Me.TextBox21.TabIndex = 61
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox10.TabIndex = 57
        Me.CheckBox10.Text = "Enabled"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(175, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 18)
        Me.Label23.TabIndex = 60
        Me.Label23.Text = "Worth:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(137, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(99, 18)
        Me.Label24.TabIndex = 58
        Me.Label24.Text = "Frequency:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(242, 16)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(133, 26)
        Me.TextBox22.TabIndex = 59
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label68)
        Me.GroupBox11.Controls.Add(Me.TextBox66)
        Me.GroupBox11.Controls.Add(Me.TextBox19)
        Me.GroupBox11.Controls.Add(Me.CheckBox9)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.TextBox20)
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        Me.GroupBox11.Location = New System.Drawing.Point(5, 846)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Cigarette Fire"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(401, 45)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(162, 18)
        Me.Label68.TabIndex = 57
        Me.Label68.Text = "Max Drop Distance:"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(569, 42)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(133, 26)
        Me.TextBox66.TabIndex = 58
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(247, 60)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(133, 26)
        Me.TextBox19.TabIndex = 56
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox9.TabIndex = 52
        Me.CheckBox9.Text = "Enabled"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(180, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 18)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "Worth:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(142, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(99, 18)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "Frequency:"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(247, 25)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(133, 26)
        Me.TextBox20.TabIndex = 54
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox17)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.CheckBox8)
        Me.GroupBox10.Controls.Add(Me.TextBox18)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(5, 740)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Random Fire"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(247, 60)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(133, 26)
        Me.TextBox17.TabIndex = 51
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(180, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(61, 18)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Worth:"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox8.TabIndex = 47
        Me.CheckBox8.Text = "Enabled"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(247, 25)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(133, 26)
        Me.TextBox18.TabIndex = 49
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(142, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 18)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Frequency:"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.TextBox65)
        Me.GroupBox9.Controls.Add(Me.TextBox15)
        Me.GroupBox9.Controls.Add(Me.CheckBox7)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.TextBox16)
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(5, 634)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Lightning Strike"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(411, 44)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(138, 18)
        Me.Label67.TabIndex = 47
        Me.Label67.Text = "Damage Radius:"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(555, 42)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(133, 26)
        Me.TextBox65.TabIndex = 48
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(247, 59)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(133, 26)
        Me.TextBox15.TabIndex = 46
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox7.TabIndex = 42
        Me.CheckBox7.Text = "Enabled"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(180, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 18)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "Worth:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(142, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 18)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "Frequency:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(247, 24)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(133, 26)
        Me.TextBox16.TabIndex = 44
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox13)
        Me.GroupBox8.Controls.Add(Me.CheckBox6)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.TextBox14)
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(5, 528)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Person suffering from a Stroke"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(247, 59)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(133, 26)
        Me.TextBox13.TabIndex = 41
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(27, 45)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox6.TabIndex = 37
        Me.CheckBox6.Text = "Enabled"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(180, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 18)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Worth:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(142, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 18)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Frequency:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(247, 24)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(133, 26)
        Me.TextBox14.TabIndex = 39
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox11)
        Me.GroupBox7.Controls.Add(Me.CheckBox5)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.TextBox12)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(5, 422)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Person suffering from a Heart Attack"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(261, 59)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(133, 26)
        Me.TextBox11.TabIndex = 36
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(41, 45)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox5.TabIndex = 32
        Me.CheckBox5.Text = "Enabled"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(194, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 18)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "Worth:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(156, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 18)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Frequency:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(261, 24)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(133, 26)
        Me.TextBox12.TabIndex = 34
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox9)
        Me.GroupBox6.Controls.Add(Me.CheckBox4)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TextBox10)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(5, 316)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Person suffering from Food Poisoning"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(247, 60)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(133, 26)
        Me.TextBox9.TabIndex = 31
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(27, 46)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox4.TabIndex = 27
        Me.CheckBox4.Text = "Enabled"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(180, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 18)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Worth:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(142, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 18)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Frequency:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(247, 25)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(133, 26)
        Me.TextBox10.TabIndex = 29
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox7)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.TextBox8)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(3, 210)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Person having a Cardiac Arrest"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(249, 60)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(133, 26)
        Me.TextBox7.TabIndex = 26
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(182, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 18)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Worth:"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(29, 46)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox3.TabIndex = 22
        Me.CheckBox3.Text = "Enabled"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(249, 25)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(133, 26)
        Me.TextBox8.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(144, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 18)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Frequency:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(3, 104)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Person suffering from Shock"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(249, 60)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(133, 26)
        Me.TextBox5.TabIndex = 21
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(29, 46)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox2.TabIndex = 17
        Me.CheckBox2.Text = "Enabled"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(182, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 18)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Worth:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(144, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 18)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Frequency:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(249, 25)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(133, 26)
        Me.TextBox6.TabIndex = 19
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(3, -2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(724, 100)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Person who has Fallen"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(249, 59)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(133, 26)
        Me.TextBox4.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(182, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 18)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Worth:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(249, 24)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(133, 26)
        Me.TextBox3.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(144, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 18)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Frequency:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(29, 45)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(92, 22)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Enabled"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(298, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 18)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Starting Budget:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(443, 90)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(133, 26)
        Me.TextBox1.TabIndex = 10
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(443, 122)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(133, 26)
        Me.TextBox2.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(353, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 18)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Earnings:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 18)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Start Time:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(647, 89)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 27)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Enable All"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(647, 122)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 27)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Disable All"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(115, 108)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(133, 26)
        Me.TextBox95.TabIndex = 17
        '
        'freeplayparams
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.bg_texture
        Me.ClientSize = New System.Drawing.Size(773, 578)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.FreeplayParamsReset)
        Me.Controls.Add(Me.FreeplayParamsSave)
        Me.Controls.Add(Me.FreeplayParamsSaveExit)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "freeplayparams"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emergency 4 Configurator - Parameters"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FreeplayParamsSaveExit As System.Windows.Forms.Button
    Friend WithEvents FreeplayParamsSave As System.Windows.Forms.Button
    Friend WithEvents FreeplayParamsReset As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
