Partial Public Class ManageCalc
	Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ManageCalc))
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox10)
        Me.GroupBox10.Controls.Add(Me.Label14)
        Me.GroupBox10.Controls.Add(Me.Number12)
        Me.GroupBox10.Controls.Add(Me.PictureBox1)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.Number11)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.Number13)
        Me.GroupBox10.Controls.Add(Me.Label15)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox10.Location = New System.Drawing.Point(64, 104)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(688, 72)
        Me.GroupBox10.TabIndex = 12
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "工事費"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(16, 30)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox10.TabIndex = 10
        Me.CheckBox10.TabStop = False
        Me.CheckBox10.Text = "計上"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.CheckBox20)
        Me.GroupBox20.Controls.Add(Me.Label4)
        Me.GroupBox20.Controls.Add(Me.Number22)
        Me.GroupBox20.Controls.Add(Me.PictureBox2)
        Me.GroupBox20.Controls.Add(Me.Label7)
        Me.GroupBox20.Controls.Add(Me.Number21)
        Me.GroupBox20.Controls.Add(Me.Label8)
        Me.GroupBox20.Controls.Add(Me.Label9)
        Me.GroupBox20.Controls.Add(Me.Number23)
        Me.GroupBox20.Controls.Add(Me.Label10)
        Me.GroupBox20.Controls.Add(Me.Label6)
        Me.GroupBox20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox20.Location = New System.Drawing.Point(64, 192)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(688, 72)
        Me.GroupBox20.TabIndex = 22
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "家賃収入"
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(16, 30)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox20.TabIndex = 20
        Me.CheckBox20.TabStop = False
        Me.CheckBox20.Text = "計上"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.CheckBox30)
        Me.GroupBox30.Controls.Add(Me.Label11)
        Me.GroupBox30.Controls.Add(Me.Number32)
        Me.GroupBox30.Controls.Add(Me.PictureBox3)
        Me.GroupBox30.Controls.Add(Me.Label18)
        Me.GroupBox30.Controls.Add(Me.Number31)
        Me.GroupBox30.Controls.Add(Me.Label19)
        Me.GroupBox30.Controls.Add(Me.Label20)
        Me.GroupBox30.Controls.Add(Me.Number33)
        Me.GroupBox30.Controls.Add(Me.Label21)
        Me.GroupBox30.Controls.Add(Me.Label13)
        Me.GroupBox30.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox30.Location = New System.Drawing.Point(64, 280)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(688, 72)
        Me.GroupBox30.TabIndex = 32
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "施設賃貸料"
        '
        'CheckBox30
        '
        Me.CheckBox30.Location = New System.Drawing.Point(16, 30)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox30.TabIndex = 30
        Me.CheckBox30.TabStop = False
        Me.CheckBox30.Text = "計上"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.CheckBox40)
        Me.GroupBox40.Controls.Add(Me.Label23)
        Me.GroupBox40.Controls.Add(Me.Number42)
        Me.GroupBox40.Controls.Add(Me.PictureBox4)
        Me.GroupBox40.Controls.Add(Me.Label26)
        Me.GroupBox40.Controls.Add(Me.Number41)
        Me.GroupBox40.Controls.Add(Me.Label27)
        Me.GroupBox40.Controls.Add(Me.Label28)
        Me.GroupBox40.Controls.Add(Me.Number43)
        Me.GroupBox40.Controls.Add(Me.Label29)
        Me.GroupBox40.Controls.Add(Me.Label16)
        Me.GroupBox40.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox40.Location = New System.Drawing.Point(64, 368)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(688, 72)
        Me.GroupBox40.TabIndex = 42
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "駐車場賃貸料"
        '
        'CheckBox40
        '
        Me.CheckBox40.Location = New System.Drawing.Point(16, 30)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(48, 24)
        Me.CheckBox40.TabIndex = 40
        Me.CheckBox40.TabStop = False
        Me.CheckBox40.Text = "計上"
        '
        'ManageCalc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(848, 519)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.LabelKeijo1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox30)
        Me.Controls.Add(Me.GroupBox40)
        Me.Controls.Add(Me.LabelKeijo2)
        Me.Controls.Add(Me.LabelKeijo3)
        Me.Controls.Add(Me.LabelKeijo4)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ManageCalc"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "管理費計算"
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
