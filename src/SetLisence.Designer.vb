<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetLisence
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Edit5 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit4 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit3 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit2 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit1 As GrapeCity.Win.Input.Edit
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelMSG As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetLisence))
        Me.Edit5 = New GrapeCity.Win.Input.Edit
        Me.Edit4 = New GrapeCity.Win.Input.Edit
        Me.Edit3 = New GrapeCity.Win.Input.Edit
        Me.Edit2 = New GrapeCity.Win.Input.Edit
        Me.Edit1 = New GrapeCity.Win.Input.Edit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.LabelMSG = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Edit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Edit5
        '
        Me.Edit5.AllowSpace = GrapeCity.Win.Input.AllowSpace.Single
        Me.Edit5.BackColor = System.Drawing.Color.LightCyan
        Me.Edit5.CausesValidation = False
        Me.Edit5.ExitOnLastChar = True
        Me.Edit5.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Edit5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit5.Format = "A9"
        Me.Edit5.Location = New System.Drawing.Point(328, 104)
        Me.Edit5.MaxLength = 5
        Me.Edit5.Name = "Edit5"
        Me.HelpProvider1.SetShowHelp(Me.Edit5, False)
        Me.Edit5.Size = New System.Drawing.Size(56, 22)
        Me.Edit5.TabIndex = 5
        Me.Edit5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit4
        '
        Me.Edit4.AllowSpace = GrapeCity.Win.Input.AllowSpace.Single
        Me.Edit4.BackColor = System.Drawing.Color.LightCyan
        Me.Edit4.CausesValidation = False
        Me.Edit4.ExitOnLastChar = True
        Me.Edit4.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Edit4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit4.Format = "A9"
        Me.Edit4.Location = New System.Drawing.Point(256, 104)
        Me.Edit4.MaxLength = 5
        Me.Edit4.Name = "Edit4"
        Me.HelpProvider1.SetShowHelp(Me.Edit4, False)
        Me.Edit4.Size = New System.Drawing.Size(56, 22)
        Me.Edit4.TabIndex = 4
        Me.Edit4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit3
        '
        Me.Edit3.AllowSpace = GrapeCity.Win.Input.AllowSpace.Single
        Me.Edit3.BackColor = System.Drawing.Color.LightCyan
        Me.Edit3.CausesValidation = False
        Me.Edit3.ExitOnLastChar = True
        Me.Edit3.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Edit3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit3.Format = "A9"
        Me.Edit3.Location = New System.Drawing.Point(184, 104)
        Me.Edit3.MaxLength = 5
        Me.Edit3.Name = "Edit3"
        Me.HelpProvider1.SetShowHelp(Me.Edit3, False)
        Me.Edit3.Size = New System.Drawing.Size(56, 22)
        Me.Edit3.TabIndex = 3
        Me.Edit3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit2
        '
        Me.Edit2.AllowSpace = GrapeCity.Win.Input.AllowSpace.Single
        Me.Edit2.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2.CausesValidation = False
        Me.Edit2.ExitOnLastChar = True
        Me.Edit2.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Edit2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit2.Format = "A9"
        Me.Edit2.Location = New System.Drawing.Point(112, 104)
        Me.Edit2.MaxLength = 5
        Me.Edit2.Name = "Edit2"
        Me.HelpProvider1.SetShowHelp(Me.Edit2, False)
        Me.Edit2.Size = New System.Drawing.Size(56, 22)
        Me.Edit2.TabIndex = 2
        Me.Edit2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit1
        '
        Me.Edit1.AllowSpace = GrapeCity.Win.Input.AllowSpace.Single
        Me.Edit1.BackColor = System.Drawing.Color.LightCyan
        Me.Edit1.CausesValidation = False
        Me.Edit1.ExitOnLastChar = True
        Me.Edit1.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Edit1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit1.Format = "A9"
        Me.Edit1.Location = New System.Drawing.Point(48, 104)
        Me.Edit1.MaxLength = 4
        Me.Edit1.Name = "Edit1"
        Me.HelpProvider1.SetShowHelp(Me.Edit1, False)
        Me.Edit1.Size = New System.Drawing.Size(48, 22)
        Me.Edit1.TabIndex = 1
        Me.Edit1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Edit1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(316, 104)
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(11, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "-"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(244, 104)
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(11, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(172, 104)
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, False)
        Me.Label3.Size = New System.Drawing.Size(11, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(98, 104)
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(11, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, False)
        Me.Label1.Size = New System.Drawing.Size(134, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ライセンスキーのセット"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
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
        'LabelMSG
        '
        Me.LabelMSG.AutoSize = True
        Me.LabelMSG.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.LabelMSG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelMSG.Location = New System.Drawing.Point(48, 72)
        Me.LabelMSG.Name = "LabelMSG"
        Me.HelpProvider1.SetShowHelp(Me.LabelMSG, False)
        Me.LabelMSG.Size = New System.Drawing.Size(0, 16)
        Me.LabelMSG.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(296, 24)
        Me.Button3.Name = "Button3"
        Me.HelpProvider1.SetShowHelp(Me.Button3, False)
        Me.Button3.Size = New System.Drawing.Size(56, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "ヘルプ"
        '
        'SetLisence
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(498, 479)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Edit1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Edit2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Edit3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Edit4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Edit5)
        Me.Controls.Add(Me.LabelMSG)
        Me.Controls.Add(Me.Button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetLisence"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ライセンスキー"
        CType(Me.Edit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
