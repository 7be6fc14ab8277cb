<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game1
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
        Me.components = New System.ComponentModel.Container
        Me.Basictmr1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrslow = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_s1 = New System.Windows.Forms.Label
        Me.lbl_h1 = New System.Windows.Forms.Label
        Me.lbl_s2 = New System.Windows.Forms.Label
        Me.lbl_f4 = New System.Windows.Forms.Label
        Me.lbl_f3 = New System.Windows.Forms.Label
        Me.lbl_f2 = New System.Windows.Forms.Label
        Me.lbl_f1 = New System.Windows.Forms.Label
        Me.lbl_h4 = New System.Windows.Forms.Label
        Me.lbl_h3 = New System.Windows.Forms.Label
        Me.lbl_h2 = New System.Windows.Forms.Label
        Me.lbl_s7 = New System.Windows.Forms.Label
        Me.lbl_s5 = New System.Windows.Forms.Label
        Me.lbl_s3 = New System.Windows.Forms.Label
        Me.lbl_s9 = New System.Windows.Forms.Label
        Me.lbl_s8 = New System.Windows.Forms.Label
        Me.lbl_s6 = New System.Windows.Forms.Label
        Me.lbl_s4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.lblscore = New System.Windows.Forms.Label
        Me.lblTotalSecs = New System.Windows.Forms.Label
        Me.lblSecs = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblMins = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblMiss = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblWrong = New System.Windows.Forms.Label
        Me.lblCorrect = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtfocus = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tmrfast = New System.Windows.Forms.Timer(Me.components)
        Me.tmrhigh = New System.Windows.Forms.Timer(Me.components)
        Me.lblGameOver = New System.Windows.Forms.Label
        Me.lblCorrect2 = New System.Windows.Forms.Label
        Me.lblWrong2 = New System.Windows.Forms.Label
        Me.lblMiss2 = New System.Windows.Forms.Label
        Me.lblReason = New System.Windows.Forms.Label
        Me.PnlScore = New System.Windows.Forms.Panel
        Me.lblTotalTime2 = New System.Windows.Forms.Label
        Me.lblScore2 = New System.Windows.Forms.Label
        Me.TimingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblSNo = New System.Windows.Forms.Label
        Me.lblLetter = New System.Windows.Forms.Label
        Me.tmrRandom = New System.Windows.Forms.Timer(Me.components)
        Me.LblUserName3 = New System.Windows.Forms.Label
        Me.LblStage2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.PnlScore.SuspendLayout()
        Me.SuspendLayout()
        '
        'Basictmr1
        '
        Me.Basictmr1.Interval = 300
        '
        'tmrslow
        '
        Me.tmrslow.Interval = 50
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(70, 609)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(892, 10)
        Me.Label1.TabIndex = 5
        '
        'lbl_s1
        '
        Me.lbl_s1.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s1.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s1.Location = New System.Drawing.Point(80, 650)
        Me.lbl_s1.Name = "lbl_s1"
        Me.lbl_s1.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s1.TabIndex = 5
        Me.lbl_s1.Text = "ا"
        Me.lbl_s1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_h1
        '
        Me.lbl_h1.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_h1.ForeColor = System.Drawing.Color.White
        Me.lbl_h1.Image = Global.SindhiTypingTutor.My.Resources.Resources.img3
        Me.lbl_h1.Location = New System.Drawing.Point(129, 658)
        Me.lbl_h1.Name = "lbl_h1"
        Me.lbl_h1.Size = New System.Drawing.Size(50, 50)
        Me.lbl_h1.TabIndex = 23
        Me.lbl_h1.Text = "ف"
        Me.lbl_h1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s2
        '
        Me.lbl_s2.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s2.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s2.Location = New System.Drawing.Point(180, 668)
        Me.lbl_s2.Name = "lbl_s2"
        Me.lbl_s2.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s2.TabIndex = 22
        Me.lbl_s2.Text = "د"
        Me.lbl_s2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_f4
        '
        Me.lbl_f4.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_f4.Image = Global.SindhiTypingTutor.My.Resources.Resources.img2
        Me.lbl_f4.Location = New System.Drawing.Point(843, 709)
        Me.lbl_f4.Name = "lbl_f4"
        Me.lbl_f4.Size = New System.Drawing.Size(50, 50)
        Me.lbl_f4.TabIndex = 19
        Me.lbl_f4.Text = "ڪ"
        Me.lbl_f4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_f3
        '
        Me.lbl_f3.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_f3.Image = Global.SindhiTypingTutor.My.Resources.Resources.img2
        Me.lbl_f3.Location = New System.Drawing.Point(639, 689)
        Me.lbl_f3.Name = "lbl_f3"
        Me.lbl_f3.Size = New System.Drawing.Size(50, 50)
        Me.lbl_f3.TabIndex = 18
        Me.lbl_f3.Text = "ک"
        Me.lbl_f3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_f2
        '
        Me.lbl_f2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_f2.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_f2.Image = Global.SindhiTypingTutor.My.Resources.Resources.img2
        Me.lbl_f2.Location = New System.Drawing.Point(435, 659)
        Me.lbl_f2.Name = "lbl_f2"
        Me.lbl_f2.Size = New System.Drawing.Size(50, 50)
        Me.lbl_f2.TabIndex = 21
        Me.lbl_f2.Text = "س"
        Me.lbl_f2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_f1
        '
        Me.lbl_f1.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_f1.Image = Global.SindhiTypingTutor.My.Resources.Resources.img2
        Me.lbl_f1.Location = New System.Drawing.Point(231, 645)
        Me.lbl_f1.Name = "lbl_f1"
        Me.lbl_f1.Size = New System.Drawing.Size(50, 50)
        Me.lbl_f1.TabIndex = 20
        Me.lbl_f1.Text = "ج"
        Me.lbl_f1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_h4
        '
        Me.lbl_h4.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_h4.ForeColor = System.Drawing.Color.White
        Me.lbl_h4.Image = Global.SindhiTypingTutor.My.Resources.Resources.img3
        Me.lbl_h4.Location = New System.Drawing.Point(741, 704)
        Me.lbl_h4.Name = "lbl_h4"
        Me.lbl_h4.Size = New System.Drawing.Size(50, 50)
        Me.lbl_h4.TabIndex = 16
        Me.lbl_h4.Text = "ج"
        Me.lbl_h4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_h3
        '
        Me.lbl_h3.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_h3.ForeColor = System.Drawing.Color.White
        Me.lbl_h3.Image = Global.SindhiTypingTutor.My.Resources.Resources.img3
        Me.lbl_h3.Location = New System.Drawing.Point(537, 674)
        Me.lbl_h3.Name = "lbl_h3"
        Me.lbl_h3.Size = New System.Drawing.Size(50, 50)
        Me.lbl_h3.TabIndex = 17
        Me.lbl_h3.Text = "ف"
        Me.lbl_h3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_h2
        '
        Me.lbl_h2.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_h2.ForeColor = System.Drawing.Color.White
        Me.lbl_h2.Image = Global.SindhiTypingTutor.My.Resources.Resources.img3
        Me.lbl_h2.Location = New System.Drawing.Point(338, 643)
        Me.lbl_h2.Name = "lbl_h2"
        Me.lbl_h2.Size = New System.Drawing.Size(50, 50)
        Me.lbl_h2.TabIndex = 15
        Me.lbl_h2.Text = "ل"
        Me.lbl_h2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s7
        '
        Me.lbl_s7.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s7.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s7.Location = New System.Drawing.Point(690, 667)
        Me.lbl_s7.Name = "lbl_s7"
        Me.lbl_s7.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s7.TabIndex = 10
        Me.lbl_s7.Text = "ڪ"
        Me.lbl_s7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s5
        '
        Me.lbl_s5.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s5.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s5.Location = New System.Drawing.Point(483, 668)
        Me.lbl_s5.Name = "lbl_s5"
        Me.lbl_s5.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s5.TabIndex = 9
        Me.lbl_s5.Text = "د"
        Me.lbl_s5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s3
        '
        Me.lbl_s3.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s3.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s3.Location = New System.Drawing.Point(282, 657)
        Me.lbl_s3.Name = "lbl_s3"
        Me.lbl_s3.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s3.TabIndex = 8
        Me.lbl_s3.Text = "ڪ"
        Me.lbl_s3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s9
        '
        Me.lbl_s9.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s9.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s9.Location = New System.Drawing.Point(891, 700)
        Me.lbl_s9.Name = "lbl_s9"
        Me.lbl_s9.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s9.TabIndex = 11
        Me.lbl_s9.Text = "ا"
        Me.lbl_s9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s8
        '
        Me.lbl_s8.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s8.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s8.Location = New System.Drawing.Point(792, 688)
        Me.lbl_s8.Name = "lbl_s8"
        Me.lbl_s8.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s8.TabIndex = 14
        Me.lbl_s8.Text = "ل"
        Me.lbl_s8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s6
        '
        Me.lbl_s6.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s6.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s6.Location = New System.Drawing.Point(588, 656)
        Me.lbl_s6.Name = "lbl_s6"
        Me.lbl_s6.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s6.TabIndex = 13
        Me.lbl_s6.Text = "ج"
        Me.lbl_s6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_s4
        '
        Me.lbl_s4.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl_s4.Image = Global.SindhiTypingTutor.My.Resources.Resources.img1
        Me.lbl_s4.Location = New System.Drawing.Point(389, 705)
        Me.lbl_s4.Name = "lbl_s4"
        Me.lbl_s4.Size = New System.Drawing.Size(50, 50)
        Me.lbl_s4.TabIndex = 12
        Me.lbl_s4.Text = "ک"
        Me.lbl_s4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.lblscore)
        Me.Panel1.Controls.Add(Me.lblTotalSecs)
        Me.Panel1.Controls.Add(Me.lblSecs)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lblMins)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblMiss)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblWrong)
        Me.Panel1.Controls.Add(Me.lblCorrect)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(0, 724)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1030, 37)
        Me.Panel1.TabIndex = 24
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.Location = New System.Drawing.Point(851, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 38)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "هوم"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lblscore
        '
        Me.lblscore.AutoSize = True
        Me.lblscore.Location = New System.Drawing.Point(826, 24)
        Me.lblscore.Name = "lblscore"
        Me.lblscore.Size = New System.Drawing.Size(19, 13)
        Me.lblscore.TabIndex = 6
        Me.lblscore.Text = "00"
        '
        'lblTotalSecs
        '
        Me.lblTotalSecs.AutoSize = True
        Me.lblTotalSecs.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTotalSecs.Location = New System.Drawing.Point(693, 22)
        Me.lblTotalSecs.Name = "lblTotalSecs"
        Me.lblTotalSecs.Size = New System.Drawing.Size(26, 28)
        Me.lblTotalSecs.TabIndex = 5
        Me.lblTotalSecs.Text = "00"
        '
        'lblSecs
        '
        Me.lblSecs.AutoSize = True
        Me.lblSecs.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSecs.Location = New System.Drawing.Point(628, 22)
        Me.lblSecs.Name = "lblSecs"
        Me.lblSecs.Size = New System.Drawing.Size(26, 28)
        Me.lblSecs.TabIndex = 5
        Me.lblSecs.Text = "00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(612, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 28)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = ":"
        '
        'lblMins
        '
        Me.lblMins.AutoSize = True
        Me.lblMins.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMins.Location = New System.Drawing.Point(589, 22)
        Me.lblMins.Name = "lblMins"
        Me.lblMins.Size = New System.Drawing.Size(26, 28)
        Me.lblMins.TabIndex = 5
        Me.lblMins.Text = "00"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(931, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 38)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "ٻاهر"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(194, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 28)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "گسايل اکر"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(315, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 28)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "غلط"
        '
        'lblMiss
        '
        Me.lblMiss.AutoSize = True
        Me.lblMiss.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblMiss.Location = New System.Drawing.Point(257, 22)
        Me.lblMiss.Name = "lblMiss"
        Me.lblMiss.Size = New System.Drawing.Size(19, 28)
        Me.lblMiss.TabIndex = 1
        Me.lblMiss.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(761, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 28)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "اسڪور"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(552, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 28)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "وقت"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(439, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 28)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "درست"
        '
        'lblWrong
        '
        Me.lblWrong.AutoSize = True
        Me.lblWrong.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblWrong.Location = New System.Drawing.Point(378, 22)
        Me.lblWrong.Name = "lblWrong"
        Me.lblWrong.Size = New System.Drawing.Size(19, 28)
        Me.lblWrong.TabIndex = 1
        Me.lblWrong.Text = "0"
        '
        'lblCorrect
        '
        Me.lblCorrect.AutoSize = True
        Me.lblCorrect.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblCorrect.Location = New System.Drawing.Point(502, 22)
        Me.lblCorrect.Name = "lblCorrect"
        Me.lblCorrect.Size = New System.Drawing.Size(19, 28)
        Me.lblCorrect.TabIndex = 1
        Me.lblCorrect.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(63, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "0"
        '
        'txtfocus
        '
        Me.txtfocus.Location = New System.Drawing.Point(866, 673)
        Me.txtfocus.Name = "txtfocus"
        Me.txtfocus.Size = New System.Drawing.Size(147, 20)
        Me.txtfocus.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(63, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(893, 10)
        Me.Label2.TabIndex = 25
        '
        'tmrfast
        '
        Me.tmrfast.Interval = 40
        '
        'tmrhigh
        '
        Me.tmrhigh.Interval = 30
        '
        'lblGameOver
        '
        Me.lblGameOver.Font = New System.Drawing.Font("MB Lateefi", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblGameOver.ForeColor = System.Drawing.Color.Red
        Me.lblGameOver.Location = New System.Drawing.Point(84, 0)
        Me.lblGameOver.Name = "lblGameOver"
        Me.lblGameOver.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGameOver.Size = New System.Drawing.Size(142, 44)
        Me.lblGameOver.TabIndex = 26
        Me.lblGameOver.Text = "راند ختم"
        Me.lblGameOver.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCorrect2
        '
        Me.lblCorrect2.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect2.Location = New System.Drawing.Point(17, 74)
        Me.lblCorrect2.Name = "lblCorrect2"
        Me.lblCorrect2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCorrect2.Size = New System.Drawing.Size(289, 26)
        Me.lblCorrect2.TabIndex = 27
        Me.lblCorrect2.Text = "توهان هن وقت تائين 55 درست اکر لکيا"
        Me.lblCorrect2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWrong2
        '
        Me.lblWrong2.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWrong2.Location = New System.Drawing.Point(17, 109)
        Me.lblWrong2.Name = "lblWrong2"
        Me.lblWrong2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWrong2.Size = New System.Drawing.Size(289, 26)
        Me.lblWrong2.TabIndex = 28
        Me.lblWrong2.Text = "توهان"
        Me.lblWrong2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMiss2
        '
        Me.lblMiss2.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMiss2.Location = New System.Drawing.Point(17, 144)
        Me.lblMiss2.Name = "lblMiss2"
        Me.lblMiss2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMiss2.Size = New System.Drawing.Size(289, 26)
        Me.lblMiss2.TabIndex = 29
        Me.lblMiss2.Text = "توهان"
        Me.lblMiss2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReason
        '
        Me.lblReason.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblReason.ForeColor = System.Drawing.Color.Red
        Me.lblReason.Location = New System.Drawing.Point(39, 209)
        Me.lblReason.Name = "lblReason"
        Me.lblReason.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblReason.Size = New System.Drawing.Size(267, 37)
        Me.lblReason.TabIndex = 30
        Me.lblReason.Text = "حد ختم"
        Me.lblReason.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlScore
        '
        Me.PnlScore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlScore.Controls.Add(Me.lblTotalTime2)
        Me.PnlScore.Controls.Add(Me.lblCorrect2)
        Me.PnlScore.Controls.Add(Me.lblScore2)
        Me.PnlScore.Controls.Add(Me.lblGameOver)
        Me.PnlScore.Controls.Add(Me.lblReason)
        Me.PnlScore.Controls.Add(Me.lblWrong2)
        Me.PnlScore.Controls.Add(Me.lblMiss2)
        Me.PnlScore.Location = New System.Drawing.Point(359, 162)
        Me.PnlScore.Name = "PnlScore"
        Me.PnlScore.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlScore.Size = New System.Drawing.Size(330, 251)
        Me.PnlScore.TabIndex = 31
        Me.PnlScore.Visible = False
        '
        'lblTotalTime2
        '
        Me.lblTotalTime2.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTime2.Location = New System.Drawing.Point(17, 44)
        Me.lblTotalTime2.Name = "lblTotalTime2"
        Me.lblTotalTime2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTotalTime2.Size = New System.Drawing.Size(289, 26)
        Me.lblTotalTime2.TabIndex = 27
        Me.lblTotalTime2.Text = "وقت"
        Me.lblTotalTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore2
        '
        Me.lblScore2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblScore2.ForeColor = System.Drawing.Color.Red
        Me.lblScore2.Location = New System.Drawing.Point(69, 174)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblScore2.Size = New System.Drawing.Size(192, 35)
        Me.lblScore2.TabIndex = 26
        Me.lblScore2.Text = "اسڪور"
        Me.lblScore2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TimingTimer
        '
        Me.TimingTimer.Interval = 1000
        '
        'lblSNo
        '
        Me.lblSNo.AutoSize = True
        Me.lblSNo.Location = New System.Drawing.Point(846, 633)
        Me.lblSNo.Name = "lblSNo"
        Me.lblSNo.Size = New System.Drawing.Size(13, 13)
        Me.lblSNo.TabIndex = 32
        Me.lblSNo.Text = "0"
        '
        'lblLetter
        '
        Me.lblLetter.AutoSize = True
        Me.lblLetter.Location = New System.Drawing.Point(778, 633)
        Me.lblLetter.Name = "lblLetter"
        Me.lblLetter.Size = New System.Drawing.Size(13, 13)
        Me.lblLetter.TabIndex = 32
        Me.lblLetter.Text = "0"
        '
        'tmrRandom
        '
        Me.tmrRandom.Interval = 5
        '
        'LblUserName3
        '
        Me.LblUserName3.AutoSize = True
        Me.LblUserName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblUserName3.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserName3.ForeColor = System.Drawing.Color.Red
        Me.LblUserName3.Location = New System.Drawing.Point(62, 21)
        Me.LblUserName3.Name = "LblUserName3"
        Me.LblUserName3.Size = New System.Drawing.Size(118, 30)
        Me.LblUserName3.TabIndex = 625
        Me.LblUserName3.Text = "استعمال ڪندڙ"
        '
        'LblStage2
        '
        Me.LblStage2.AutoSize = True
        Me.LblStage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblStage2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblStage2.Location = New System.Drawing.Point(183, 21)
        Me.LblStage2.Name = "LblStage2"
        Me.LblStage2.Size = New System.Drawing.Size(29, 30)
        Me.LblStage2.TabIndex = 637
        Me.LblStage2.Text = "00"
        '
        'Game1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BackgroundImage = Global.SindhiTypingTutor.My.Resources.Resources.Gameframe
        Me.ClientSize = New System.Drawing.Size(1025, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.LblStage2)
        Me.Controls.Add(Me.LblUserName3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblLetter)
        Me.Controls.Add(Me.lblSNo)
        Me.Controls.Add(Me.PnlScore)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_h1)
        Me.Controls.Add(Me.lbl_s2)
        Me.Controls.Add(Me.lbl_f4)
        Me.Controls.Add(Me.lbl_f3)
        Me.Controls.Add(Me.lbl_f2)
        Me.Controls.Add(Me.lbl_f1)
        Me.Controls.Add(Me.lbl_h4)
        Me.Controls.Add(Me.lbl_h3)
        Me.Controls.Add(Me.lbl_h2)
        Me.Controls.Add(Me.lbl_s4)
        Me.Controls.Add(Me.lbl_s7)
        Me.Controls.Add(Me.lbl_s5)
        Me.Controls.Add(Me.lbl_s3)
        Me.Controls.Add(Me.lbl_s9)
        Me.Controls.Add(Me.lbl_s8)
        Me.Controls.Add(Me.lbl_s6)
        Me.Controls.Add(Me.lbl_s1)
        Me.Controls.Add(Me.txtfocus)
        Me.MaximumSize = New System.Drawing.Size(1033, 780)
        Me.MinimumSize = New System.Drawing.Size(1022, 736)
        Me.Name = "Game1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Letter Hunt Game"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlScore.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Basictmr1 As System.Windows.Forms.Timer
    Friend WithEvents tmrslow As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_s1 As System.Windows.Forms.Label
    Friend WithEvents lbl_h1 As System.Windows.Forms.Label
    Friend WithEvents lbl_s2 As System.Windows.Forms.Label
    Friend WithEvents lbl_f4 As System.Windows.Forms.Label
    Friend WithEvents lbl_f3 As System.Windows.Forms.Label
    Friend WithEvents lbl_f2 As System.Windows.Forms.Label
    Friend WithEvents lbl_f1 As System.Windows.Forms.Label
    Friend WithEvents lbl_h4 As System.Windows.Forms.Label
    Friend WithEvents lbl_h3 As System.Windows.Forms.Label
    Friend WithEvents lbl_h2 As System.Windows.Forms.Label
    Friend WithEvents lbl_s7 As System.Windows.Forms.Label
    Friend WithEvents lbl_s5 As System.Windows.Forms.Label
    Friend WithEvents lbl_s3 As System.Windows.Forms.Label
    Friend WithEvents lbl_s9 As System.Windows.Forms.Label
    Friend WithEvents lbl_s8 As System.Windows.Forms.Label
    Friend WithEvents lbl_s6 As System.Windows.Forms.Label
    Friend WithEvents lbl_s4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tmrfast As System.Windows.Forms.Timer
    Friend WithEvents tmrhigh As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCorrect As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtfocus As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblWrong As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblMiss As System.Windows.Forms.Label
    Friend WithEvents lblGameOver As System.Windows.Forms.Label
    Friend WithEvents lblCorrect2 As System.Windows.Forms.Label
    Friend WithEvents lblWrong2 As System.Windows.Forms.Label
    Friend WithEvents lblMiss2 As System.Windows.Forms.Label
    Friend WithEvents lblReason As System.Windows.Forms.Label
    Friend WithEvents PnlScore As System.Windows.Forms.Panel
    Friend WithEvents TimingTimer As System.Windows.Forms.Timer
    Friend WithEvents lblSecs As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMins As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblTotalSecs As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime2 As System.Windows.Forms.Label
    Friend WithEvents lblscore As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblSNo As System.Windows.Forms.Label
    Friend WithEvents lblLetter As System.Windows.Forms.Label
    Friend WithEvents tmrRandom As System.Windows.Forms.Timer
    Friend WithEvents LblUserName3 As System.Windows.Forms.Label
    Friend WithEvents LblStage2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
