<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class areyousure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(areyousure))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AreYouSureSaveExit = New System.Windows.Forms.Button
        Me.AreYouSureDontSave = New System.Windows.Forms.Button
        Me.AreYouSureCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.emergency_4_configurator_logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(490, 81)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'AreYouSureSaveExit
        '
        Me.AreYouSureSaveExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.AreYouSureSaveExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AreYouSureSaveExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AreYouSureSaveExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.AreYouSureSaveExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.AreYouSureSaveExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.AreYouSureSaveExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AreYouSureSaveExit.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreYouSureSaveExit.ForeColor = System.Drawing.Color.White
        Me.AreYouSureSaveExit.Location = New System.Drawing.Point(16, 153)
        Me.AreYouSureSaveExit.Name = "AreYouSureSaveExit"
        Me.AreYouSureSaveExit.Size = New System.Drawing.Size(152, 52)
        Me.AreYouSureSaveExit.TabIndex = 4
        Me.AreYouSureSaveExit.Text = "Save and Exit"
        Me.AreYouSureSaveExit.UseVisualStyleBackColor = False
        '
        'AreYouSureDontSave
        '
        Me.AreYouSureDontSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.AreYouSureDontSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AreYouSureDontSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.AreYouSureDontSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.AreYouSureDontSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.AreYouSureDontSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AreYouSureDontSave.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreYouSureDontSave.ForeColor = System.Drawing.Color.White
        Me.AreYouSureDontSave.Location = New System.Drawing.Point(321, 153)
        Me.AreYouSureDontSave.Name = "AreYouSureDontSave"
        Me.AreYouSureDontSave.Size = New System.Drawing.Size(155, 52)
        Me.AreYouSureDontSave.TabIndex = 3
        Me.AreYouSureDontSave.Text = "Don't Save"
        Me.AreYouSureDontSave.UseVisualStyleBackColor = False
        '
        'AreYouSureCancel
        '
        Me.AreYouSureCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.AreYouSureCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AreYouSureCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AreYouSureCancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.AreYouSureCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(175, Byte), Integer))
        Me.AreYouSureCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.AreYouSureCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AreYouSureCancel.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreYouSureCancel.ForeColor = System.Drawing.Color.White
        Me.AreYouSureCancel.Location = New System.Drawing.Point(174, 153)
        Me.AreYouSureCancel.Name = "AreYouSureCancel"
        Me.AreYouSureCancel.Size = New System.Drawing.Size(141, 52)
        Me.AreYouSureCancel.TabIndex = 5
        Me.AreYouSureCancel.Text = "Cancel"
        Me.AreYouSureCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(381, 48)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Are you sure you want to exit without" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "saving your changes?"
        '
        'areyousure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bg_texture
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(490, 217)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AreYouSureCancel)
        Me.Controls.Add(Me.AreYouSureSaveExit)
        Me.Controls.Add(Me.AreYouSureDontSave)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "areyousure"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emergency 4 Configurator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AreYouSureSaveExit As System.Windows.Forms.Button
    Friend WithEvents AreYouSureDontSave As System.Windows.Forms.Button
    Friend WithEvents AreYouSureCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
