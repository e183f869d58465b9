<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CounterControl
  Inherits System.Windows.Forms.UserControl

  'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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

  'Windows フォーム デザイナーで必要です。
  Private components As System.ComponentModel.IContainer

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.frameChannel = New System.Windows.Forms.GroupBox()
    Me.optMeasStop = New System.Windows.Forms.RadioButton()
    Me.optMeasStart = New System.Windows.Forms.RadioButton()
    Me.btnReset = New System.Windows.Forms.Button()
    Me._FrameSet_0 = New System.Windows.Forms.GroupBox()
    Me.PanelRNG = New System.Windows.Forms.Panel()
    Me.lblSOFVS11 = New System.Windows.Forms.Label()
    Me.Label38 = New System.Windows.Forms.Label()
    Me.lblSOFVS12 = New System.Windows.Forms.Label()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.btnSetting = New System.Windows.Forms.Button()
    Me._FrameSetS5_3 = New System.Windows.Forms.GroupBox()
    Me.lblSOP22 = New System.Windows.Forms.Label()
    Me.lblSOP21 = New System.Windows.Forms.Label()
    Me.Label22 = New System.Windows.Forms.Label()
    Me.PanelSETV2 = New System.Windows.Forms.Panel()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.lblSOFVS2 = New System.Windows.Forms.Label()
    Me.PanelSOF2 = New System.Windows.Forms.Panel()
    Me.lblSOF21 = New System.Windows.Forms.Label()
    Me.lblSOF22 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me._FrameSetS3_0 = New System.Windows.Forms.GroupBox()
    Me.lblSOP11 = New System.Windows.Forms.Label()
    Me.lblSOP12 = New System.Windows.Forms.Label()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.PanelSETV1 = New System.Windows.Forms.Panel()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.lblSOFVS1 = New System.Windows.Forms.Label()
    Me.PanelSOF1 = New System.Windows.Forms.Panel()
    Me.lblSOF11 = New System.Windows.Forms.Label()
    Me.lblSOF12 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.lblRV = New System.Windows.Forms.Label()
    Me.lblSMULT3 = New System.Windows.Forms.Label()
    Me.lblSMULT2 = New System.Windows.Forms.Label()
    Me.lblSMULT1 = New System.Windows.Forms.Label()
    Me.lblSMODE2 = New System.Windows.Forms.Label()
    Me.lblSMODE1 = New System.Windows.Forms.Label()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.lblSRS3 = New System.Windows.Forms.Label()
    Me.lblSRS1 = New System.Windows.Forms.Label()
    Me.lblSRS2 = New System.Windows.Forms.Label()
    Me.lblSIP31 = New System.Windows.Forms.Label()
    Me.lblSIP32 = New System.Windows.Forms.Label()
    Me.lblSIP21 = New System.Windows.Forms.Label()
    Me.lblSIP22 = New System.Windows.Forms.Label()
    Me.lblSIP11 = New System.Windows.Forms.Label()
    Me.lblSIP12 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label36 = New System.Windows.Forms.Label()
    Me.Label37 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me._FrameROut1_0 = New System.Windows.Forms.GroupBox()
    Me.lblROut2 = New System.Windows.Forms.Label()
    Me.lblROut1 = New System.Windows.Forms.Label()
    Me.lblROutV = New System.Windows.Forms.Label()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.LabelDebug = New System.Windows.Forms.Label()
    Me.frameChannel.SuspendLayout()
    Me._FrameSet_0.SuspendLayout()
    Me.PanelRNG.SuspendLayout()
    Me._FrameSetS5_3.SuspendLayout()
    Me.PanelSETV2.SuspendLayout()
    Me.PanelSOF2.SuspendLayout()
    Me._FrameSetS3_0.SuspendLayout()
    Me.PanelSETV1.SuspendLayout()
    Me.PanelSOF1.SuspendLayout()
    Me._FrameROut1_0.SuspendLayout()
    Me.SuspendLayout()
    '
    'frameChannel
    '
    Me.frameChannel.BackColor = System.Drawing.SystemColors.Control
    Me.frameChannel.Controls.Add(Me.optMeasStop)
    Me.frameChannel.Controls.Add(Me.optMeasStart)
    Me.frameChannel.Controls.Add(Me.btnReset)
    Me.frameChannel.Controls.Add(Me._FrameSet_0)
    Me.frameChannel.Controls.Add(Me._FrameROut1_0)
    Me.frameChannel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.frameChannel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.frameChannel.Location = New System.Drawing.Point(2, 2)
    Me.frameChannel.Name = "frameChannel"
    Me.frameChannel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.frameChannel.Size = New System.Drawing.Size(257, 617)
    Me.frameChannel.TabIndex = 1
    Me.frameChannel.TabStop = False
    Me.frameChannel.Text = "CH１"
    '
    'optMeasStop
    '
    Me.optMeasStop.Appearance = System.Windows.Forms.Appearance.Button
    Me.optMeasStop.BackColor = System.Drawing.Color.LightPink
    Me.optMeasStop.Checked = True
    Me.optMeasStop.Cursor = System.Windows.Forms.Cursors.Default
    Me.optMeasStop.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.optMeasStop.ForeColor = System.Drawing.SystemColors.ControlText
    Me.optMeasStop.Location = New System.Drawing.Point(175, 576)
    Me.optMeasStop.Name = "optMeasStop"
    Me.optMeasStop.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.optMeasStop.Size = New System.Drawing.Size(65, 25)
    Me.optMeasStop.TabIndex = 129
    Me.optMeasStop.TabStop = True
    Me.optMeasStop.Text = "Stop"
    Me.optMeasStop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.optMeasStop.UseVisualStyleBackColor = False
    '
    'optMeasStart
    '
    Me.optMeasStart.Appearance = System.Windows.Forms.Appearance.Button
    Me.optMeasStart.BackColor = System.Drawing.Color.LimeGreen
    Me.optMeasStart.Cursor = System.Windows.Forms.Cursors.Default
    Me.optMeasStart.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.optMeasStart.ForeColor = System.Drawing.SystemColors.ControlText
    Me.optMeasStart.Location = New System.Drawing.Point(112, 576)
    Me.optMeasStart.Name = "optMeasStart"
    Me.optMeasStart.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.optMeasStart.Size = New System.Drawing.Size(65, 25)
    Me.optMeasStart.TabIndex = 122
    Me.optMeasStart.Text = "Start"
    Me.optMeasStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.optMeasStart.UseVisualStyleBackColor = False
    '
    'btnReset
    '
    Me.btnReset.BackColor = System.Drawing.SystemColors.Control
    Me.btnReset.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnReset.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnReset.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnReset.Location = New System.Drawing.Point(16, 576)
    Me.btnReset.Name = "btnReset"
    Me.btnReset.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnReset.Size = New System.Drawing.Size(65, 25)
    Me.btnReset.TabIndex = 120
    Me.btnReset.Text = "リセット"
    Me.btnReset.UseVisualStyleBackColor = False
    '
    '_FrameSet_0
    '
    Me._FrameSet_0.BackColor = System.Drawing.SystemColors.Control
    Me._FrameSet_0.Controls.Add(Me.LabelDebug)
    Me._FrameSet_0.Controls.Add(Me.PanelRNG)
    Me._FrameSet_0.Controls.Add(Me.btnSetting)
    Me._FrameSet_0.Controls.Add(Me._FrameSetS5_3)
    Me._FrameSet_0.Controls.Add(Me._FrameSetS3_0)
    Me._FrameSet_0.Controls.Add(Me.lblRV)
    Me._FrameSet_0.Controls.Add(Me.lblSMULT3)
    Me._FrameSet_0.Controls.Add(Me.lblSMULT2)
    Me._FrameSet_0.Controls.Add(Me.lblSMULT1)
    Me._FrameSet_0.Controls.Add(Me.lblSMODE2)
    Me._FrameSet_0.Controls.Add(Me.lblSMODE1)
    Me._FrameSet_0.Controls.Add(Me.Label10)
    Me._FrameSet_0.Controls.Add(Me.Label4)
    Me._FrameSet_0.Controls.Add(Me.lblSRS3)
    Me._FrameSet_0.Controls.Add(Me.lblSRS1)
    Me._FrameSet_0.Controls.Add(Me.lblSRS2)
    Me._FrameSet_0.Controls.Add(Me.lblSIP31)
    Me._FrameSet_0.Controls.Add(Me.lblSIP32)
    Me._FrameSet_0.Controls.Add(Me.lblSIP21)
    Me._FrameSet_0.Controls.Add(Me.lblSIP22)
    Me._FrameSet_0.Controls.Add(Me.lblSIP11)
    Me._FrameSet_0.Controls.Add(Me.lblSIP12)
    Me._FrameSet_0.Controls.Add(Me.Label3)
    Me._FrameSet_0.Controls.Add(Me.Label36)
    Me._FrameSet_0.Controls.Add(Me.Label37)
    Me._FrameSet_0.Controls.Add(Me.Label2)
    Me._FrameSet_0.Controls.Add(Me.Label1)
    Me._FrameSet_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._FrameSet_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me._FrameSet_0.Location = New System.Drawing.Point(8, 96)
    Me._FrameSet_0.Name = "_FrameSet_0"
    Me._FrameSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._FrameSet_0.Size = New System.Drawing.Size(241, 465)
    Me._FrameSet_0.TabIndex = 6
    Me._FrameSet_0.TabStop = False
    Me._FrameSet_0.Text = "設定"
    '
    'PanelRNG
    '
    Me.PanelRNG.Controls.Add(Me.lblSOFVS11)
    Me.PanelRNG.Controls.Add(Me.Label38)
    Me.PanelRNG.Controls.Add(Me.lblSOFVS12)
    Me.PanelRNG.Controls.Add(Me.Label11)
    Me.PanelRNG.Location = New System.Drawing.Point(1, 380)
    Me.PanelRNG.Name = "PanelRNG"
    Me.PanelRNG.Size = New System.Drawing.Size(238, 40)
    Me.PanelRNG.TabIndex = 131
    '
    'lblSOFVS11
    '
    Me.lblSOFVS11.BackColor = System.Drawing.SystemColors.Control
    Me.lblSOFVS11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblSOFVS11.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOFVS11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSOFVS11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSOFVS11.Location = New System.Drawing.Point(78, 9)
    Me.lblSOFVS11.Name = "lblSOFVS11"
    Me.lblSOFVS11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOFVS11.Size = New System.Drawing.Size(64, 18)
    Me.lblSOFVS11.TabIndex = 102
    Me.lblSOFVS11.Text = "12345678"
    Me.lblSOFVS11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label38
    '
    Me.Label38.AutoSize = True
    Me.Label38.BackColor = System.Drawing.SystemColors.Control
    Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label38.Location = New System.Drawing.Point(146, 12)
    Me.Label38.Name = "Label38"
    Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label38.Size = New System.Drawing.Size(17, 12)
    Me.Label38.TabIndex = 101
    Me.Label38.Text = "～"
    '
    'lblSOFVS12
    '
    Me.lblSOFVS12.BackColor = System.Drawing.SystemColors.Control
    Me.lblSOFVS12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblSOFVS12.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOFVS12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSOFVS12.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSOFVS12.Location = New System.Drawing.Point(166, 9)
    Me.lblSOFVS12.Name = "lblSOFVS12"
    Me.lblSOFVS12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOFVS12.Size = New System.Drawing.Size(64, 18)
    Me.lblSOFVS12.TabIndex = 103
    Me.lblSOFVS12.Text = "12345678"
    Me.lblSOFVS12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.BackColor = System.Drawing.SystemColors.Control
    Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label11.Location = New System.Drawing.Point(3, 12)
    Me.Label11.Name = "Label11"
    Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label11.Size = New System.Drawing.Size(72, 13)
    Me.Label11.TabIndex = 104
    Me.Label11.Text = "■設定範囲"
    '
    'btnSetting
    '
    Me.btnSetting.BackColor = System.Drawing.SystemColors.Control
    Me.btnSetting.Cursor = System.Windows.Forms.Cursors.Default
    Me.btnSetting.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnSetting.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnSetting.Location = New System.Drawing.Point(76, 424)
    Me.btnSetting.Name = "btnSetting"
    Me.btnSetting.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnSetting.Size = New System.Drawing.Size(89, 25)
    Me.btnSetting.TabIndex = 121
    Me.btnSetting.Text = "設定"
    Me.btnSetting.UseVisualStyleBackColor = False
    '
    '_FrameSetS5_3
    '
    Me._FrameSetS5_3.BackColor = System.Drawing.SystemColors.Control
    Me._FrameSetS5_3.Controls.Add(Me.lblSOP22)
    Me._FrameSetS5_3.Controls.Add(Me.lblSOP21)
    Me._FrameSetS5_3.Controls.Add(Me.Label22)
    Me._FrameSetS5_3.Controls.Add(Me.PanelSOF2)
    Me._FrameSetS5_3.Controls.Add(Me.PanelSETV2)
    Me._FrameSetS5_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me._FrameSetS5_3.Location = New System.Drawing.Point(8, 304)
    Me._FrameSetS5_3.Name = "_FrameSetS5_3"
    Me._FrameSetS5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._FrameSetS5_3.Size = New System.Drawing.Size(225, 70)
    Me._FrameSetS5_3.TabIndex = 15
    Me._FrameSetS5_3.TabStop = False
    Me._FrameSetS5_3.Text = "出力２"
    '
    'lblSOP22
    '
    Me.lblSOP22.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOP22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOP22.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOP22.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOP22.Location = New System.Drawing.Point(145, 18)
    Me.lblSOP22.Name = "lblSOP22"
    Me.lblSOP22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOP22.Size = New System.Drawing.Size(58, 18)
    Me.lblSOP22.TabIndex = 46
    Me.lblSOP22.Text = "負論理"
    Me.lblSOP22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSOP21
    '
    Me.lblSOP21.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOP21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOP21.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOP21.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOP21.Location = New System.Drawing.Point(88, 18)
    Me.lblSOP21.Name = "lblSOP21"
    Me.lblSOP21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOP21.Size = New System.Drawing.Size(58, 18)
    Me.lblSOP21.TabIndex = 45
    Me.lblSOP21.Text = "正論理"
    Me.lblSOP21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.BackColor = System.Drawing.SystemColors.Control
    Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label22.Location = New System.Drawing.Point(8, 21)
    Me.Label22.Name = "Label22"
    Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label22.Size = New System.Drawing.Size(72, 13)
    Me.Label22.TabIndex = 16
    Me.Label22.Text = "■出力極性"
    '
    'PanelSETV2
    '
    Me.PanelSETV2.Controls.Add(Me.Label5)
    Me.PanelSETV2.Controls.Add(Me.lblSOFVS2)
    Me.PanelSETV2.Location = New System.Drawing.Point(6, 38)
    Me.PanelSETV2.Name = "PanelSETV2"
    Me.PanelSETV2.Size = New System.Drawing.Size(203, 28)
    Me.PanelSETV2.TabIndex = 138
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.SystemColors.Control
    Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label5.Location = New System.Drawing.Point(2, 8)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label5.Size = New System.Drawing.Size(59, 13)
    Me.Label5.TabIndex = 138
    Me.Label5.Text = "■設定値"
    '
    'lblSOFVS2
    '
    Me.lblSOFVS2.BackColor = System.Drawing.SystemColors.Control
    Me.lblSOFVS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblSOFVS2.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOFVS2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSOFVS2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSOFVS2.Location = New System.Drawing.Point(87, 5)
    Me.lblSOFVS2.Name = "lblSOFVS2"
    Me.lblSOFVS2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOFVS2.Size = New System.Drawing.Size(72, 18)
    Me.lblSOFVS2.TabIndex = 135
    Me.lblSOFVS2.Text = "12345678"
    Me.lblSOFVS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'PanelSOF2
    '
    Me.PanelSOF2.Controls.Add(Me.lblSOF21)
    Me.PanelSOF2.Controls.Add(Me.lblSOF22)
    Me.PanelSOF2.Controls.Add(Me.Label8)
    Me.PanelSOF2.Location = New System.Drawing.Point(6, 38)
    Me.PanelSOF2.Name = "PanelSOF2"
    Me.PanelSOF2.Size = New System.Drawing.Size(203, 28)
    Me.PanelSOF2.TabIndex = 137
    '
    'lblSOF21
    '
    Me.lblSOF21.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOF21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOF21.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOF21.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOF21.Location = New System.Drawing.Point(80, 6)
    Me.lblSOF21.Name = "lblSOF21"
    Me.lblSOF21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOF21.Size = New System.Drawing.Size(58, 18)
    Me.lblSOF21.TabIndex = 140
    Me.lblSOF21.Text = "一致"
    Me.lblSOF21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSOF22
    '
    Me.lblSOF22.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOF22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOF22.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOF22.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOF22.Location = New System.Drawing.Point(137, 6)
    Me.lblSOF22.Name = "lblSOF22"
    Me.lblSOF22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOF22.Size = New System.Drawing.Size(58, 18)
    Me.lblSOF22.TabIndex = 139
    Me.lblSOF22.Text = "設定値間"
    Me.lblSOF22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.BackColor = System.Drawing.SystemColors.Control
    Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8.Location = New System.Drawing.Point(2, 9)
    Me.Label8.Name = "Label8"
    Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label8.Size = New System.Drawing.Size(72, 13)
    Me.Label8.TabIndex = 138
    Me.Label8.Text = "■出力形式"
    '
    '_FrameSetS3_0
    '
    Me._FrameSetS3_0.BackColor = System.Drawing.SystemColors.Control
    Me._FrameSetS3_0.Controls.Add(Me.lblSOP11)
    Me._FrameSetS3_0.Controls.Add(Me.lblSOP12)
    Me._FrameSetS3_0.Controls.Add(Me.Label16)
    Me._FrameSetS3_0.Controls.Add(Me.PanelSETV1)
    Me._FrameSetS3_0.Controls.Add(Me.PanelSOF1)
    Me._FrameSetS3_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me._FrameSetS3_0.Location = New System.Drawing.Point(8, 228)
    Me._FrameSetS3_0.Name = "_FrameSetS3_0"
    Me._FrameSetS3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._FrameSetS3_0.Size = New System.Drawing.Size(225, 70)
    Me._FrameSetS3_0.TabIndex = 9
    Me._FrameSetS3_0.TabStop = False
    Me._FrameSetS3_0.Text = "出力１"
    '
    'lblSOP11
    '
    Me.lblSOP11.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOP11.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOP11.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOP11.Location = New System.Drawing.Point(88, 18)
    Me.lblSOP11.Name = "lblSOP11"
    Me.lblSOP11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOP11.Size = New System.Drawing.Size(58, 18)
    Me.lblSOP11.TabIndex = 42
    Me.lblSOP11.Text = "正論理"
    Me.lblSOP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSOP12
    '
    Me.lblSOP12.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOP12.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOP12.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOP12.Location = New System.Drawing.Point(145, 18)
    Me.lblSOP12.Name = "lblSOP12"
    Me.lblSOP12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOP12.Size = New System.Drawing.Size(58, 18)
    Me.lblSOP12.TabIndex = 41
    Me.lblSOP12.Text = "負論理"
    Me.lblSOP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.BackColor = System.Drawing.SystemColors.Control
    Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label16.Location = New System.Drawing.Point(8, 20)
    Me.Label16.Name = "Label16"
    Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label16.Size = New System.Drawing.Size(72, 13)
    Me.Label16.TabIndex = 10
    Me.Label16.Text = "■出力極性"
    '
    'PanelSETV1
    '
    Me.PanelSETV1.Controls.Add(Me.Label26)
    Me.PanelSETV1.Controls.Add(Me.lblSOFVS1)
    Me.PanelSETV1.Location = New System.Drawing.Point(6, 38)
    Me.PanelSETV1.Name = "PanelSETV1"
    Me.PanelSETV1.Size = New System.Drawing.Size(203, 28)
    Me.PanelSETV1.TabIndex = 137
    '
    'Label26
    '
    Me.Label26.AutoSize = True
    Me.Label26.BackColor = System.Drawing.SystemColors.Control
    Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label26.Location = New System.Drawing.Point(2, 8)
    Me.Label26.Name = "Label26"
    Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label26.Size = New System.Drawing.Size(59, 13)
    Me.Label26.TabIndex = 138
    Me.Label26.Text = "■設定値"
    '
    'lblSOFVS1
    '
    Me.lblSOFVS1.BackColor = System.Drawing.SystemColors.Control
    Me.lblSOFVS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblSOFVS1.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOFVS1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblSOFVS1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblSOFVS1.Location = New System.Drawing.Point(87, 5)
    Me.lblSOFVS1.Name = "lblSOFVS1"
    Me.lblSOFVS1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOFVS1.Size = New System.Drawing.Size(72, 18)
    Me.lblSOFVS1.TabIndex = 135
    Me.lblSOFVS1.Text = "12345678"
    Me.lblSOFVS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'PanelSOF1
    '
    Me.PanelSOF1.Controls.Add(Me.lblSOF11)
    Me.PanelSOF1.Controls.Add(Me.lblSOF12)
    Me.PanelSOF1.Controls.Add(Me.Label7)
    Me.PanelSOF1.Location = New System.Drawing.Point(6, 38)
    Me.PanelSOF1.Name = "PanelSOF1"
    Me.PanelSOF1.Size = New System.Drawing.Size(203, 28)
    Me.PanelSOF1.TabIndex = 136
    '
    'lblSOF11
    '
    Me.lblSOF11.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOF11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOF11.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOF11.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOF11.Location = New System.Drawing.Point(80, 6)
    Me.lblSOF11.Name = "lblSOF11"
    Me.lblSOF11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOF11.Size = New System.Drawing.Size(58, 18)
    Me.lblSOF11.TabIndex = 140
    Me.lblSOF11.Text = "一致"
    Me.lblSOF11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSOF12
    '
    Me.lblSOF12.BackColor = System.Drawing.SystemColors.Window
    Me.lblSOF12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSOF12.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSOF12.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSOF12.Location = New System.Drawing.Point(137, 6)
    Me.lblSOF12.Name = "lblSOF12"
    Me.lblSOF12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSOF12.Size = New System.Drawing.Size(58, 18)
    Me.lblSOF12.TabIndex = 139
    Me.lblSOF12.Text = "設定値間"
    Me.lblSOF12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.BackColor = System.Drawing.SystemColors.Control
    Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label7.Location = New System.Drawing.Point(2, 9)
    Me.Label7.Name = "Label7"
    Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label7.Size = New System.Drawing.Size(72, 13)
    Me.Label7.TabIndex = 138
    Me.Label7.Text = "■出力形式"
    '
    'lblRV
    '
    Me.lblRV.BackColor = System.Drawing.SystemColors.Control
    Me.lblRV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblRV.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblRV.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblRV.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblRV.Location = New System.Drawing.Point(112, 100)
    Me.lblRV.Name = "lblRV"
    Me.lblRV.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblRV.Size = New System.Drawing.Size(81, 17)
    Me.lblRV.TabIndex = 130
    Me.lblRV.Text = "1000"
    Me.lblRV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSMULT3
    '
    Me.lblSMULT3.BackColor = System.Drawing.SystemColors.Window
    Me.lblSMULT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSMULT3.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSMULT3.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSMULT3.Location = New System.Drawing.Point(156, 200)
    Me.lblSMULT3.Name = "lblSMULT3"
    Me.lblSMULT3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSMULT3.Size = New System.Drawing.Size(56, 18)
    Me.lblSMULT3.TabIndex = 117
    Me.lblSMULT3.Text = "4倍"
    Me.lblSMULT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSMULT2
    '
    Me.lblSMULT2.BackColor = System.Drawing.SystemColors.Window
    Me.lblSMULT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSMULT2.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSMULT2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSMULT2.Location = New System.Drawing.Point(101, 200)
    Me.lblSMULT2.Name = "lblSMULT2"
    Me.lblSMULT2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSMULT2.Size = New System.Drawing.Size(56, 18)
    Me.lblSMULT2.TabIndex = 114
    Me.lblSMULT2.Text = "2倍"
    Me.lblSMULT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSMULT1
    '
    Me.lblSMULT1.BackColor = System.Drawing.SystemColors.Window
    Me.lblSMULT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSMULT1.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSMULT1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSMULT1.Location = New System.Drawing.Point(46, 200)
    Me.lblSMULT1.Name = "lblSMULT1"
    Me.lblSMULT1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSMULT1.Size = New System.Drawing.Size(56, 18)
    Me.lblSMULT1.TabIndex = 111
    Me.lblSMULT1.Text = "1倍"
    Me.lblSMULT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSMODE2
    '
    Me.lblSMODE2.BackColor = System.Drawing.SystemColors.Window
    Me.lblSMODE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSMODE2.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSMODE2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSMODE2.Location = New System.Drawing.Point(103, 160)
    Me.lblSMODE2.Name = "lblSMODE2"
    Me.lblSMODE2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSMODE2.Size = New System.Drawing.Size(58, 18)
    Me.lblSMODE2.TabIndex = 108
    Me.lblSMODE2.Text = "停止"
    Me.lblSMODE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSMODE1
    '
    Me.lblSMODE1.BackColor = System.Drawing.SystemColors.Window
    Me.lblSMODE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSMODE1.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSMODE1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSMODE1.Location = New System.Drawing.Point(46, 160)
    Me.lblSMODE1.Name = "lblSMODE1"
    Me.lblSMODE1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSMODE1.Size = New System.Drawing.Size(58, 18)
    Me.lblSMODE1.TabIndex = 105
    Me.lblSMODE1.Text = "リセット"
    Me.lblSMODE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.BackColor = System.Drawing.SystemColors.Control
    Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.Location = New System.Drawing.Point(8, 184)
    Me.Label10.Name = "Label10"
    Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label10.Size = New System.Drawing.Size(46, 13)
    Me.Label10.TabIndex = 99
    Me.Label10.Text = "■逓倍"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.SystemColors.Control
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(8, 144)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(53, 13)
    Me.Label4.TabIndex = 98
    Me.Label4.Text = "■モード"
    '
    'lblSRS3
    '
    Me.lblSRS3.BackColor = System.Drawing.SystemColors.Window
    Me.lblSRS3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSRS3.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSRS3.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSRS3.Location = New System.Drawing.Point(168, 122)
    Me.lblSRS3.Name = "lblSRS3"
    Me.lblSRS3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSRS3.Size = New System.Drawing.Size(46, 18)
    Me.lblSRS3.TabIndex = 92
    Me.lblSRS3.Text = "無効"
    Me.lblSRS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSRS1
    '
    Me.lblSRS1.BackColor = System.Drawing.SystemColors.Window
    Me.lblSRS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSRS1.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSRS1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSRS1.Location = New System.Drawing.Point(46, 122)
    Me.lblSRS1.Name = "lblSRS1"
    Me.lblSRS1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSRS1.Size = New System.Drawing.Size(78, 18)
    Me.lblSRS1.TabIndex = 40
    Me.lblSRS1.Text = "外部（Ｚ相）"
    Me.lblSRS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSRS2
    '
    Me.lblSRS2.BackColor = System.Drawing.SystemColors.Window
    Me.lblSRS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSRS2.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSRS2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSRS2.Location = New System.Drawing.Point(123, 122)
    Me.lblSRS2.Name = "lblSRS2"
    Me.lblSRS2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSRS2.Size = New System.Drawing.Size(46, 18)
    Me.lblSRS2.TabIndex = 39
    Me.lblSRS2.Text = "自動"
    Me.lblSRS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSIP31
    '
    Me.lblSIP31.BackColor = System.Drawing.SystemColors.Window
    Me.lblSIP31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSIP31.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSIP31.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSIP31.Location = New System.Drawing.Point(80, 72)
    Me.lblSIP31.Name = "lblSIP31"
    Me.lblSIP31.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSIP31.Size = New System.Drawing.Size(46, 18)
    Me.lblSIP31.TabIndex = 38
    Me.lblSIP31.Text = "正転"
    Me.lblSIP31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSIP32
    '
    Me.lblSIP32.BackColor = System.Drawing.SystemColors.Window
    Me.lblSIP32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSIP32.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSIP32.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSIP32.Location = New System.Drawing.Point(125, 72)
    Me.lblSIP32.Name = "lblSIP32"
    Me.lblSIP32.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSIP32.Size = New System.Drawing.Size(46, 18)
    Me.lblSIP32.TabIndex = 37
    Me.lblSIP32.Text = "反転"
    Me.lblSIP32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSIP21
    '
    Me.lblSIP21.BackColor = System.Drawing.SystemColors.Window
    Me.lblSIP21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSIP21.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSIP21.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSIP21.Location = New System.Drawing.Point(80, 52)
    Me.lblSIP21.Name = "lblSIP21"
    Me.lblSIP21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSIP21.Size = New System.Drawing.Size(46, 18)
    Me.lblSIP21.TabIndex = 36
    Me.lblSIP21.Text = "正転"
    Me.lblSIP21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSIP22
    '
    Me.lblSIP22.BackColor = System.Drawing.SystemColors.Window
    Me.lblSIP22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSIP22.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSIP22.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSIP22.Location = New System.Drawing.Point(125, 52)
    Me.lblSIP22.Name = "lblSIP22"
    Me.lblSIP22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSIP22.Size = New System.Drawing.Size(46, 18)
    Me.lblSIP22.TabIndex = 35
    Me.lblSIP22.Text = "反転"
    Me.lblSIP22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSIP11
    '
    Me.lblSIP11.BackColor = System.Drawing.SystemColors.Window
    Me.lblSIP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSIP11.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSIP11.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblSIP11.Location = New System.Drawing.Point(80, 32)
    Me.lblSIP11.Name = "lblSIP11"
    Me.lblSIP11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSIP11.Size = New System.Drawing.Size(46, 18)
    Me.lblSIP11.TabIndex = 34
    Me.lblSIP11.Text = "正転"
    Me.lblSIP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblSIP12
    '
    Me.lblSIP12.BackColor = System.Drawing.SystemColors.Window
    Me.lblSIP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblSIP12.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblSIP12.ForeColor = System.Drawing.SystemColors.InactiveBorder
    Me.lblSIP12.Location = New System.Drawing.Point(125, 32)
    Me.lblSIP12.Name = "lblSIP12"
    Me.lblSIP12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblSIP12.Size = New System.Drawing.Size(46, 18)
    Me.lblSIP12.TabIndex = 33
    Me.lblSIP12.Text = "反転"
    Me.lblSIP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.BackColor = System.Drawing.SystemColors.Control
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(48, 75)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(16, 13)
    Me.Label3.TabIndex = 32
    Me.Label3.Text = "Ｚ"
    '
    'Label36
    '
    Me.Label36.AutoSize = True
    Me.Label36.BackColor = System.Drawing.SystemColors.Control
    Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label36.Location = New System.Drawing.Point(48, 55)
    Me.Label36.Name = "Label36"
    Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label36.Size = New System.Drawing.Size(18, 13)
    Me.Label36.TabIndex = 31
    Me.Label36.Text = "Ｂ"
    '
    'Label37
    '
    Me.Label37.AutoSize = True
    Me.Label37.BackColor = System.Drawing.SystemColors.Control
    Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label37.Location = New System.Drawing.Point(48, 35)
    Me.Label37.Name = "Label37"
    Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label37.Size = New System.Drawing.Size(17, 13)
    Me.Label37.TabIndex = 30
    Me.Label37.Text = "Ａ"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.SystemColors.Control
    Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(8, 102)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label2.Size = New System.Drawing.Size(86, 13)
    Me.Label2.TabIndex = 29
    Me.Label2.Text = "■リセット方法"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(8, 16)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(72, 13)
    Me.Label1.TabIndex = 28
    Me.Label1.Text = "■入力極性"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    '_FrameROut1_0
    '
    Me._FrameROut1_0.BackColor = System.Drawing.SystemColors.Control
    Me._FrameROut1_0.Controls.Add(Me.lblROut2)
    Me._FrameROut1_0.Controls.Add(Me.lblROut1)
    Me._FrameROut1_0.Controls.Add(Me.lblROutV)
    Me._FrameROut1_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me._FrameROut1_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me._FrameROut1_0.Location = New System.Drawing.Point(8, 24)
    Me._FrameROut1_0.Name = "_FrameROut1_0"
    Me._FrameROut1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._FrameROut1_0.Size = New System.Drawing.Size(241, 57)
    Me._FrameROut1_0.TabIndex = 3
    Me._FrameROut1_0.TabStop = False
    Me._FrameROut1_0.Text = "出力"
    '
    'lblROut2
    '
    Me.lblROut2.BackColor = System.Drawing.SystemColors.Window
    Me.lblROut2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblROut2.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblROut2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblROut2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblROut2.Location = New System.Drawing.Point(77, 23)
    Me.lblROut2.Name = "lblROut2"
    Me.lblROut2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblROut2.Size = New System.Drawing.Size(46, 18)
    Me.lblROut2.TabIndex = 27
    Me.lblROut2.Text = "CCW"
    Me.lblROut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblROut1
    '
    Me.lblROut1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.lblROut1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblROut1.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblROut1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblROut1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.lblROut1.Location = New System.Drawing.Point(32, 23)
    Me.lblROut1.Name = "lblROut1"
    Me.lblROut1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblROut1.Size = New System.Drawing.Size(46, 18)
    Me.lblROut1.TabIndex = 26
    Me.lblROut1.Text = "CW"
    Me.lblROut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblROutV
    '
    Me.lblROutV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblROutV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblROutV.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblROutV.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblROutV.Location = New System.Drawing.Point(136, 23)
    Me.lblROutV.Name = "lblROutV"
    Me.lblROutV.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblROutV.Size = New System.Drawing.Size(82, 18)
    Me.lblROutV.TabIndex = 25
    Me.lblROutV.Text = "1234567890"
    Me.lblROutV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Timer1
    '
    Me.Timer1.Interval = 500
    '
    'LabelDebug
    '
    Me.LabelDebug.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LabelDebug.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.LabelDebug.Location = New System.Drawing.Point(4, 449)
    Me.LabelDebug.Name = "LabelDebug"
    Me.LabelDebug.Size = New System.Drawing.Size(69, 12)
    Me.LabelDebug.TabIndex = 130
    Me.LabelDebug.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.LabelDebug.Visible = False
    '
    'CounterControl
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.frameChannel)
    Me.Name = "CounterControl"
    Me.Size = New System.Drawing.Size(262, 622)
    Me.frameChannel.ResumeLayout(False)
    Me._FrameSet_0.ResumeLayout(False)
    Me._FrameSet_0.PerformLayout()
    Me.PanelRNG.ResumeLayout(False)
    Me.PanelRNG.PerformLayout()
    Me._FrameSetS5_3.ResumeLayout(False)
    Me._FrameSetS5_3.PerformLayout()
    Me.PanelSETV2.ResumeLayout(False)
    Me.PanelSETV2.PerformLayout()
    Me.PanelSOF2.ResumeLayout(False)
    Me.PanelSOF2.PerformLayout()
    Me._FrameSetS3_0.ResumeLayout(False)
    Me._FrameSetS3_0.PerformLayout()
    Me.PanelSETV1.ResumeLayout(False)
    Me.PanelSETV1.PerformLayout()
    Me.PanelSOF1.ResumeLayout(False)
    Me.PanelSOF1.PerformLayout()
    Me._FrameROut1_0.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Public WithEvents frameChannel As System.Windows.Forms.GroupBox
  Public WithEvents optMeasStop As System.Windows.Forms.RadioButton
  Public WithEvents optMeasStart As System.Windows.Forms.RadioButton
  Public WithEvents btnReset As System.Windows.Forms.Button
  Public WithEvents _FrameSet_0 As System.Windows.Forms.GroupBox
  Public WithEvents btnSetting As System.Windows.Forms.Button
  Public WithEvents _FrameSetS5_3 As System.Windows.Forms.GroupBox
  Public WithEvents lblSOP22 As System.Windows.Forms.Label
  Public WithEvents lblSOP21 As System.Windows.Forms.Label
  Public WithEvents Label22 As System.Windows.Forms.Label
  Public WithEvents _FrameSetS3_0 As System.Windows.Forms.GroupBox
  Public WithEvents lblSOP11 As System.Windows.Forms.Label
  Public WithEvents lblSOP12 As System.Windows.Forms.Label
  Public WithEvents Label16 As System.Windows.Forms.Label
  Public WithEvents lblRV As System.Windows.Forms.Label
  Public WithEvents lblSMULT3 As System.Windows.Forms.Label
  Public WithEvents lblSMULT2 As System.Windows.Forms.Label
  Public WithEvents lblSMULT1 As System.Windows.Forms.Label
  Public WithEvents lblSMODE2 As System.Windows.Forms.Label
  Public WithEvents lblSMODE1 As System.Windows.Forms.Label
  Public WithEvents Label10 As System.Windows.Forms.Label
  Public WithEvents Label4 As System.Windows.Forms.Label
  Public WithEvents lblSRS3 As System.Windows.Forms.Label
  Public WithEvents lblSRS1 As System.Windows.Forms.Label
  Public WithEvents lblSRS2 As System.Windows.Forms.Label
  Public WithEvents lblSIP31 As System.Windows.Forms.Label
  Public WithEvents lblSIP32 As System.Windows.Forms.Label
  Public WithEvents lblSIP21 As System.Windows.Forms.Label
  Public WithEvents lblSIP22 As System.Windows.Forms.Label
  Public WithEvents lblSIP11 As System.Windows.Forms.Label
  Public WithEvents lblSIP12 As System.Windows.Forms.Label
  Public WithEvents Label3 As System.Windows.Forms.Label
  Public WithEvents Label36 As System.Windows.Forms.Label
  Public WithEvents Label37 As System.Windows.Forms.Label
  Public WithEvents Label2 As System.Windows.Forms.Label
  Public WithEvents Label1 As System.Windows.Forms.Label
  Public WithEvents _FrameROut1_0 As System.Windows.Forms.GroupBox
  Public WithEvents lblROut2 As System.Windows.Forms.Label
  Public WithEvents lblROut1 As System.Windows.Forms.Label
  Public WithEvents lblROutV As System.Windows.Forms.Label
  Friend WithEvents PanelRNG As System.Windows.Forms.Panel
  Public WithEvents lblSOFVS11 As System.Windows.Forms.Label
  Public WithEvents Label38 As System.Windows.Forms.Label
  Public WithEvents lblSOFVS12 As System.Windows.Forms.Label
  Public WithEvents Label11 As System.Windows.Forms.Label
  Friend WithEvents PanelSOF1 As System.Windows.Forms.Panel
  Public WithEvents lblSOF11 As System.Windows.Forms.Label
  Public WithEvents lblSOF12 As System.Windows.Forms.Label
  Public WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents PanelSOF2 As System.Windows.Forms.Panel
  Public WithEvents lblSOF21 As System.Windows.Forms.Label
  Public WithEvents lblSOF22 As System.Windows.Forms.Label
  Public WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents PanelSETV2 As System.Windows.Forms.Panel
  Public WithEvents Label5 As System.Windows.Forms.Label
  Public WithEvents lblSOFVS2 As System.Windows.Forms.Label
  Friend WithEvents PanelSETV1 As System.Windows.Forms.Panel
  Public WithEvents Label26 As System.Windows.Forms.Label
  Public WithEvents lblSOFVS1 As System.Windows.Forms.Label
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents LabelDebug As System.Windows.Forms.Label

End Class
