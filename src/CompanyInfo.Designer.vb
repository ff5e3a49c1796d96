Partial Class CompanyInfo
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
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
    Friend WithEvents Button2 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CompanyInfo))
        Me.Edit4 = New GrapeCity.Win.Input.Edit
        Me.Edit3 = New GrapeCity.Win.Input.Edit
        Me.Edit2 = New GrapeCity.Win.Input.Edit
        Me.Edit1 = New GrapeCity.Win.Input.Edit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.LabelMSG = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Edit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Edit4
        '
        Me.Edit4.AllowSpace = GrapeCity.Win.Input.AllowSpace.Charm
        Me.Edit4.BackColor = System.Drawing.Color.LightCyan
        Me.Edit4.CausesValidation = False
        Me.Edit4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Edit4.Location = New System.Drawing.Point(104, 200)
        Me.Edit4.Name = "Edit4"
        Me.HelpProvider1.SetShowHelp(Me.Edit4, False)
        Me.Edit4.Size = New System.Drawing.Size(120, 22)
        Me.Edit4.TabIndex = 4
        Me.Edit4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit3
        '
        Me.Edit3.AllowSpace = GrapeCity.Win.Input.AllowSpace.Charm
        Me.Edit3.BackColor = System.Drawing.Color.LightCyan
        Me.Edit3.CausesValidation = False
        Me.Edit3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Edit3.Location = New System.Drawing.Point(104, 168)
        Me.Edit3.Name = "Edit3"
        Me.HelpProvider1.SetShowHelp(Me.Edit3, False)
        Me.Edit3.Size = New System.Drawing.Size(120, 22)
        Me.Edit3.TabIndex = 3
        Me.Edit3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit2
        '
        Me.Edit2.BackColor = System.Drawing.Color.LightCyan
        Me.Edit2.CausesValidation = False
        Me.Edit2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit2.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit2.Location = New System.Drawing.Point(104, 136)
        Me.Edit2.Name = "Edit2"
        Me.HelpProvider1.SetShowHelp(Me.Edit2, False)
        Me.Edit2.Size = New System.Drawing.Size(352, 22)
        Me.Edit2.TabIndex = 2
        Me.Edit2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit1
        '
        Me.Edit1.BackColor = System.Drawing.Color.LightCyan
        Me.Edit1.CausesValidation = False
        Me.Edit1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Edit1.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit1.Location = New System.Drawing.Point(104, 104)
        Me.Edit1.Name = "Edit1"
        Me.HelpProvider1.SetShowHelp(Me.Edit1, False)
        Me.Edit1.Size = New System.Drawing.Size(352, 22)
        Me.Edit1.TabIndex = 1
        Me.Edit1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(40, 200)
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "FAX番号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(40, 168)
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(56, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "電話番号"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(40, 136)
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, False)
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "住　所"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(40, 104)
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(48, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "会社名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, False)
        Me.Label1.Size = New System.Drawing.Size(112, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "自社情報のセット"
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
        Me.Button1.Text = "戻る"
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
        Me.Button2.Text = "ヘルプ"
        '
        'CompanyInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(498, 479)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Edit1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Edit2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Edit3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Edit4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelMSG)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CompanyInfo"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "自社情報"
        CType(Me.Edit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
