<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Game2))
        Me.TmrFlow = New System.Windows.Forms.Timer(Me.components)
        Me.TmrSpeed = New System.Windows.Forms.Timer(Me.components)
        Me.lblTarget = New System.Windows.Forms.Label()
        Me.TxtBasicText = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TxtFullTarget = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.lblspeed = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblscore = New System.Windows.Forms.Label()
        Me.LblStage2 = New System.Windows.Forms.Label()
        Me.LblUserName3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Rich10 = New System.Windows.Forms.Label()
        Me.Rich9 = New System.Windows.Forms.Label()
        Me.Rich8 = New System.Windows.Forms.Label()
        Me.Rich7 = New System.Windows.Forms.Label()
        Me.Rich6 = New System.Windows.Forms.Label()
        Me.Rich5 = New System.Windows.Forms.Label()
        Me.Rich4 = New System.Windows.Forms.Label()
        Me.Rich3 = New System.Windows.Forms.Label()
        Me.Rich2 = New System.Windows.Forms.Label()
        Me.Rich1 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TmrFlow
        '
        Me.TmrFlow.Interval = 350
        '
        'TmrSpeed
        '
        Me.TmrSpeed.Interval = 1000
        '
        'lblTarget
        '
        Me.lblTarget.AutoSize = True
        Me.lblTarget.BackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.lblTarget.Font = New System.Drawing.Font("MB LateefiM Sattar", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTarget.Location = New System.Drawing.Point(395, 109)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.Size = New System.Drawing.Size(80, 75)
        Me.lblTarget.TabIndex = 3
        Me.lblTarget.Text = "گھه"
        '
        'TxtBasicText
        '
        Me.TxtBasicText.Location = New System.Drawing.Point(370, 182)
        Me.TxtBasicText.Name = "TxtBasicText"
        Me.TxtBasicText.Size = New System.Drawing.Size(71, 20)
        Me.TxtBasicText.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(395, 124)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 20)
        Me.TextBox1.TabIndex = 5
        '
        'TxtFullTarget
        '
        Me.TxtFullTarget.Location = New System.Drawing.Point(395, 95)
        Me.TxtFullTarget.Name = "TxtFullTarget"
        Me.TxtFullTarget.Size = New System.Drawing.Size(81, 20)
        Me.TxtFullTarget.TabIndex = 6
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Red
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("MB Bhitai Sattar", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(121, 111)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(206, 76)
        Me.TextBox2.TabIndex = 7
        Me.TextBox2.Text = "راند ختم"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Visible = False
        '
        'lblspeed
        '
        Me.lblspeed.AutoSize = True
        Me.lblspeed.Location = New System.Drawing.Point(367, 189)
        Me.lblspeed.Name = "lblspeed"
        Me.lblspeed.Size = New System.Drawing.Size(13, 13)
        Me.lblspeed.TabIndex = 8
        Me.lblspeed.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MB Lateefi", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(457, -1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 50)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "اسڪور"
        '
        'lblscore
        '
        Me.lblscore.AutoSize = True
        Me.lblscore.Font = New System.Drawing.Font("MB Lateefi", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblscore.Location = New System.Drawing.Point(410, 2)
        Me.lblscore.Name = "lblscore"
        Me.lblscore.Size = New System.Drawing.Size(35, 50)
        Me.lblscore.TabIndex = 10
        Me.lblscore.Text = "0"
        '
        'LblStage2
        '
        Me.LblStage2.AutoSize = True
        Me.LblStage2.BackColor = System.Drawing.Color.Transparent
        Me.LblStage2.Font = New System.Drawing.Font("MB Bhitai Sattar", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblStage2.Location = New System.Drawing.Point(404, 43)
        Me.LblStage2.Name = "LblStage2"
        Me.LblStage2.Size = New System.Drawing.Size(37, 33)
        Me.LblStage2.TabIndex = 639
        Me.LblStage2.Text = "00"
        '
        'LblUserName3
        '
        Me.LblUserName3.AutoSize = True
        Me.LblUserName3.BackColor = System.Drawing.Color.Transparent
        Me.LblUserName3.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblUserName3.ForeColor = System.Drawing.Color.Red
        Me.LblUserName3.Location = New System.Drawing.Point(143, -3)
        Me.LblUserName3.Name = "LblUserName3"
        Me.LblUserName3.Size = New System.Drawing.Size(165, 41)
        Me.LblUserName3.TabIndex = 638
        Me.LblUserName3.Text = "استعمال ڪندڙ"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MB Bhitai Sattar", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(122, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 39)
        Me.Label1.TabIndex = 640
        '
        'Rich10
        '
        Me.Rich10.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich10.ForeColor = System.Drawing.Color.Black
        Me.Rich10.Image = CType(resources.GetObject("Rich10.Image"), System.Drawing.Image)
        Me.Rich10.Location = New System.Drawing.Point(142, 35)
        Me.Rich10.Name = "Rich10"
        Me.Rich10.Size = New System.Drawing.Size(158, 35)
        Me.Rich10.TabIndex = 17
        Me.Rich10.Text = "انيس"
        Me.Rich10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich9
        '
        Me.Rich9.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich9.ForeColor = System.Drawing.Color.Black
        Me.Rich9.Image = CType(resources.GetObject("Rich9.Image"), System.Drawing.Image)
        Me.Rich9.Location = New System.Drawing.Point(142, 35)
        Me.Rich9.Name = "Rich9"
        Me.Rich9.Size = New System.Drawing.Size(158, 35)
        Me.Rich9.TabIndex = 18
        Me.Rich9.Text = "انيس"
        Me.Rich9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich8
        '
        Me.Rich8.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich8.ForeColor = System.Drawing.Color.Black
        Me.Rich8.Image = CType(resources.GetObject("Rich8.Image"), System.Drawing.Image)
        Me.Rich8.Location = New System.Drawing.Point(142, 35)
        Me.Rich8.Name = "Rich8"
        Me.Rich8.Size = New System.Drawing.Size(158, 35)
        Me.Rich8.TabIndex = 19
        Me.Rich8.Text = "انيس"
        Me.Rich8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich7
        '
        Me.Rich7.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich7.ForeColor = System.Drawing.Color.Black
        Me.Rich7.Image = CType(resources.GetObject("Rich7.Image"), System.Drawing.Image)
        Me.Rich7.Location = New System.Drawing.Point(142, 35)
        Me.Rich7.Name = "Rich7"
        Me.Rich7.Size = New System.Drawing.Size(158, 35)
        Me.Rich7.TabIndex = 20
        Me.Rich7.Text = "انيس"
        Me.Rich7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich6
        '
        Me.Rich6.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich6.ForeColor = System.Drawing.Color.Black
        Me.Rich6.Image = CType(resources.GetObject("Rich6.Image"), System.Drawing.Image)
        Me.Rich6.Location = New System.Drawing.Point(142, 35)
        Me.Rich6.Name = "Rich6"
        Me.Rich6.Size = New System.Drawing.Size(158, 35)
        Me.Rich6.TabIndex = 21
        Me.Rich6.Text = "انيس"
        Me.Rich6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich5
        '
        Me.Rich5.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich5.ForeColor = System.Drawing.Color.Black
        Me.Rich5.Image = CType(resources.GetObject("Rich5.Image"), System.Drawing.Image)
        Me.Rich5.Location = New System.Drawing.Point(142, 35)
        Me.Rich5.Name = "Rich5"
        Me.Rich5.Size = New System.Drawing.Size(158, 35)
        Me.Rich5.TabIndex = 22
        Me.Rich5.Text = "انيس"
        Me.Rich5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich4
        '
        Me.Rich4.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich4.ForeColor = System.Drawing.Color.Black
        Me.Rich4.Image = CType(resources.GetObject("Rich4.Image"), System.Drawing.Image)
        Me.Rich4.Location = New System.Drawing.Point(142, 35)
        Me.Rich4.Name = "Rich4"
        Me.Rich4.Size = New System.Drawing.Size(158, 35)
        Me.Rich4.TabIndex = 23
        Me.Rich4.Text = "انيس"
        Me.Rich4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich3
        '
        Me.Rich3.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich3.ForeColor = System.Drawing.Color.Black
        Me.Rich3.Image = CType(resources.GetObject("Rich3.Image"), System.Drawing.Image)
        Me.Rich3.Location = New System.Drawing.Point(142, 35)
        Me.Rich3.Name = "Rich3"
        Me.Rich3.Size = New System.Drawing.Size(158, 35)
        Me.Rich3.TabIndex = 24
        Me.Rich3.Text = "انيس"
        Me.Rich3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich2
        '
        Me.Rich2.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich2.ForeColor = System.Drawing.Color.Black
        Me.Rich2.Image = CType(resources.GetObject("Rich2.Image"), System.Drawing.Image)
        Me.Rich2.Location = New System.Drawing.Point(142, 35)
        Me.Rich2.Name = "Rich2"
        Me.Rich2.Size = New System.Drawing.Size(158, 35)
        Me.Rich2.TabIndex = 25
        Me.Rich2.Text = "انيس"
        Me.Rich2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rich1
        '
        Me.Rich1.Font = New System.Drawing.Font("MB LateefiM Sattar", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Rich1.ForeColor = System.Drawing.Color.Black
        Me.Rich1.Image = CType(resources.GetObject("Rich1.Image"), System.Drawing.Image)
        Me.Rich1.Location = New System.Drawing.Point(142, 35)
        Me.Rich1.Name = "Rich1"
        Me.Rich1.Size = New System.Drawing.Size(158, 35)
        Me.Rich1.TabIndex = 16
        Me.Rich1.Text = "انيس"
        Me.Rich1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.Circlel
        Me.PictureBox5.Location = New System.Drawing.Point(354, 79)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(152, 143)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 641
        Me.PictureBox5.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Game2lable1
        Me.PictureBox2.Location = New System.Drawing.Point(97, 178)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(250, 307)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(392, 205)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 642
        Me.Label12.Text = "Label2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(395, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 35)
        Me.Button1.TabIndex = 643
        Me.Button1.Text = "مکيه صفحو"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(370, 178)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(121, 20)
        Me.TextBox3.TabIndex = 644
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(395, 381)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 35)
        Me.Button2.TabIndex = 645
        Me.Button2.Text = "ٻاهر"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Game2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(577, 538)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.lblscore)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Rich10)
        Me.Controls.Add(Me.Rich9)
        Me.Controls.Add(Me.Rich8)
        Me.Controls.Add(Me.Rich7)
        Me.Controls.Add(Me.Rich6)
        Me.Controls.Add(Me.Rich5)
        Me.Controls.Add(Me.Rich4)
        Me.Controls.Add(Me.Rich3)
        Me.Controls.Add(Me.Rich2)
        Me.Controls.Add(Me.Rich1)
        Me.Controls.Add(Me.lblTarget)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.LblStage2)
        Me.Controls.Add(Me.LblUserName3)
        Me.Controls.Add(Me.lblspeed)
        Me.Controls.Add(Me.TxtFullTarget)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TxtBasicText)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox3)
        Me.MaximumSize = New System.Drawing.Size(585, 572)
        Me.MinimumSize = New System.Drawing.Size(585, 572)
        Me.Name = "Game2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Word Hunt Game"
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TmrFlow As System.Windows.Forms.Timer
    Friend WithEvents TmrSpeed As System.Windows.Forms.Timer
    Friend WithEvents lblTarget As System.Windows.Forms.Label
    Friend WithEvents TxtBasicText As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFullTarget As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lblspeed As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblscore As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Rich1 As System.Windows.Forms.Label
    Friend WithEvents Rich10 As System.Windows.Forms.Label
    Friend WithEvents Rich9 As System.Windows.Forms.Label
    Friend WithEvents Rich8 As System.Windows.Forms.Label
    Friend WithEvents Rich7 As System.Windows.Forms.Label
    Friend WithEvents Rich6 As System.Windows.Forms.Label
    Friend WithEvents Rich5 As System.Windows.Forms.Label
    Friend WithEvents Rich4 As System.Windows.Forms.Label
    Friend WithEvents Rich3 As System.Windows.Forms.Label
    Friend WithEvents Rich2 As System.Windows.Forms.Label
    Friend WithEvents LblStage2 As System.Windows.Forms.Label
    Friend WithEvents LblUserName3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
