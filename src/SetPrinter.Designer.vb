Partial Class SetPrinter
#Region "Windows フォーム デザイナで生成されたコード "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'メモ:  この手順は Windows フォーム デザイナで必要です。
    '    変更するには、Windows フォーム デザイナを使用してください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetPrinter))
        Me.Number2 = New GrapeCity.Win.Input.Number
        Me.Number3 = New GrapeCity.Win.Input.Number
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Combo1 = New GrapeCity.Win.Input.Combo
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Number2
        '
        Me.Number2.BackColor = System.Drawing.Color.LightCyan
        Me.Number2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Number2.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.Number2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number2.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Number2.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.Number2.Location = New System.Drawing.Point(128, 176)
        Me.Number2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number2.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.Number2.Name = "Number2"
        Me.HelpProvider1.SetShowHelp(Me.Number2, False)
        Me.Number2.Size = New System.Drawing.Size(72, 24)
        Me.Number2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, False, GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.Number2.TabIndex = 2
        Me.Number2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2.Value = Nothing
        '
        'Number3
        '
        Me.Number3.BackColor = System.Drawing.Color.LightCyan
        Me.Number3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Number3.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.Number3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number3.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Number3.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.Number3.Location = New System.Drawing.Point(128, 208)
        Me.Number3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number3.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.Number3.Name = "Number3"
        Me.HelpProvider1.SetShowHelp(Me.Number3, False)
        Me.Number3.Size = New System.Drawing.Size(72, 24)
        Me.Number3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, False, GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.Number3.TabIndex = 3
        Me.Number3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number3.Value = Nothing
        '
        'Label201
        '
        Me.Label201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label201.Location = New System.Drawing.Point(72, 208)
        Me.Label201.Name = "Label201"
        Me.HelpProvider1.SetShowHelp(Me.Label201, False)
        Me.Label201.Size = New System.Drawing.Size(48, 24)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "左余白 :"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label202.Location = New System.Drawing.Point(72, 176)
        Me.Label202.Name = "Label202"
        Me.HelpProvider1.SetShowHelp(Me.Label202, False)
        Me.Label202.Size = New System.Drawing.Size(48, 24)
        Me.Label202.TabIndex = 0
        Me.Label202.Text = "上余白 :"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label203.Location = New System.Drawing.Point(200, 176)
        Me.Label203.Name = "Label203"
        Me.HelpProvider1.SetShowHelp(Me.Label203, False)
        Me.Label203.Size = New System.Drawing.Size(40, 24)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "（mm）"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(200, 208)
        Me.Label204.Name = "Label204"
        Me.HelpProvider1.SetShowHelp(Me.Label204, False)
        Me.Label204.Size = New System.Drawing.Size(40, 24)
        Me.Label204.TabIndex = 0
        Me.Label204.Text = "（mm）"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(24, 16)
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, False)
        Me.Label11.Size = New System.Drawing.Size(189, 18)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "用紙サイズと印刷余白のセット"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(360, 24)
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, False)
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "確定"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(424, 24)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, False)
        Me.Button1.Size = New System.Drawing.Size(56, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "中止"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "ManagePlan.chm"
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.Color.LightCyan
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Combo1.Location = New System.Drawing.Point(72, 96)
        Me.Combo1.Name = "Combo1"
        Me.HelpProvider1.SetShowHelp(Me.Combo1, False)
        Me.Combo1.Size = New System.Drawing.Size(56, 23)
        Me.Combo1.TabIndex = 1
        Me.Combo1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.General
        Me.Combo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Combo1.Value = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(48, 152)
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, False)
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "印刷余白"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(48, 72)
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "用紙サイズ"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(296, 24)
        Me.Button3.Name = "Button3"
        Me.HelpProvider1.SetShowHelp(Me.Button3, False)
        Me.Button3.Size = New System.Drawing.Size(56, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "ヘルプ"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'SetPrinter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(498, 479)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Number3)
        Me.Controls.Add(Me.Number2)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetPrinter"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "用紙サイズと印刷余白"
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Combo1 As GrapeCity.Win.Input.Combo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Number3 As GrapeCity.Win.Input.Number
    Friend WithEvents Number2 As GrapeCity.Win.Input.Number
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
#End Region
End Class
