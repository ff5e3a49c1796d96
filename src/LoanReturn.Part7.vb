Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LoanReturn))
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(296, 432)
        Me.Label63.Name = "Label63"
        Me.HelpProvider1.SetShowHelp(Me.Label63, False)
        Me.Label63.Size = New System.Drawing.Size(64, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "\1,000,000"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "ManagePlan.chm"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(704, 24)
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, False)
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "ヘルプ"
        '
        'Label64
        '
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(796, 272)
        Me.Label64.Name = "Label64"
        Me.HelpProvider1.SetShowHelp(Me.Label64, False)
        Me.Label64.Size = New System.Drawing.Size(30, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "／年"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(796, 344)
        Me.Label65.Name = "Label65"
        Me.HelpProvider1.SetShowHelp(Me.Label65, False)
        Me.Label65.Size = New System.Drawing.Size(30, 20)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "／年"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(796, 416)
        Me.Label66.Name = "Label66"
        Me.HelpProvider1.SetShowHelp(Me.Label66, False)
        Me.Label66.Size = New System.Drawing.Size(30, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "／年"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoanReturn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(848, 519)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Number4)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Number101)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Number34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Number33)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Number24)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Number23)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Number14)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Number13)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Number1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Number3)
        Me.Controls.Add(Me.Number5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Number11)
        Me.Controls.Add(Me.Number21)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Number31)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Number105)
        Me.Controls.Add(Me.Number109)
        Me.Controls.Add(Me.Number113)
        Me.Controls.Add(Me.Number102)
        Me.Controls.Add(Me.Number103)
        Me.Controls.Add(Me.Number104)
        Me.Controls.Add(Me.Number106)
        Me.Controls.Add(Me.Number107)
        Me.Controls.Add(Me.Number108)
        Me.Controls.Add(Me.Number110)
        Me.Controls.Add(Me.Number111)
        Me.Controls.Add(Me.Number112)
        Me.Controls.Add(Me.Number114)
        Me.Controls.Add(Me.Number115)
        Me.Controls.Add(Me.Number116)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Number7)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Number6)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Number2)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoanReturn"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "割賦償還金計算表"
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Number22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.Number32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Number16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Number17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.Number26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.Number36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.Number27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.Number37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
