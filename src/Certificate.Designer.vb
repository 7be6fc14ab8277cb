<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Certificate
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
        Me.img2 = New System.Windows.Forms.PictureBox
        Me.PrintButton = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LBLBalWordsPerMin2 = New System.Windows.Forms.Label
        Me.LBLWordsPerMin2 = New System.Windows.Forms.Label
        Me.LBLBalLtrsPerMin2 = New System.Windows.Forms.Label
        Me.LBLLtrsPerMin2 = New System.Windows.Forms.Label
        Me.LBLLtrsPerSec2 = New System.Windows.Forms.Label
        Me.LBLAccuracy2 = New System.Windows.Forms.Label
        Me.LBLRightStroke2 = New System.Windows.Forms.Label
        Me.LBLWrongStroke2 = New System.Windows.Forms.Label
        Me.LBLTotalStroke2 = New System.Windows.Forms.Label
        Me.lblTotalTime2 = New System.Windows.Forms.Label
        Me.LblStage2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LblAcName2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.img2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'img2
        '
        Me.img2.Image = My.Resources.Resources.certificate1
        Me.img2.Location = New System.Drawing.Point(6, 13)
        Me.img2.Name = "img2"
        Me.img2.Size = New System.Drawing.Size(639, 488)
        Me.img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img2.TabIndex = 0
        Me.img2.TabStop = False
        '
        'PrintButton
        '
        Me.PrintButton.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Location = New System.Drawing.Point(246, 509)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(138, 38)
        Me.PrintButton.TabIndex = 1
        Me.PrintButton.Text = "پرنٽ ڪريو"
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.LBLBalWordsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLWordsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLBalLtrsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLLtrsPerMin2)
        Me.Panel1.Controls.Add(Me.LBLLtrsPerSec2)
        Me.Panel1.Controls.Add(Me.LBLAccuracy2)
        Me.Panel1.Controls.Add(Me.LBLRightStroke2)
        Me.Panel1.Controls.Add(Me.LBLWrongStroke2)
        Me.Panel1.Controls.Add(Me.LBLTotalStroke2)
        Me.Panel1.Controls.Add(Me.lblTotalTime2)
        Me.Panel1.Location = New System.Drawing.Point(463, 110)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(43, 320)
        Me.Panel1.TabIndex = 7
        '
        'LBLBalWordsPerMin2
        '
        Me.LBLBalWordsPerMin2.Location = New System.Drawing.Point(2, 298)
        Me.LBLBalWordsPerMin2.Name = "LBLBalWordsPerMin2"
        Me.LBLBalWordsPerMin2.Size = New System.Drawing.Size(41, 19)
        Me.LBLBalWordsPerMin2.TabIndex = 3
        Me.LBLBalWordsPerMin2.Text = "00"
        '
        'LBLWordsPerMin2
        '
        Me.LBLWordsPerMin2.Location = New System.Drawing.Point(2, 269)
        Me.LBLWordsPerMin2.Name = "LBLWordsPerMin2"
        Me.LBLWordsPerMin2.Size = New System.Drawing.Size(41, 19)
        Me.LBLWordsPerMin2.TabIndex = 3
        Me.LBLWordsPerMin2.Text = "00"
        '
        'LBLBalLtrsPerMin2
        '
        Me.LBLBalLtrsPerMin2.Location = New System.Drawing.Point(2, 244)
        Me.LBLBalLtrsPerMin2.Name = "LBLBalLtrsPerMin2"
        Me.LBLBalLtrsPerMin2.Size = New System.Drawing.Size(41, 19)
        Me.LBLBalLtrsPerMin2.TabIndex = 3
        Me.LBLBalLtrsPerMin2.Text = "00"
        '
        'LBLLtrsPerMin2
        '
        Me.LBLLtrsPerMin2.Location = New System.Drawing.Point(2, 210)
        Me.LBLLtrsPerMin2.Name = "LBLLtrsPerMin2"
        Me.LBLLtrsPerMin2.Size = New System.Drawing.Size(41, 19)
        Me.LBLLtrsPerMin2.TabIndex = 3
        Me.LBLLtrsPerMin2.Text = "00"
        '
        'LBLLtrsPerSec2
        '
        Me.LBLLtrsPerSec2.Location = New System.Drawing.Point(2, 176)
        Me.LBLLtrsPerSec2.Name = "LBLLtrsPerSec2"
        Me.LBLLtrsPerSec2.Size = New System.Drawing.Size(41, 19)
        Me.LBLLtrsPerSec2.TabIndex = 3
        Me.LBLLtrsPerSec2.Text = "00"
        '
        'LBLAccuracy2
        '
        Me.LBLAccuracy2.Location = New System.Drawing.Point(-1, 140)
        Me.LBLAccuracy2.Name = "LBLAccuracy2"
        Me.LBLAccuracy2.Size = New System.Drawing.Size(41, 19)
        Me.LBLAccuracy2.TabIndex = 3
        Me.LBLAccuracy2.Text = "00"
        '
        'LBLRightStroke2
        '
        Me.LBLRightStroke2.Location = New System.Drawing.Point(2, 110)
        Me.LBLRightStroke2.Name = "LBLRightStroke2"
        Me.LBLRightStroke2.Size = New System.Drawing.Size(41, 19)
        Me.LBLRightStroke2.TabIndex = 3
        Me.LBLRightStroke2.Text = "00"
        '
        'LBLWrongStroke2
        '
        Me.LBLWrongStroke2.Location = New System.Drawing.Point(-1, 74)
        Me.LBLWrongStroke2.Name = "LBLWrongStroke2"
        Me.LBLWrongStroke2.Size = New System.Drawing.Size(41, 19)
        Me.LBLWrongStroke2.TabIndex = 3
        Me.LBLWrongStroke2.Text = "00"
        '
        'LBLTotalStroke2
        '
        Me.LBLTotalStroke2.Location = New System.Drawing.Point(2, 38)
        Me.LBLTotalStroke2.Name = "LBLTotalStroke2"
        Me.LBLTotalStroke2.Size = New System.Drawing.Size(41, 19)
        Me.LBLTotalStroke2.TabIndex = 3
        Me.LBLTotalStroke2.Text = "00"
        '
        'lblTotalTime2
        '
        Me.lblTotalTime2.Location = New System.Drawing.Point(2, 6)
        Me.lblTotalTime2.Name = "lblTotalTime2"
        Me.lblTotalTime2.Size = New System.Drawing.Size(41, 19)
        Me.lblTotalTime2.TabIndex = 0
        Me.lblTotalTime2.Text = "00"
        '
        'LblStage2
        '
        Me.LblStage2.BackColor = System.Drawing.Color.Transparent
        Me.LblStage2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStage2.Location = New System.Drawing.Point(128, 369)
        Me.LblStage2.Name = "LblStage2"
        Me.LblStage2.Size = New System.Drawing.Size(131, 27)
        Me.LblStage2.TabIndex = 9
        Me.LblStage2.Text = "00"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(283, 366)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 30)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "27"
        '
        'LblAcName2
        '
        Me.LblAcName2.BackColor = System.Drawing.Color.Transparent
        Me.LblAcName2.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAcName2.Location = New System.Drawing.Point(12, 159)
        Me.LblAcName2.Name = "LblAcName2"
        Me.LblAcName2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblAcName2.Size = New System.Drawing.Size(187, 31)
        Me.LblAcName2.TabIndex = 8
        Me.LblAcName2.Text = "نمونو نالو"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(285, 400)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 30)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "00"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MB Lateefi", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(407, 507)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 38)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "مکيه صفحو"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Certificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(665, 550)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblStage2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.LblAcName2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.img2)
        Me.MaximumSize = New System.Drawing.Size(673, 584)
        Me.MinimumSize = New System.Drawing.Size(673, 584)
        Me.Name = "Certificate"
        Me.Text = "Certificate For Sindhi Typing Tuter"
        CType(Me.img2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents img2 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LBLBalWordsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLWordsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLBalLtrsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLLtrsPerMin2 As System.Windows.Forms.Label
    Friend WithEvents LBLLtrsPerSec2 As System.Windows.Forms.Label
    Friend WithEvents LBLAccuracy2 As System.Windows.Forms.Label
    Friend WithEvents LBLRightStroke2 As System.Windows.Forms.Label
    Friend WithEvents LBLWrongStroke2 As System.Windows.Forms.Label
    Friend WithEvents LBLTotalStroke2 As System.Windows.Forms.Label
    Friend WithEvents lblTotalTime2 As System.Windows.Forms.Label
    Friend WithEvents LblStage2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LblAcName2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
