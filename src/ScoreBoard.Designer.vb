<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScoreBoard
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblStage = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LblAcId2 = New System.Windows.Forms.Label()
        Me.lblTotalTime2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LBLBalWordsPerMin2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LBLWordsPerMin2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LBLBalLtrsPerMin2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LBLLtrsPerSec2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LBLLtrsPerMin2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LBLAccuracy2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LBLRightStroke2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblAcName2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LBLWrongStroke2 = New System.Windows.Forms.Label()
        Me.LBLTotalStroke2 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(937, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 30)
        Me.Label2.TabIndex = 664
        Me.Label2.Text = "درجو"
        '
        'lblStage
        '
        Me.lblStage.AutoSize = True
        Me.lblStage.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblStage.Location = New System.Drawing.Point(818, 48)
        Me.lblStage.Name = "lblStage"
        Me.lblStage.Size = New System.Drawing.Size(29, 30)
        Me.lblStage.TabIndex = 663
        Me.lblStage.Text = "00"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(875, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 30)
        Me.Label16.TabIndex = 662
        Me.Label16.Text = "کاتي چاٻي"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(875, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 30)
        Me.Label15.TabIndex = 667
        Me.Label15.Text = "ڪل وقت"
        '
        'LblAcId2
        '
        Me.LblAcId2.AutoSize = True
        Me.LblAcId2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblAcId2.Location = New System.Drawing.Point(818, 75)
        Me.LblAcId2.Name = "LblAcId2"
        Me.LblAcId2.Size = New System.Drawing.Size(29, 30)
        Me.LblAcId2.TabIndex = 665
        Me.LblAcId2.Text = "00"
        '
        'lblTotalTime2
        '
        Me.lblTotalTime2.AutoSize = True
        Me.lblTotalTime2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTotalTime2.Location = New System.Drawing.Point(818, 108)
        Me.lblTotalTime2.Name = "lblTotalTime2"
        Me.lblTotalTime2.Size = New System.Drawing.Size(29, 30)
        Me.lblTotalTime2.TabIndex = 666
        Me.lblTotalTime2.Text = "00"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(647, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 30)
        Me.Label12.TabIndex = 642
        Me.Label12.Text = "صافي لفظ في منٽ"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(647, 132)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 30)
        Me.Label11.TabIndex = 647
        Me.Label11.Text = "لفظ في منٽ"
        '
        'LBLBalWordsPerMin2
        '
        Me.LBLBalWordsPerMin2.AutoSize = True
        Me.LBLBalWordsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLBalWordsPerMin2.ForeColor = System.Drawing.Color.Red
        Me.LBLBalWordsPerMin2.Location = New System.Drawing.Point(590, 160)
        Me.LBLBalWordsPerMin2.Name = "LBLBalWordsPerMin2"
        Me.LBLBalWordsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLBalWordsPerMin2.TabIndex = 643
        Me.LBLBalWordsPerMin2.Text = "00"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(647, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(147, 30)
        Me.Label10.TabIndex = 639
        Me.Label10.Text = "صافي اکر في منٽ"
        '
        'LBLWordsPerMin2
        '
        Me.LBLWordsPerMin2.AutoSize = True
        Me.LBLWordsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLWordsPerMin2.Location = New System.Drawing.Point(590, 132)
        Me.LBLWordsPerMin2.Name = "LBLWordsPerMin2"
        Me.LBLWordsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLWordsPerMin2.TabIndex = 646
        Me.LBLWordsPerMin2.Text = "00"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(647, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 30)
        Me.Label9.TabIndex = 640
        Me.Label9.Text = "اکر في سيڪنڊ"
        '
        'LBLBalLtrsPerMin2
        '
        Me.LBLBalLtrsPerMin2.AutoSize = True
        Me.LBLBalLtrsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLBalLtrsPerMin2.ForeColor = System.Drawing.Color.Red
        Me.LBLBalLtrsPerMin2.Location = New System.Drawing.Point(590, 104)
        Me.LBLBalLtrsPerMin2.Name = "LBLBalLtrsPerMin2"
        Me.LBLBalLtrsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLBalLtrsPerMin2.TabIndex = 638
        Me.LBLBalLtrsPerMin2.Text = "00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(647, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 30)
        Me.Label8.TabIndex = 651
        Me.Label8.Text = "اکر في منٽ"
        '
        'LBLLtrsPerSec2
        '
        Me.LBLLtrsPerSec2.AutoSize = True
        Me.LBLLtrsPerSec2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLLtrsPerSec2.Location = New System.Drawing.Point(590, 48)
        Me.LBLLtrsPerSec2.Name = "LBLLtrsPerSec2"
        Me.LBLLtrsPerSec2.Size = New System.Drawing.Size(29, 30)
        Me.LBLLtrsPerSec2.TabIndex = 641
        Me.LBLLtrsPerSec2.Text = "00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(875, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 30)
        Me.Label7.TabIndex = 659
        Me.Label7.Text = "درستگي"
        '
        'LBLLtrsPerMin2
        '
        Me.LBLLtrsPerMin2.AutoSize = True
        Me.LBLLtrsPerMin2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLLtrsPerMin2.Location = New System.Drawing.Point(590, 76)
        Me.LBLLtrsPerMin2.Name = "LBLLtrsPerMin2"
        Me.LBLLtrsPerMin2.Size = New System.Drawing.Size(29, 30)
        Me.LBLLtrsPerMin2.TabIndex = 650
        Me.LBLLtrsPerMin2.Text = "00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(875, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 30)
        Me.Label6.TabIndex = 661
        Me.Label6.Text = "درست اسٽروڪ"
        '
        'LBLAccuracy2
        '
        Me.LBLAccuracy2.AutoSize = True
        Me.LBLAccuracy2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLAccuracy2.Location = New System.Drawing.Point(818, 220)
        Me.LBLAccuracy2.Name = "LBLAccuracy2"
        Me.LBLAccuracy2.Size = New System.Drawing.Size(29, 30)
        Me.LBLAccuracy2.TabIndex = 658
        Me.LBLAccuracy2.Text = "00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(760, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 30)
        Me.Label5.TabIndex = 654
        Me.Label5.Text = "کاتي نالو"
        '
        'LBLRightStroke2
        '
        Me.LBLRightStroke2.AutoSize = True
        Me.LBLRightStroke2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLRightStroke2.Location = New System.Drawing.Point(818, 192)
        Me.LBLRightStroke2.Name = "LBLRightStroke2"
        Me.LBLRightStroke2.Size = New System.Drawing.Size(29, 30)
        Me.LBLRightStroke2.TabIndex = 660
        Me.LBLRightStroke2.Text = "00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(875, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 30)
        Me.Label4.TabIndex = 653
        Me.Label4.Text = "غلط اسٽروڪ"
        '
        'LblAcName2
        '
        Me.LblAcName2.AutoSize = True
        Me.LblAcName2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblAcName2.Location = New System.Drawing.Point(703, 9)
        Me.LblAcName2.Name = "LblAcName2"
        Me.LblAcName2.Size = New System.Drawing.Size(29, 30)
        Me.LblAcName2.TabIndex = 655
        Me.LblAcName2.Text = "00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(875, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 30)
        Me.Label3.TabIndex = 656
        Me.Label3.Text = "ڪل اسٽروڪ"
        '
        'LBLWrongStroke2
        '
        Me.LBLWrongStroke2.AutoSize = True
        Me.LBLWrongStroke2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLWrongStroke2.Location = New System.Drawing.Point(818, 164)
        Me.LBLWrongStroke2.Name = "LBLWrongStroke2"
        Me.LBLWrongStroke2.Size = New System.Drawing.Size(29, 30)
        Me.LBLWrongStroke2.TabIndex = 652
        Me.LBLWrongStroke2.Text = "00"
        '
        'LBLTotalStroke2
        '
        Me.LBLTotalStroke2.AutoSize = True
        Me.LBLTotalStroke2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBLTotalStroke2.Location = New System.Drawing.Point(818, 136)
        Me.LBLTotalStroke2.Name = "LBLTotalStroke2"
        Me.LBLTotalStroke2.Size = New System.Drawing.Size(29, 30)
        Me.LBLTotalStroke2.TabIndex = 657
        Me.LBLTotalStroke2.Text = "00"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(3, 279)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1016, 462)
        Me.DataGridView1.TabIndex = 668
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(101, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 43)
        Me.Button1.TabIndex = 669
        Me.Button1.Text = "مکيه صفحو"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.preparing_cover_letter1_typing_2_s600x6001
        Me.PictureBox2.Location = New System.Drawing.Point(24, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(149, 150)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 671
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo_jaltator
        Me.PictureBox1.Location = New System.Drawing.Point(179, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(129, 154)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 670
        Me.PictureBox1.TabStop = False
        '
        'ScoreBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblStage)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LblAcId2)
        Me.Controls.Add(Me.lblTotalTime2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LBLBalWordsPerMin2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LBLWordsPerMin2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LBLBalLtrsPerMin2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LBLLtrsPerSec2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LBLLtrsPerMin2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LBLAccuracy2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LBLRightStroke2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblAcName2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LBLWrongStroke2)
        Me.Controls.Add(Me.LBLTotalStroke2)
        Me.MaximumSize = New System.Drawing.Size(1036, 780)
        Me.MinimumSize = New System.Drawing.Size(1022, 736)
        Me.Name = "ScoreBoard"
        Me.Text = "ScoreBoard"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblStage As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LblAcId2 As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LBLBalWordsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LBLWordsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LBLBalLtrsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LBLLtrsPerSec2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LBLLtrsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBLAccuracy2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBLRightStroke2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblAcName2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LBLWrongStroke2 As System.Windows.Forms.Label
    Friend WithEvents LBLTotalStroke2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
