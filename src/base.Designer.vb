<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class base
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(base))
        Me.OptionsSavePlay = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OptionsSaveExit = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ScreenResolutionHeightBox = New System.Windows.Forms.TextBox()
        Me.ScreenResolutionWidthBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ScreenResolutionDetectButton = New System.Windows.Forms.Button()
        Me.ScreenResolutionResetButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ShowFPSCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TutorialCheckbox = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.novideobox = New System.Windows.Forms.CheckBox()
        Me.fullscreenbox = New System.Windows.Forms.CheckBox()
        Me.hardwarecursorbox = New System.Windows.Forms.CheckBox()
        Me.gameshadowbox = New System.Windows.Forms.CheckBox()
        Me.occlusionbox = New System.Windows.Forms.CheckBox()
        Me.objectshadowbox = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.bloombox = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'OptionsSavePlay
        '
        Me.OptionsSavePlay.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.OptionsSavePlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptionsSavePlay.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.OptionsSavePlay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.OptionsSavePlay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.OptionsSavePlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionsSavePlay.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsSavePlay.ForeColor = System.Drawing.Color.White
        Me.OptionsSavePlay.Location = New System.Drawing.Point(12, 538)
        Me.OptionsSavePlay.Name = "OptionsSavePlay"
        Me.OptionsSavePlay.Size = New System.Drawing.Size(221, 41)
        Me.OptionsSavePlay.TabIndex = 0
        Me.OptionsSavePlay.Text = "Save and Play"
        Me.OptionsSavePlay.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.emergency_4_configurator_logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(484, 81)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'OptionsSaveExit
        '
        Me.OptionsSaveExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.OptionsSaveExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OptionsSaveExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OptionsSaveExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.OptionsSaveExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.OptionsSaveExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.OptionsSaveExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionsSaveExit.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsSaveExit.ForeColor = System.Drawing.Color.White
        Me.OptionsSaveExit.Location = New System.Drawing.Point(251, 538)
        Me.OptionsSaveExit.Name = "OptionsSaveExit"
        Me.OptionsSaveExit.Size = New System.Drawing.Size(221, 41)
        Me.OptionsSaveExit.TabIndex = 2
        Me.OptionsSaveExit.Text = "Save and Exit"
        Me.OptionsSaveExit.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel1.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.button_bg
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.ScreenResolutionHeightBox)
        Me.Panel1.Controls.Add(Me.ScreenResolutionWidthBox)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ScreenResolutionDetectButton)
        Me.Panel1.Controls.Add(Me.ScreenResolutionResetButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(12, 87)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(460, 105)
        Me.Panel1.TabIndex = 3
        '
        'ScreenResolutionHeightBox
        '
        Me.ScreenResolutionHeightBox.Location = New System.Drawing.Point(300, 38)
        Me.ScreenResolutionHeightBox.Name = "ScreenResolutionHeightBox"
        Me.ScreenResolutionHeightBox.Size = New System.Drawing.Size(76, 23)
        Me.ScreenResolutionHeightBox.TabIndex = 11
        '
        'ScreenResolutionWidthBox
        '
        Me.ScreenResolutionWidthBox.Location = New System.Drawing.Point(146, 38)
        Me.ScreenResolutionWidthBox.Name = "ScreenResolutionWidthBox"
        Me.ScreenResolutionWidthBox.Size = New System.Drawing.Size(76, 23)
        Me.ScreenResolutionWidthBox.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(234, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Height:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(92, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Width:"
        '
        'ScreenResolutionDetectButton
        '
        Me.ScreenResolutionDetectButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.ScreenResolutionDetectButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScreenResolutionDetectButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScreenResolutionDetectButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ScreenResolutionDetectButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ScreenResolutionDetectButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.ScreenResolutionDetectButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScreenResolutionDetectButton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenResolutionDetectButton.ForeColor = System.Drawing.Color.White
        Me.ScreenResolutionDetectButton.Location = New System.Drawing.Point(95, 67)
        Me.ScreenResolutionDetectButton.Name = "ScreenResolutionDetectButton"
        Me.ScreenResolutionDetectButton.Size = New System.Drawing.Size(127, 28)
        Me.ScreenResolutionDetectButton.TabIndex = 7
        Me.ScreenResolutionDetectButton.Text = "Autodetect"
        Me.ScreenResolutionDetectButton.UseVisualStyleBackColor = False
        '
        'ScreenResolutionResetButton
        '
        Me.ScreenResolutionResetButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.ScreenResolutionResetButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScreenResolutionResetButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScreenResolutionResetButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ScreenResolutionResetButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.ScreenResolutionResetButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.ScreenResolutionResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScreenResolutionResetButton.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenResolutionResetButton.ForeColor = System.Drawing.Color.White
        Me.ScreenResolutionResetButton.Location = New System.Drawing.Point(237, 67)
        Me.ScreenResolutionResetButton.Name = "ScreenResolutionResetButton"
        Me.ScreenResolutionResetButton.Size = New System.Drawing.Size(139, 28)
        Me.ScreenResolutionResetButton.TabIndex = 6
        Me.ScreenResolutionResetButton.Text = "Default"
        Me.ScreenResolutionResetButton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(158, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Screen Resolution"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel2.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.button_bg
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(12, 198)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(460, 130)
        Me.Panel2.TabIndex = 4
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
        Me.Button2.Location = New System.Drawing.Point(31, 93)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(197, 28)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Kestrel's Settings"
        Me.Button2.UseVisualStyleBackColor = False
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
        Me.Button1.Location = New System.Drawing.Point(292, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 28)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Default"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(163, 64)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(76, 23)
        Me.TextBox4.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(31, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 15)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Min Camera Pitch:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(355, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(76, 23)
        Me.TextBox3.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(249, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 15)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Min Camera Z:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(355, 35)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(76, 23)
        Me.TextBox2.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(246, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Max Camera Z:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(163, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(76, 23)
        Me.TextBox1.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(171, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Camera Angle"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(28, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Max Camera Pitch:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.ShowFPSCheckbox)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.TutorialCheckbox)
        Me.Panel3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.White
        Me.Panel3.Location = New System.Drawing.Point(12, 452)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(460, 77)
        Me.Panel3.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(211, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(237, 28)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Edit Freeplay Parameters"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ShowFPSCheckbox
        '
        Me.ShowFPSCheckbox.AutoSize = True
        Me.ShowFPSCheckbox.BackColor = System.Drawing.Color.Transparent
        Me.ShowFPSCheckbox.Location = New System.Drawing.Point(114, 41)
        Me.ShowFPSCheckbox.Name = "ShowFPSCheckbox"
        Me.ShowFPSCheckbox.Size = New System.Drawing.Size(91, 19)
        Me.ShowFPSCheckbox.TabIndex = 13
        Me.ShowFPSCheckbox.Text = "Show FPS"
        Me.ShowFPSCheckbox.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(167, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 18)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Other Tweaks"
        '
        'TutorialCheckbox
        '
        Me.TutorialCheckbox.AutoSize = True
        Me.TutorialCheckbox.BackColor = System.Drawing.Color.Transparent
        Me.TutorialCheckbox.Location = New System.Drawing.Point(16, 41)
        Me.TutorialCheckbox.Name = "TutorialCheckbox"
        Me.TutorialCheckbox.Size = New System.Drawing.Size(77, 19)
        Me.TutorialCheckbox.TabIndex = 3
        Me.TutorialCheckbox.Text = "Tutorial"
        Me.TutorialCheckbox.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.novideobox)
        Me.Panel4.Controls.Add(Me.fullscreenbox)
        Me.Panel4.Controls.Add(Me.hardwarecursorbox)
        Me.Panel4.Controls.Add(Me.gameshadowbox)
        Me.Panel4.Controls.Add(Me.occlusionbox)
        Me.Panel4.Controls.Add(Me.objectshadowbox)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.bloombox)
        Me.Panel4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.ForeColor = System.Drawing.Color.White
        Me.Panel4.Location = New System.Drawing.Point(12, 334)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(460, 112)
        Me.Panel4.TabIndex = 22
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(153, 77)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(139, 28)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Default"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'novideobox
        '
        Me.novideobox.AutoSize = True
        Me.novideobox.BackColor = System.Drawing.Color.Transparent
        Me.novideobox.Location = New System.Drawing.Point(341, 52)
        Me.novideobox.Name = "novideobox"
        Me.novideobox.Size = New System.Drawing.Size(84, 19)
        Me.novideobox.TabIndex = 19
        Me.novideobox.Text = "No Video"
        Me.novideobox.UseVisualStyleBackColor = False
        '
        'fullscreenbox
        '
        Me.fullscreenbox.AutoSize = True
        Me.fullscreenbox.BackColor = System.Drawing.Color.Transparent
        Me.fullscreenbox.Location = New System.Drawing.Point(337, 27)
        Me.fullscreenbox.Name = "fullscreenbox"
        Me.fullscreenbox.Size = New System.Drawing.Size(95, 19)
        Me.fullscreenbox.TabIndex = 18
        Me.fullscreenbox.Text = "Fullscreen"
        Me.fullscreenbox.UseVisualStyleBackColor = False
        '
        'hardwarecursorbox
        '
        Me.hardwarecursorbox.AutoSize = True
        Me.hardwarecursorbox.BackColor = System.Drawing.Color.Transparent
        Me.hardwarecursorbox.Location = New System.Drawing.Point(186, 52)
        Me.hardwarecursorbox.Name = "hardwarecursorbox"
        Me.hardwarecursorbox.Size = New System.Drawing.Size(139, 19)
        Me.hardwarecursorbox.TabIndex = 17
        Me.hardwarecursorbox.Text = "Hardware Cursor"
        Me.hardwarecursorbox.UseVisualStyleBackColor = False
        '
        'gameshadowbox
        '
        Me.gameshadowbox.AutoSize = True
        Me.gameshadowbox.BackColor = System.Drawing.Color.Transparent
        Me.gameshadowbox.Location = New System.Drawing.Point(202, 27)
        Me.gameshadowbox.Name = "gameshadowbox"
        Me.gameshadowbox.Size = New System.Drawing.Size(126, 19)
        Me.gameshadowbox.TabIndex = 16
        Me.gameshadowbox.Text = "Game Shadows"
        Me.gameshadowbox.UseVisualStyleBackColor = False
        '
        'occlusionbox
        '
        Me.occlusionbox.AutoSize = True
        Me.occlusionbox.BackColor = System.Drawing.Color.Transparent
        Me.occlusionbox.Location = New System.Drawing.Point(104, 27)
        Me.occlusionbox.Name = "occlusionbox"
        Me.occlusionbox.Size = New System.Drawing.Size(91, 19)
        Me.occlusionbox.TabIndex = 14
        Me.occlusionbox.Text = "Occlusion"
        Me.occlusionbox.UseVisualStyleBackColor = False
        '
        'objectshadowbox
        '
        Me.objectshadowbox.AutoSize = True
        Me.objectshadowbox.BackColor = System.Drawing.Color.Transparent
        Me.objectshadowbox.Location = New System.Drawing.Point(42, 52)
        Me.objectshadowbox.Name = "objectshadowbox"
        Me.objectshadowbox.Size = New System.Drawing.Size(131, 19)
        Me.objectshadowbox.TabIndex = 13
        Me.objectshadowbox.Text = "Object Shadows"
        Me.objectshadowbox.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(167, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(146, 18)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Graphics Tweaks"
        '
        'bloombox
        '
        Me.bloombox.AutoSize = True
        Me.bloombox.BackColor = System.Drawing.Color.Transparent
        Me.bloombox.Location = New System.Drawing.Point(32, 27)
        Me.bloombox.Name = "bloombox"
        Me.bloombox.Size = New System.Drawing.Size(67, 19)
        Me.bloombox.TabIndex = 3
        Me.bloombox.Text = "Bloom"
        Me.bloombox.UseVisualStyleBackColor = False
        '
        'base
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.bg_texture
        Me.ClientSize = New System.Drawing.Size(484, 591)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.OptionsSaveExit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.OptionsSavePlay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "base"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emergency 4 Configurator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OptionsSavePlay As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OptionsSaveExit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ScreenResolutionDetectButton As System.Windows.Forms.Button
    Friend WithEvents ScreenResolutionResetButton As System.Windows.Forms.Button
    Friend WithEvents ScreenResolutionHeightBox As System.Windows.Forms.TextBox
    Friend WithEvents ScreenResolutionWidthBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TutorialCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShowFPSCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents bloombox As System.Windows.Forms.CheckBox
    Friend WithEvents novideobox As System.Windows.Forms.CheckBox
    Friend WithEvents fullscreenbox As System.Windows.Forms.CheckBox
    Friend WithEvents hardwarecursorbox As System.Windows.Forms.CheckBox
    Friend WithEvents gameshadowbox As System.Windows.Forms.CheckBox
    Friend WithEvents occlusionbox As System.Windows.Forms.CheckBox
    Friend WithEvents objectshadowbox As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
