Partial Public Class TaxCalc
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TaxCalc))
        '
        'Number20
        '
        Me.Number20.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number20.Font = New Font("MS UI Gothic", 9.75!)
        Me.Number20.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number20.Location = New System.Drawing.Point(334, 452)
        Me.Number20.MaxValue = 99.9D
        Me.Number20.MinValue = 0
        Me.Number20.Name = "Number20"
        Me.HelpProvider1.SetShowHelp(Me.Number20, False)
        Me.Number20.Size = New System.Drawing.Size(40, 20)
        Me.Number20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number20.TabIndex = 20
        Me.Number20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number20.Value = Nothing
        '
        'Number14
        '
        Me.Number14.BackColor = System.Drawing.Color.LightCyan
        Me.Number14.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "控除額"))
        Me.Number14.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number14.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number14.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number14.Font = New Font("MS UI Gothic", 9.75!)
        Me.Number14.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number14.Location = New System.Drawing.Point(332, 412)
        Me.Number14.MaxValue = 9999999D
        Me.Number14.MinValue = 0
        Me.Number14.Name = "Number14"
        Me.HelpProvider1.SetShowHelp(Me.Number14, False)
        Me.Number14.Size = New System.Drawing.Size(80, 20)
        Me.Number14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number14.TabIndex = 14
        Me.Number14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number14.Value = Nothing
        '
        'Label74
        '
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(418, 412)
        Me.Label74.Name = "Label74"
        Me.HelpProvider1.SetShowHelp(Me.Label74, False)
        Me.Label74.Size = New System.Drawing.Size(34, 20)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "円 ×"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(334, 392)
        Me.Label75.Name = "Label75"
        Me.HelpProvider1.SetShowHelp(Me.Label75, False)
        Me.Label75.Size = New System.Drawing.Size(48, 20)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "控除額"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New Font("MS UI Gothic", 9.75!)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(704, 24)
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, False)
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "ヘルプ"
        '
        'Label66
        '
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(202, 100)
        Me.Label66.Name = "Label66"
        Me.HelpProvider1.SetShowHelp(Me.Label66, False)
        Me.Label66.Size = New System.Drawing.Size(54, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "税率(％)"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(332, 192)
        Me.Label69.Name = "Label69"
        Me.HelpProvider1.SetShowHelp(Me.Label69, False)
        Me.Label69.Size = New System.Drawing.Size(56, 20)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "税率(％)"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(556, 376)
        Me.Label76.Name = "Label76"
        Me.HelpProvider1.SetShowHelp(Me.Label76, False)
        Me.Label76.Size = New System.Drawing.Size(56, 20)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "税率(％)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(336, 432)
        Me.Label77.Name = "Label77"
        Me.HelpProvider1.SetShowHelp(Me.Label77, False)
        Me.Label77.Size = New System.Drawing.Size(52, 20)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "税率(％)"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaxCalc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(848, 519)
        Me.Controls.Add(Me.Number111)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Number121)
        Me.Controls.Add(Me.Number131)
        Me.Controls.Add(Me.Number112)
        Me.Controls.Add(Me.Number113)
        Me.Controls.Add(Me.Number122)
        Me.Controls.Add(Me.Number123)
        Me.Controls.Add(Me.Number132)
        Me.Controls.Add(Me.Number133)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Number141)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Number151)
        Me.Controls.Add(Me.Number152)
        Me.Controls.Add(Me.Number153)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Number2)
        Me.Controls.Add(Me.Number6)
        Me.Controls.Add(Me.Number10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Number16)
        Me.Controls.Add(Me.Number20)
        Me.Controls.Add(Me.Number14)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TaxCalc"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "公租公課計算表"
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Number4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number153, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.Number7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.Number9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.Number8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.Number19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.Number18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.Number15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.Number17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
