<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Style2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Style2))
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LblStage2 = New System.Windows.Forms.Label()
        Me.LblAcId2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblWrongCross2 = New System.Windows.Forms.Label()
        Me.lblWrongCross = New System.Windows.Forms.Label()
        Me.lblWrongLtr = New System.Windows.Forms.Label()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.LblAcName2 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblRecNo = New System.Windows.Forms.Label()
        Me.lblEnd = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.TmrBlnk = New System.Windows.Forms.Timer(Me.components)
        Me.TmrBasicTextFocus = New System.Windows.Forms.Timer(Me.components)
        Me.TmrRandom = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSpeed = New System.Windows.Forms.Timer(Me.components)
        Me.lblTarget = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtReturnKey = New System.Windows.Forms.RichTextBox()
        Me.RichTarget = New System.Windows.Forms.RichTextBox()
        Me.txtBasicText = New System.Windows.Forms.RichTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(593, 491)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 145)
        Me.Label20.TabIndex = 806
        '
        'LblStage2
        '
        Me.LblStage2.AutoSize = True
        Me.LblStage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblStage2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblStage2.Location = New System.Drawing.Point(864, 368)
        Me.LblStage2.Name = "LblStage2"
        Me.LblStage2.Size = New System.Drawing.Size(29, 30)
        Me.LblStage2.TabIndex = 804
        Me.LblStage2.Text = "00"
        '
        'LblAcId2
        '
        Me.LblAcId2.AutoSize = True
        Me.LblAcId2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblAcId2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblAcId2.Location = New System.Drawing.Point(984, 195)
        Me.LblAcId2.Name = "LblAcId2"
        Me.LblAcId2.Size = New System.Drawing.Size(29, 30)
        Me.LblAcId2.TabIndex = 805
        Me.LblAcId2.Text = "00"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MB Lateefi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(304, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(241, 153)
        Me.Label2.TabIndex = 800
        Me.Label2.Text = "هن مشق جو وقت ختم، هاڻي نئين مشق شروع ڪريو نئين مشق لاءِ <<اڳتي بٽڻ تي ڪلڪ ڪريو"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'lblWrongCross2
        '
        Me.lblWrongCross2.BackColor = System.Drawing.Color.Red
        Me.lblWrongCross2.Location = New System.Drawing.Point(913, 145)
        Me.lblWrongCross2.Name = "lblWrongCross2"
        Me.lblWrongCross2.Size = New System.Drawing.Size(65, 5)
        Me.lblWrongCross2.TabIndex = 794
        Me.lblWrongCross2.Visible = False
        '
        'lblWrongCross
        '
        Me.lblWrongCross.BackColor = System.Drawing.Color.Red
        Me.lblWrongCross.Location = New System.Drawing.Point(913, 127)
        Me.lblWrongCross.Name = "lblWrongCross"
        Me.lblWrongCross.Size = New System.Drawing.Size(65, 5)
        Me.lblWrongCross.TabIndex = 795
        Me.lblWrongCross.Visible = False
        '
        'lblWrongLtr
        '
        Me.lblWrongLtr.AutoSize = True
        Me.lblWrongLtr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblWrongLtr.Font = New System.Drawing.Font("MB Lateefi", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblWrongLtr.Location = New System.Drawing.Point(908, 105)
        Me.lblWrongLtr.Name = "lblWrongLtr"
        Me.lblWrongLtr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWrongLtr.Size = New System.Drawing.Size(94, 86)
        Me.lblWrongLtr.TabIndex = 793
        Me.lblWrongLtr.Text = "گھ"
        Me.lblWrongLtr.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox2.Enabled = False
        Me.RichTextBox2.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RichTextBox2.ForeColor = System.Drawing.Color.White
        Me.RichTextBox2.Location = New System.Drawing.Point(49, 267)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RichTextBox2.Size = New System.Drawing.Size(810, 384)
        Me.RichTextBox2.TabIndex = 790
        Me.RichTextBox2.Text = ""
        '
        'LblAcName2
        '
        Me.LblAcName2.AutoSize = True
        Me.LblAcName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblAcName2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblAcName2.Location = New System.Drawing.Point(641, 524)
        Me.LblAcName2.Name = "LblAcName2"
        Me.LblAcName2.Size = New System.Drawing.Size(29, 30)
        Me.LblAcName2.TabIndex = 803
        Me.LblAcName2.Text = "00"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button6.Location = New System.Drawing.Point(387, 657)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(87, 36)
        Me.Button6.TabIndex = 787
        Me.Button6.Text = "<<واپس"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button5.Location = New System.Drawing.Point(483, 657)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(87, 36)
        Me.Button5.TabIndex = 786
        Me.Button5.Text = "اڳتي>>"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MBSania", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(314, 781)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(20, 32)
        Me.Label4.TabIndex = 702
        Me.Label4.Text = "ء"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MBSania", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(355, 751)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(18, 32)
        Me.Label3.TabIndex = 701
        Me.Label3.Text = "’"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(205, 657)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 36)
        Me.Button1.TabIndex = 642
        Me.Button1.Text = "ٻاهر"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lblRecNo
        '
        Me.lblRecNo.AutoSize = True
        Me.lblRecNo.Location = New System.Drawing.Point(648, 595)
        Me.lblRecNo.Name = "lblRecNo"
        Me.lblRecNo.Size = New System.Drawing.Size(13, 13)
        Me.lblRecNo.TabIndex = 705
        Me.lblRecNo.Text = "0"
        '
        'lblEnd
        '
        Me.lblEnd.AutoSize = True
        Me.lblEnd.Location = New System.Drawing.Point(648, 571)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Size = New System.Drawing.Size(39, 13)
        Me.lblEnd.TabIndex = 706
        Me.lblEnd.Text = "Label5"
        '
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(648, 548)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(39, 13)
        Me.lblStart.TabIndex = 704
        Me.lblStart.Text = "Label5"
        '
        'TmrBlnk
        '
        Me.TmrBlnk.Interval = 1000
        '
        'TmrBasicTextFocus
        '
        Me.TmrBasicTextFocus.Interval = 1000
        '
        'TmrRandom
        '
        '
        'tmrSpeed
        '
        Me.tmrSpeed.Interval = 1000
        '
        'lblTarget
        '
        Me.lblTarget.AutoSize = True
        Me.lblTarget.BackColor = System.Drawing.Color.Transparent
        Me.lblTarget.Font = New System.Drawing.Font("MB Lateefi", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTarget.Image = My.Resources.Resources.Lafuz2
        Me.lblTarget.Location = New System.Drawing.Point(916, 249)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTarget.Size = New System.Drawing.Size(63, 57)
        Me.lblTarget.TabIndex = 789
        Me.lblTarget.Text = "گھ"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.Circlel
        Me.PictureBox5.Location = New System.Drawing.Point(865, 206)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(152, 143)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 791
        Me.PictureBox5.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(387, 491)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(183, 49)
        Me.Button4.TabIndex = 808
        Me.Button4.Text = "شروع"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtReturnKey
        '
        Me.txtReturnKey.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtReturnKey.Location = New System.Drawing.Point(102, 525)
        Me.txtReturnKey.Name = "txtReturnKey"
        Me.txtReturnKey.Size = New System.Drawing.Size(98, 74)
        Me.txtReturnKey.TabIndex = 811
        Me.txtReturnKey.Text = ""
        '
        'RichTarget
        '
        Me.RichTarget.Enabled = False
        Me.RichTarget.Font = New System.Drawing.Font("MB Lateefi", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RichTarget.Location = New System.Drawing.Point(49, 8)
        Me.RichTarget.Name = "RichTarget"
        Me.RichTarget.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RichTarget.Size = New System.Drawing.Size(810, 253)
        Me.RichTarget.TabIndex = 812
        Me.RichTarget.Text = resources.GetString("RichTarget.Text")
        '
        'txtBasicText
        '
        Me.txtBasicText.Font = New System.Drawing.Font("MB Lateefi", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtBasicText.Location = New System.Drawing.Point(589, 533)
        Me.txtBasicText.Name = "txtBasicText"
        Me.txtBasicText.Size = New System.Drawing.Size(98, 111)
        Me.txtBasicText.TabIndex = 813
        Me.txtBasicText.Text = ""
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.Location = New System.Drawing.Point(297, 657)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 36)
        Me.Button2.TabIndex = 814
        Me.Button2.Text = "مکيه صفحو"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Style2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1025, 746)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RichTarget)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.LblStage2)
        Me.Controls.Add(Me.LblAcId2)
        Me.Controls.Add(Me.lblWrongCross2)
        Me.Controls.Add(Me.lblWrongCross)
        Me.Controls.Add(Me.lblWrongLtr)
        Me.Controls.Add(Me.lblTarget)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.LblAcName2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblRecNo)
        Me.Controls.Add(Me.lblEnd)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.txtReturnKey)
        Me.Controls.Add(Me.txtBasicText)
        Me.MaximumSize = New System.Drawing.Size(1033, 780)
        Me.MinimumSize = New System.Drawing.Size(1022, 736)
        Me.Name = "Style2"
        Me.Text = "Exercise Style 2"
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LblStage2 As System.Windows.Forms.Label
    Friend WithEvents LblAcId2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblWrongCross2 As System.Windows.Forms.Label
    Friend WithEvents lblWrongCross As System.Windows.Forms.Label
    Friend WithEvents lblWrongLtr As System.Windows.Forms.Label
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents lblTarget As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents LblAcName2 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblRecNo As System.Windows.Forms.Label
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents TmrBlnk As System.Windows.Forms.Timer
    Friend WithEvents TmrBasicTextFocus As System.Windows.Forms.Timer
    Friend WithEvents TmrRandom As System.Windows.Forms.Timer
    Friend WithEvents tmrSpeed As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtReturnKey As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTarget As System.Windows.Forms.RichTextBox
    Friend WithEvents txtBasicText As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
