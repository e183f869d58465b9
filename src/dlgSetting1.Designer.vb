<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgSetting1
#Region "Windows フォーム デザイナで生成されたコード "
    Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents optPolaA_0 As System.Windows.Forms.RadioButton
    Public WithEvents optPolaA_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents optPolaB_0 As System.Windows.Forms.RadioButton
    Public WithEvents optPolaB_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents optPolaZ_0 As System.Windows.Forms.RadioButton
    Public WithEvents optPolaZ_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents optReset_0 As System.Windows.Forms.RadioButton
    Public WithEvents optReset_1 As System.Windows.Forms.RadioButton
    Public WithEvents optReset_2 As System.Windows.Forms.RadioButton
    Public WithEvents _Frame3_0 As System.Windows.Forms.GroupBox
    Public WithEvents _Frame7_0 As System.Windows.Forms.GroupBox
    Public WithEvents optOutP1_0 As System.Windows.Forms.RadioButton
    Public WithEvents optOutP1_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents optOuttype1_0 As System.Windows.Forms.RadioButton
    Public WithEvents optOuttype1_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Frame3_1 As System.Windows.Forms.GroupBox
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents optOuttype2_0 As System.Windows.Forms.RadioButton
    Public WithEvents optOuttype2_1 As System.Windows.Forms.RadioButton
    Public WithEvents _Frame7_1 As System.Windows.Forms.GroupBox
    Public WithEvents optOutP2_0 As System.Windows.Forms.RadioButton
    Public WithEvents optOutP2_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents optMulti_0 As System.Windows.Forms.RadioButton
    Public WithEvents optMulti_1 As System.Windows.Forms.RadioButton
    Public WithEvents optMulti_2 As System.Windows.Forms.RadioButton
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents txtRangeV1 As System.Windows.Forms.TextBox
    Public WithEvents txtRangeV0 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Frame10 As System.Windows.Forms.GroupBox
    Public WithEvents optMode_1 As System.Windows.Forms.RadioButton
    Public WithEvents optMode_0 As System.Windows.Forms.RadioButton
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.optPolaA_0 = New System.Windows.Forms.RadioButton()
        Me.optPolaA_1 = New System.Windows.Forms.RadioButton()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.optPolaB_0 = New System.Windows.Forms.RadioButton()
        Me.optPolaB_1 = New System.Windows.Forms.RadioButton()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.optPolaZ_0 = New System.Windows.Forms.RadioButton()
        Me.optPolaZ_1 = New System.Windows.Forms.RadioButton()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.optReset_0 = New System.Windows.Forms.RadioButton()
        Me.optReset_1 = New System.Windows.Forms.RadioButton()
        Me.optReset_2 = New System.Windows.Forms.RadioButton()
        Me._Frame3_0 = New System.Windows.Forms.GroupBox()
        Me._Frame7_0 = New System.Windows.Forms.GroupBox()
        Me.optOutP1_0 = New System.Windows.Forms.RadioButton()
        Me.optOutP1_1 = New System.Windows.Forms.RadioButton()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.optOuttype1_0 = New System.Windows.Forms.RadioButton()
        Me.optOuttype1_1 = New System.Windows.Forms.RadioButton()
        Me._Frame3_1 = New System.Windows.Forms.GroupBox()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.optOuttype2_0 = New System.Windows.Forms.RadioButton()
        Me.optOuttype2_1 = New System.Windows.Forms.RadioButton()
        Me._Frame7_1 = New System.Windows.Forms.GroupBox()
        Me.optOutP2_0 = New System.Windows.Forms.RadioButton()
        Me.optOutP2_1 = New System.Windows.Forms.RadioButton()
        Me.Frame11 = New System.Windows.Forms.GroupBox()
        Me.optMulti_0 = New System.Windows.Forms.RadioButton()
        Me.optMulti_1 = New System.Windows.Forms.RadioButton()
        Me.optMulti_2 = New System.Windows.Forms.RadioButton()
        Me.Frame12 = New System.Windows.Forms.GroupBox()
        Me.txtRangeV1 = New System.Windows.Forms.TextBox()
        Me.txtRangeV0 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.optMode_1 = New System.Windows.Forms.RadioButton()
        Me.optMode_0 = New System.Windows.Forms.RadioButton()
        Me.Frame1.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me._Frame3_0.SuspendLayout()
        Me._Frame7_0.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me._Frame3_1.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me._Frame7_1.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame12.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(394, 372)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 24)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(492, 372)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 24)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame1.Controls.Add(Me.Frame6)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(18, 19)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(241, 169)
        Me.Frame1.TabIndex = 38
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "入力極性"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.optPolaA_0)
        Me.Frame4.Controls.Add(Me.optPolaA_1)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(24, 16)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(193, 41)
        Me.Frame4.TabIndex = 38
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "A"
        '
        'optPolaA_0
        '
        Me.optPolaA_0.BackColor = System.Drawing.SystemColors.Control
        Me.optPolaA_0.Checked = True
        Me.optPolaA_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolaA_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolaA_0.Location = New System.Drawing.Point(32, 16)
        Me.optPolaA_0.Name = "optPolaA_0"
        Me.optPolaA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolaA_0.Size = New System.Drawing.Size(49, 17)
        Me.optPolaA_0.TabIndex = 40
        Me.optPolaA_0.TabStop = True
        Me.optPolaA_0.Text = "正転"
        Me.optPolaA_0.UseVisualStyleBackColor = False
        '
        'optPolaA_1
        '
        Me.optPolaA_1.BackColor = System.Drawing.SystemColors.Control
        Me.optPolaA_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolaA_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolaA_1.Location = New System.Drawing.Point(112, 16)
        Me.optPolaA_1.Name = "optPolaA_1"
        Me.optPolaA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolaA_1.Size = New System.Drawing.Size(49, 17)
        Me.optPolaA_1.TabIndex = 39
        Me.optPolaA_1.TabStop = True
        Me.optPolaA_1.Text = "反転"
        Me.optPolaA_1.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.optPolaB_0)
        Me.Frame5.Controls.Add(Me.optPolaB_1)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(24, 64)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(193, 41)
        Me.Frame5.TabIndex = 35
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "B"
        '
        'optPolaB_0
        '
        Me.optPolaB_0.BackColor = System.Drawing.SystemColors.Control
        Me.optPolaB_0.Checked = True
        Me.optPolaB_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolaB_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolaB_0.Location = New System.Drawing.Point(32, 16)
        Me.optPolaB_0.Name = "optPolaB_0"
        Me.optPolaB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolaB_0.Size = New System.Drawing.Size(49, 17)
        Me.optPolaB_0.TabIndex = 37
        Me.optPolaB_0.TabStop = True
        Me.optPolaB_0.Text = "正転"
        Me.optPolaB_0.UseVisualStyleBackColor = False
        '
        'optPolaB_1
        '
        Me.optPolaB_1.BackColor = System.Drawing.SystemColors.Control
        Me.optPolaB_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolaB_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolaB_1.Location = New System.Drawing.Point(112, 16)
        Me.optPolaB_1.Name = "optPolaB_1"
        Me.optPolaB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolaB_1.Size = New System.Drawing.Size(49, 17)
        Me.optPolaB_1.TabIndex = 36
        Me.optPolaB_1.TabStop = True
        Me.optPolaB_1.Text = "反転"
        Me.optPolaB_1.UseVisualStyleBackColor = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.optPolaZ_0)
        Me.Frame6.Controls.Add(Me.optPolaZ_1)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(24, 112)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(193, 41)
        Me.Frame6.TabIndex = 32
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Z"
        '
        'optPolaZ_0
        '
        Me.optPolaZ_0.BackColor = System.Drawing.SystemColors.Control
        Me.optPolaZ_0.Checked = True
        Me.optPolaZ_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolaZ_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolaZ_0.Location = New System.Drawing.Point(32, 16)
        Me.optPolaZ_0.Name = "optPolaZ_0"
        Me.optPolaZ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolaZ_0.Size = New System.Drawing.Size(49, 17)
        Me.optPolaZ_0.TabIndex = 34
        Me.optPolaZ_0.TabStop = True
        Me.optPolaZ_0.Text = "正転"
        Me.optPolaZ_0.UseVisualStyleBackColor = False
        '
        'optPolaZ_1
        '
        Me.optPolaZ_1.BackColor = System.Drawing.SystemColors.Control
        Me.optPolaZ_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPolaZ_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPolaZ_1.Location = New System.Drawing.Point(112, 16)
        Me.optPolaZ_1.Name = "optPolaZ_1"
        Me.optPolaZ_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPolaZ_1.Size = New System.Drawing.Size(49, 17)
        Me.optPolaZ_1.TabIndex = 33
        Me.optPolaZ_1.TabStop = True
        Me.optPolaZ_1.Text = "反転"
        Me.optPolaZ_1.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.optReset_0)
        Me.Frame2.Controls.Add(Me.optReset_1)
        Me.Frame2.Controls.Add(Me.optReset_2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(274, 79)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(297, 49)
        Me.Frame2.TabIndex = 37
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "リセット"
        '
        'optReset_0
        '
        Me.optReset_0.BackColor = System.Drawing.SystemColors.Control
        Me.optReset_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReset_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optReset_0.Location = New System.Drawing.Point(32, 23)
        Me.optReset_0.Name = "optReset_0"
        Me.optReset_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optReset_0.Size = New System.Drawing.Size(81, 17)
        Me.optReset_0.TabIndex = 30
        Me.optReset_0.TabStop = True
        Me.optReset_0.Text = "外部（Ｚ相）"
        Me.optReset_0.UseVisualStyleBackColor = False
        '
        'optReset_1
        '
        Me.optReset_1.BackColor = System.Drawing.SystemColors.Control
        Me.optReset_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReset_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optReset_1.Location = New System.Drawing.Point(120, 23)
        Me.optReset_1.Name = "optReset_1"
        Me.optReset_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optReset_1.Size = New System.Drawing.Size(49, 17)
        Me.optReset_1.TabIndex = 29
        Me.optReset_1.TabStop = True
        Me.optReset_1.Text = "自動"
        Me.optReset_1.UseVisualStyleBackColor = False
        '
        'optReset_2
        '
        Me.optReset_2.BackColor = System.Drawing.SystemColors.Control
        Me.optReset_2.Checked = True
        Me.optReset_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReset_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optReset_2.Location = New System.Drawing.Point(208, 23)
        Me.optReset_2.Name = "optReset_2"
        Me.optReset_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optReset_2.Size = New System.Drawing.Size(49, 17)
        Me.optReset_2.TabIndex = 28
        Me.optReset_2.TabStop = True
        Me.optReset_2.Text = "無効"
        Me.optReset_2.UseVisualStyleBackColor = False
        '
        '_Frame3_0
        '
        Me._Frame3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame3_0.Controls.Add(Me._Frame7_0)
        Me._Frame3_0.Controls.Add(Me.Frame8)
        Me._Frame3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame3_0.Location = New System.Drawing.Point(18, 203)
        Me._Frame3_0.Name = "_Frame3_0"
        Me._Frame3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame3_0.Size = New System.Drawing.Size(265, 121)
        Me._Frame3_0.TabIndex = 36
        Me._Frame3_0.TabStop = False
        Me._Frame3_0.Text = "出力１"
        '
        '_Frame7_0
        '
        Me._Frame7_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame7_0.Controls.Add(Me.optOutP1_0)
        Me._Frame7_0.Controls.Add(Me.optOutP1_1)
        Me._Frame7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame7_0.Location = New System.Drawing.Point(16, 16)
        Me._Frame7_0.Name = "_Frame7_0"
        Me._Frame7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame7_0.Size = New System.Drawing.Size(233, 41)
        Me._Frame7_0.TabIndex = 24
        Me._Frame7_0.TabStop = False
        Me._Frame7_0.Text = "出力極性"
        '
        'optOutP1_0
        '
        Me.optOutP1_0.BackColor = System.Drawing.SystemColors.Control
        Me.optOutP1_0.Checked = True
        Me.optOutP1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOutP1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOutP1_0.Location = New System.Drawing.Point(40, 16)
        Me.optOutP1_0.Name = "optOutP1_0"
        Me.optOutP1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOutP1_0.Size = New System.Drawing.Size(65, 17)
        Me.optOutP1_0.TabIndex = 26
        Me.optOutP1_0.TabStop = True
        Me.optOutP1_0.Text = "正論理"
        Me.optOutP1_0.UseVisualStyleBackColor = False
        '
        'optOutP1_1
        '
        Me.optOutP1_1.BackColor = System.Drawing.SystemColors.Control
        Me.optOutP1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOutP1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOutP1_1.Location = New System.Drawing.Point(128, 16)
        Me.optOutP1_1.Name = "optOutP1_1"
        Me.optOutP1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOutP1_1.Size = New System.Drawing.Size(65, 17)
        Me.optOutP1_1.TabIndex = 25
        Me.optOutP1_1.TabStop = True
        Me.optOutP1_1.Text = "負論理"
        Me.optOutP1_1.UseVisualStyleBackColor = False
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.optOuttype1_0)
        Me.Frame8.Controls.Add(Me.optOuttype1_1)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(16, 64)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(233, 41)
        Me.Frame8.TabIndex = 21
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "出力形式"
        '
        'optOuttype1_0
        '
        Me.optOuttype1_0.BackColor = System.Drawing.SystemColors.Control
        Me.optOuttype1_0.Checked = True
        Me.optOuttype1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOuttype1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOuttype1_0.Location = New System.Drawing.Point(40, 16)
        Me.optOuttype1_0.Name = "optOuttype1_0"
        Me.optOuttype1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOuttype1_0.Size = New System.Drawing.Size(81, 17)
        Me.optOuttype1_0.TabIndex = 23
        Me.optOuttype1_0.TabStop = True
        Me.optOuttype1_0.Text = "一致"
        Me.optOuttype1_0.UseVisualStyleBackColor = False
        '
        'optOuttype1_1
        '
        Me.optOuttype1_1.BackColor = System.Drawing.SystemColors.Control
        Me.optOuttype1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOuttype1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOuttype1_1.Location = New System.Drawing.Point(128, 16)
        Me.optOuttype1_1.Name = "optOuttype1_1"
        Me.optOuttype1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOuttype1_1.Size = New System.Drawing.Size(81, 17)
        Me.optOuttype1_1.TabIndex = 22
        Me.optOuttype1_1.TabStop = True
        Me.optOuttype1_1.Text = "設定値間"
        Me.optOuttype1_1.UseVisualStyleBackColor = False
        '
        '_Frame3_1
        '
        Me._Frame3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frame3_1.Controls.Add(Me.Frame9)
        Me._Frame3_1.Controls.Add(Me._Frame7_1)
        Me._Frame3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame3_1.Location = New System.Drawing.Point(306, 203)
        Me._Frame3_1.Name = "_Frame3_1"
        Me._Frame3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame3_1.Size = New System.Drawing.Size(265, 121)
        Me._Frame3_1.TabIndex = 35
        Me._Frame3_1.TabStop = False
        Me._Frame3_1.Text = "出力２"
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.optOuttype2_0)
        Me.Frame9.Controls.Add(Me.optOuttype2_1)
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(16, 64)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(233, 41)
        Me.Frame9.TabIndex = 17
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "出力形式"
        '
        'optOuttype2_0
        '
        Me.optOuttype2_0.BackColor = System.Drawing.SystemColors.Control
        Me.optOuttype2_0.Checked = True
        Me.optOuttype2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOuttype2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOuttype2_0.Location = New System.Drawing.Point(40, 16)
        Me.optOuttype2_0.Name = "optOuttype2_0"
        Me.optOuttype2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOuttype2_0.Size = New System.Drawing.Size(65, 17)
        Me.optOuttype2_0.TabIndex = 19
        Me.optOuttype2_0.TabStop = True
        Me.optOuttype2_0.Text = "一致"
        Me.optOuttype2_0.UseVisualStyleBackColor = False
        '
        'optOuttype2_1
        '
        Me.optOuttype2_1.BackColor = System.Drawing.SystemColors.Control
        Me.optOuttype2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOuttype2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOuttype2_1.Location = New System.Drawing.Point(128, 16)
        Me.optOuttype2_1.Name = "optOuttype2_1"
        Me.optOuttype2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOuttype2_1.Size = New System.Drawing.Size(81, 17)
        Me.optOuttype2_1.TabIndex = 18
        Me.optOuttype2_1.TabStop = True
        Me.optOuttype2_1.Text = "設定値間"
        Me.optOuttype2_1.UseVisualStyleBackColor = False
        '
        '_Frame7_1
        '
        Me._Frame7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frame7_1.Controls.Add(Me.optOutP2_0)
        Me._Frame7_1.Controls.Add(Me.optOutP2_1)
        Me._Frame7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame7_1.Location = New System.Drawing.Point(16, 16)
        Me._Frame7_1.Name = "_Frame7_1"
        Me._Frame7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame7_1.Size = New System.Drawing.Size(233, 41)
        Me._Frame7_1.TabIndex = 14
        Me._Frame7_1.TabStop = False
        Me._Frame7_1.Text = "出力極性"
        '
        'optOutP2_0
        '
        Me.optOutP2_0.BackColor = System.Drawing.SystemColors.Control
        Me.optOutP2_0.Checked = True
        Me.optOutP2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOutP2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOutP2_0.Location = New System.Drawing.Point(40, 16)
        Me.optOutP2_0.Name = "optOutP2_0"
        Me.optOutP2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOutP2_0.Size = New System.Drawing.Size(81, 17)
        Me.optOutP2_0.TabIndex = 16
        Me.optOutP2_0.TabStop = True
        Me.optOutP2_0.Text = "正論理"
        Me.optOutP2_0.UseVisualStyleBackColor = False
        '
        'optOutP2_1
        '
        Me.optOutP2_1.BackColor = System.Drawing.SystemColors.Control
        Me.optOutP2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOutP2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOutP2_1.Location = New System.Drawing.Point(128, 16)
        Me.optOutP2_1.Name = "optOutP2_1"
        Me.optOutP2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOutP2_1.Size = New System.Drawing.Size(69, 19)
        Me.optOutP2_1.TabIndex = 15
        Me.optOutP2_1.TabStop = True
        Me.optOutP2_1.Text = "負論理"
        Me.optOutP2_1.UseVisualStyleBackColor = False
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.SystemColors.Control
        Me.Frame11.Controls.Add(Me.optMulti_0)
        Me.Frame11.Controls.Add(Me.optMulti_1)
        Me.Frame11.Controls.Add(Me.optMulti_2)
        Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame11.Location = New System.Drawing.Point(274, 139)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(297, 49)
        Me.Frame11.TabIndex = 34
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "逓倍"
        '
        'optMulti_0
        '
        Me.optMulti_0.BackColor = System.Drawing.SystemColors.Control
        Me.optMulti_0.Checked = True
        Me.optMulti_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMulti_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti_0.Location = New System.Drawing.Point(32, 23)
        Me.optMulti_0.Name = "optMulti_0"
        Me.optMulti_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMulti_0.Size = New System.Drawing.Size(49, 17)
        Me.optMulti_0.TabIndex = 12
        Me.optMulti_0.TabStop = True
        Me.optMulti_0.Text = "1倍"
        Me.optMulti_0.UseVisualStyleBackColor = False
        '
        'optMulti_1
        '
        Me.optMulti_1.BackColor = System.Drawing.SystemColors.Control
        Me.optMulti_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMulti_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti_1.Location = New System.Drawing.Point(120, 23)
        Me.optMulti_1.Name = "optMulti_1"
        Me.optMulti_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMulti_1.Size = New System.Drawing.Size(49, 17)
        Me.optMulti_1.TabIndex = 11
        Me.optMulti_1.TabStop = True
        Me.optMulti_1.Text = "2倍"
        Me.optMulti_1.UseVisualStyleBackColor = False
        '
        'optMulti_2
        '
        Me.optMulti_2.BackColor = System.Drawing.SystemColors.Control
        Me.optMulti_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMulti_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMulti_2.Location = New System.Drawing.Point(208, 23)
        Me.optMulti_2.Name = "optMulti_2"
        Me.optMulti_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMulti_2.Size = New System.Drawing.Size(49, 17)
        Me.optMulti_2.TabIndex = 10
        Me.optMulti_2.TabStop = True
        Me.optMulti_2.Text = "4倍"
        Me.optMulti_2.UseVisualStyleBackColor = False
        '
        'Frame12
        '
        Me.Frame12.BackColor = System.Drawing.SystemColors.Control
        Me.Frame12.Controls.Add(Me.txtRangeV1)
        Me.Frame12.Controls.Add(Me.txtRangeV0)
        Me.Frame12.Controls.Add(Me.Label8)
        Me.Frame12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame12.Location = New System.Drawing.Point(18, 339)
        Me.Frame12.Name = "Frame12"
        Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame12.Size = New System.Drawing.Size(273, 57)
        Me.Frame12.TabIndex = 33
        Me.Frame12.TabStop = False
        Me.Frame12.Text = "設定範囲"
        '
        'txtRangeV1
        '
        Me.txtRangeV1.AcceptsReturn = True
        Me.txtRangeV1.BackColor = System.Drawing.SystemColors.Window
        Me.txtRangeV1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRangeV1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRangeV1.Location = New System.Drawing.Point(168, 24)
        Me.txtRangeV1.MaxLength = 0
        Me.txtRangeV1.Name = "txtRangeV1"
        Me.txtRangeV1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRangeV1.Size = New System.Drawing.Size(73, 19)
        Me.txtRangeV1.TabIndex = 7
        Me.txtRangeV1.Text = "012345678"
        '
        'txtRangeV0
        '
        Me.txtRangeV0.AcceptsReturn = True
        Me.txtRangeV0.BackColor = System.Drawing.SystemColors.Window
        Me.txtRangeV0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRangeV0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRangeV0.Location = New System.Drawing.Point(48, 24)
        Me.txtRangeV0.MaxLength = 0
        Me.txtRangeV0.Name = "txtRangeV0"
        Me.txtRangeV0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRangeV0.Size = New System.Drawing.Size(73, 19)
        Me.txtRangeV0.TabIndex = 6
        Me.txtRangeV0.Text = "012345678"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(132, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(25, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "～"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.optMode_1)
        Me.Frame10.Controls.Add(Me.optMode_0)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(274, 19)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(297, 49)
        Me.Frame10.TabIndex = 32
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "モード"
        '
        'optMode_1
        '
        Me.optMode_1.BackColor = System.Drawing.SystemColors.Control
        Me.optMode_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMode_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMode_1.Location = New System.Drawing.Point(120, 23)
        Me.optMode_1.Name = "optMode_1"
        Me.optMode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMode_1.Size = New System.Drawing.Size(73, 17)
        Me.optMode_1.TabIndex = 4
        Me.optMode_1.TabStop = True
        Me.optMode_1.Text = "停止"
        Me.optMode_1.UseVisualStyleBackColor = False
        '
        'optMode_0
        '
        Me.optMode_0.BackColor = System.Drawing.SystemColors.Control
        Me.optMode_0.Checked = True
        Me.optMode_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMode_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMode_0.Location = New System.Drawing.Point(32, 23)
        Me.optMode_0.Name = "optMode_0"
        Me.optMode_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMode_0.Size = New System.Drawing.Size(73, 17)
        Me.optMode_0.TabIndex = 3
        Me.optMode_0.TabStop = True
        Me.optMode_0.Text = "リセット"
        Me.optMode_0.UseVisualStyleBackColor = False
        '
        'dlgSetting1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 415)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me._Frame3_0)
        Me.Controls.Add(Me._Frame3_1)
        Me.Controls.Add(Me.Frame11)
        Me.Controls.Add(Me.Frame12)
        Me.Controls.Add(Me.Frame10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgSetting1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CH1 設定"
        Me.Frame1.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me._Frame3_0.ResumeLayout(False)
        Me._Frame7_0.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me._Frame3_1.ResumeLayout(False)
        Me.Frame9.ResumeLayout(False)
        Me._Frame7_1.ResumeLayout(False)
        Me.Frame11.ResumeLayout(False)
        Me.Frame12.ResumeLayout(False)
        Me.Frame12.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
