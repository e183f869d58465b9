''' <summary>
''' A user control that shows one counter channel's settings and its live count, and starts, stops,
''' resets and reconfigures that channel on the device. The host sets MeasChannel and then calls
''' InitMeasure, which clears the buffers and reads the stored settings. It then pushes them to the
''' device through mdlCounterCtrl, keeps the success flag in mDevflg and redraws everything.
''' Checking optMeasStart runs MeasBtnControl to derive mMeasflg, starts or stops the device
''' channel, and enables Timer1, whose ticks read the count at most once per 500 ms as paced by
''' mSWatch. The settings button opens a channel-specific dialog and sends the result to the device,
''' saving and redrawing only if the device accepts it.
''' </summary>
Public Class CounterControl
  '----------------------------------------------------------------------
  ' 外部公開変数/公開関数
  '----------------------------------------------------------------------
  Public WriteOnly Property MeasChannel() As Byte
    Set(ByVal value As Byte)
      ' The number is 1-based and must be set before InitMeasure, because the caption uses it and
      ' every device call passes CByte(mChannelNo - 1). A value of 0 gives -1 there, which makes
      ' CByte throw an OverflowException.
      mChannelNo = value
    End Set
  End Property

  '測定中か
  Public ReadOnly Property IsMeasure()
    Get
      Return mMeasflg
    End Get
  End Property

  '測定設定を設定する
  Public Sub SetCounterSetting(ByVal data As MEASSET)
    ' Only stores the structure and does not redraw; the labels change only when DispSetting runs.
    mMeasSetting = data
  End Sub

  'カウンタデータを設定する
  Public Sub SetCounterData(ByVal data As RDCOUNTER)
    ' Like SetCounterSetting, this stores the data without updating the labels; DispOutdata must
    ' run to show it.
    mData = data
  End Sub

  '指定チャンネルに対する設定表示をＯＮ／ＯＦＦする
  Public Sub EnableDispData(ByVal no As Byte)
    ' Only channel 1 shows the output-form and range panels plus lblSMODE2; any other number shows
    ' the set-value panels instead. This matches the mChannelNo = 1 branches in DispSetting.
    If no = 1 Then
      '単位表示
      PanelSOF1.Visible = True
      PanelSOF2.Visible = True
      PanelRNG.Visible = True
      PanelSETV1.Visible = False
      PanelSETV2.Visible = False
      lblSMODE2.Visible = True

    Else
      '万歩表示
      PanelSOF1.Visible = False
      PanelSOF2.Visible = False
      PanelRNG.Visible = False
      PanelSETV1.Visible = True
      PanelSETV2.Visible = True
      lblSMODE2.Visible = False

    End If
  End Sub

  '測定前初期化表示を行う(全てのチャンネル)
  Public Sub InitMeasure()

    ' The buffers are cleared first because InitSettingDatbuf ReDims the inPolaflg and outset
    ' arrays that DispSetting indexes later.
    InitSettingDatbuf()                                                    '操作画面/設定変数初期化
    InitCounterDatbuf()                                                    '操作画面カウンタデータバッファ初期化

    frameChannel.Text = "CH" + mChannelNo.ToString

    mMeasflg = False                                                       '現在の測定状態(初期値：停止)
    ' Unchecking raises CheckedChanged only if the button was checked; that handler then runs
    ' MeasBtnControl and, if the device flag is still set, a device stop.
    optMeasStart.Checked = False

    '----------------------------------------------------------------------------------------
    'デバイスからカウンタの設定を取得する
    '----------------------------------------------------------------------------------------
    mdlCounterCtrl.ReadCHSetting(mChannelNo, mMeasSetting)                        'デバイスから設定を取得する
    ' mDevflg decides whether measuring can start at all. While it is False, MeasBtnControl forces
    ' mMeasflg to False whatever the button state.
    mDevflg = mdlCounterCtrl.SetDeviceCHSetting(mdlCounterCtrl.gDevID, CByte(mChannelNo - 1), mMeasSetting) 'デバイスへ設定データを設定

    ' InitDisp must run after mDevflg is assigned, because MeasBtnControl inside it reads that
    ' flag.
    InitDisp()
    Timer1.Interval = mdlCounterCtrl.TMINTERVAL
    ' The timer stays off until optMeasStart is checked; the CheckedChanged handler is what
    ' enables it.
    Timer1.Enabled = False
  End Sub

  '----------------------------------------------------------------------
  ' 内部変数/関数
  '----------------------------------------------------------------------
  Private mChannelNo As Byte = 0
  Private mMeasSetting As MEASSET                                               '設定データ（本体設定データ保持）
  Private mData As RDCOUNTER                                                    '出力データを取得する
  Private mDevflg As Boolean

  Private mMeasflg As Boolean                                                   '測定状態(真：測定中)
  ''' <summary>
  ''' Measures the time since the last device read. It is restarted on start and after every read
  ''' attempt.
  ''' </summary>
  Private mSWatch As New Stopwatch                                              'データ取得のスケジュール管理用

  '----------------------------------------------------------------------
  ' 操作I/F関連の内部＆デバッグ用変数
  '----------------------------------------------------------------------
  Private mDebugCounterData As Integer    'デバッグ用カウンタデータ

  ''----------------------------------------------------------------------
  ''内部実行関数
  ''----------------------------------------------------------------------
  '設定データを全てクリアする　　(本体設定変数)
  Private Sub InitSettingDatbuf()
    mMeasSetting.resetNo = 0                        '設定データ一式/リセット方法
    mMeasSetting.modeflg = 0                        'モードフラグ
    mMeasSetting.multiNo = 0                        '逓倍フラグ配列
    ' ReDim with bound 2 gives three elements (indexes 0 to 2), one per input phase A, B and Z, as
    ' DispSetting expects.
    ReDim mMeasSetting.inPolaflg(2)                 '入力極性No配列数
    mMeasSetting.inPolaflg(0) = 0                   '入力極性No
    mMeasSetting.inPolaflg(1) = 0
    mMeasSetting.inPolaflg(2) = 0
    ' Bound 1 gives two output entries, indexes 0 and 1, which the loop below and DispSetting both
    ' assume.
    ReDim mMeasSetting.outset(1)                    '出力設定配列数

    For i As Byte = 0 To 1
      mMeasSetting.outset(i).outPolaflg = 0        '出力極性
      mMeasSetting.outset(i).outTypeflg = 0        '出力形式
      mMeasSetting.outset(i).rangeV = 0            '設定値、設定範囲(幅)
    Next
  End Sub

  '操作画面カウンタデータバッファ初期化
  Private Sub InitCounterDatbuf()
    '操作画面カウンタデータバッファ初期化(出力フラグ：不定、カウンタ値：０)
    'ROUT点滅用バッファに設定
    mData.rdflg = 0
    mData.data = 0
  End Sub
  '測定ボタン状態で、コントロールの表示制御を行う
  Private Sub MeasBtnControl()

    ' This gives three states: connected and checked (measuring), connected and unchecked
    ' (stopped), and not connected (never measuring, both buttons greyed).
    If mDevflg Then
      If optMeasStart.Checked Then
        '測定中
        mMeasflg = True
        optMeasStart.ForeColor = System.Drawing.Color.Gray
        optMeasStart.BackColor = System.Drawing.Color.LightGreen
        optMeasStop.ForeColor = System.Drawing.Color.Black
        optMeasStop.BackColor = System.Drawing.Color.Red

      Else
        '測定停止中
        mMeasflg = False
        optMeasStart.ForeColor = System.Drawing.Color.Black
        optMeasStart.BackColor = System.Drawing.Color.LimeGreen
        optMeasStop.ForeColor = System.Drawing.Color.Gray
        optMeasStop.BackColor = System.Drawing.Color.LightPink

      End If

    Else
      'デバイス未接続なら測定できない
      mMeasflg = False
      optMeasStart.ForeColor = System.Drawing.Color.Gray
      optMeasStart.BackColor = System.Drawing.Color.LightGreen
      optMeasStop.ForeColor = System.Drawing.Color.Gray
      optMeasStop.BackColor = System.Drawing.Color.LightPink
    End If

    ' Settings can be changed only while stopped, and the counter can be reset only while
    ' measuring.
    If mMeasflg Then
      'S3測定CH中なのか？
      btnSetting.Enabled = False
      btnReset.Enabled = True

    Else
      'S3測定CH中なのか？
      btnSetting.Enabled = True
      btnReset.Enabled = False

    End If

  End Sub

  '取得した測定設定の表示初期化を行う
  Private Sub InitDisp()


    '测定前初期化表示
    'S5表示時の単位表示の設定 

    EnableDispData(mChannelNo)

    'スタートストップボタン、ボタンの活性化
    MeasBtnControl()
    'チャンネル毎の設定表示(単位表示)
    DispSetting()

    '出力データ表示
    DispOutdata()

  End Sub

  Private Sub CounterControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load

  End Sub
  Sub New()

    ' この呼び出しは，Windowsフォームデザイナで必要です．
    InitializeComponent()

  End Sub

  'チャンネル設定状態を表示する(デフォルト状態)
  Private Sub DispSetting()


    '入力極性　Ａ相、Ｂ相、Ｚ相　正論理／負論理

    'A相
    If (mMeasSetting.inPolaflg(0) = 0) Then
      ' In each two-label pair, 0 highlights the first label and any nonzero value highlights the
      ' second.
      lblSIP11.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSIP12.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblSIP11.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSIP12.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If

    'B相
    If (mMeasSetting.inPolaflg(1) = 0) Then
      lblSIP21.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSIP22.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblSIP21.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSIP22.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If
    'Z相
    If (mMeasSetting.inPolaflg(2) = 0) Then
      lblSIP31.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSIP32.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblSIP31.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSIP32.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If

    'リセット方法　内部リセット、外部リセット
    If (mMeasSetting.resetNo = 0) Then
      ' resetNo 0 and 1 pick the first two labels, and any other value picks the third. Only
      ' resetNo 1 shows lblRV, filled from outset(0).rangeV; for example, rangeV 500 makes it show
      ' "500".
      lblSRS1.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSRS2.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSRS3.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblRV.Visible = False
    ElseIf (mMeasSetting.resetNo = 1) Then
      lblSRS1.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSRS2.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSRS3.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblRV.Visible = True
      lblRV.Text = CStr(mMeasSetting.outset(0).rangeV)

    Else
      lblSRS1.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSRS2.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSRS3.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblRV.Visible = False
    End If

    'モード　リセット，停止
    If (mMeasSetting.modeflg = 0) Then
      lblSMODE1.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSMODE2.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblSMODE1.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSMODE2.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If

    '逓倍　１逓倍，２逓倍，４逓倍
    If (mMeasSetting.multiNo = 0) Then
      ' multiNo 0 and 1 highlight the first two labels, and every other value highlights
      ' lblSMULT3.
      lblSMULT1.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSMULT2.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSMULT3.ForeColor = mdlCounterCtrl.DISABLECOLOR

    ElseIf (mMeasSetting.multiNo = 1) Then
      lblSMULT1.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSMULT2.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSMULT3.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblSMULT1.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSMULT2.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSMULT3.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If

    '出力極性
    If (mMeasSetting.outset(0).outPolaflg = 0) Then
      lblSOP11.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSOP12.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblSOP11.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSOP12.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If

    'Ｓ5/CH1の時のみ、一致と間幅の設定が有効　それ以外は設定幅を表示
    If (mChannelNo = 1) Then
      '出力形式(IN1/CH2-->一致と間幅のどれか、その他-->幅のみ)
      If (mMeasSetting.outset(0).outTypeflg = 0) Then
        ' Channel 1 highlights the output form with a label pair; other channels show the numeric
        ' rangeV in lblSOFVS1 instead.
        lblSOF11.ForeColor = mdlCounterCtrl.ENABLECOLOR
        lblSOF12.ForeColor = mdlCounterCtrl.DISABLECOLOR
      Else
        lblSOF11.ForeColor = mdlCounterCtrl.DISABLECOLOR
        lblSOF12.ForeColor = mdlCounterCtrl.ENABLECOLOR
      End If
    Else
      '値
      lblSOFVS1.Text = CStr(mMeasSetting.outset(0).rangeV)
    End If

    '出力極性(出力２)
    If (mMeasSetting.outset(1).outPolaflg = 0) Then
      lblSOP21.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblSOP22.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblSOP21.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblSOP22.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If

    'S5/CH1の時のみ、一致と間幅の設定が有効　それ以外は設定幅を表示
    If (mChannelNo = 1) Then
      '出力形式(出力２)
      If (mMeasSetting.outset(1).outTypeflg = 0) Then
        lblSOF21.ForeColor = mdlCounterCtrl.ENABLECOLOR
        lblSOF22.ForeColor = mdlCounterCtrl.DISABLECOLOR
      Else
        lblSOF21.ForeColor = mdlCounterCtrl.DISABLECOLOR
        lblSOF22.ForeColor = mdlCounterCtrl.ENABLECOLOR
      End If
    Else
      '値
      lblSOFVS2.Text = CStr(mMeasSetting.outset(1).rangeV)
    End If

    '範囲設定　14-7-18追加
    If (mChannelNo = 1) Then
      ' Channel 1 also shows both range values here, because its lblSOFVS1/2 branch above is
      ' skipped.
      lblSOFVS11.Text = CStr(mMeasSetting.outset(0).rangeV)
      lblSOFVS12.Text = CStr(mMeasSetting.outset(1).rangeV)
    End If
  End Sub

  'カウンタ表示(測定中のデータ更新時)
  Private Sub DispOutdata()

    '出力(1/3)
    If (mData.rdflg = 1) Then
      ' An rdflg of 1 lights lblROut1, and any other value, including the 0 set by
      ' InitCounterDatbuf, lights lblROut2.
      lblROut1.BackColor = mdlCounterCtrl.ROUTON
      lblROut1.ForeColor = mdlCounterCtrl.ENABLECOLOR
      lblROut2.BackColor = mdlCounterCtrl.ROUTOFF
      lblROut2.ForeColor = mdlCounterCtrl.DISABLECOLOR
    Else
      lblROut1.BackColor = mdlCounterCtrl.ROUTOFF
      lblROut1.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblROut2.BackColor = mdlCounterCtrl.ROUTON
      lblROut2.ForeColor = mdlCounterCtrl.ENABLECOLOR
    End If

    '出力(3/3)
    lblROutV.Text = CStr(mData.data)

    ' While stopped, this overrides the rdflg colouring so that both outputs appear grey on white;
    ' the count text above is still shown.
    If mMeasflg = False Then
      lblROut1.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblROut2.ForeColor = mdlCounterCtrl.DISABLECOLOR
      lblROut1.BackColor = Color.White
      lblROut2.BackColor = Color.White
    End If
  End Sub

  ''' <summary>
  ''' MeasBtnControl runs first, so mMeasflg reflects both the button and mDevflg before the device
  ''' call and the timer use it.
  ''' </summary>
  Private Sub optMeasStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMeasStart.CheckedChanged

    'スタートストップボタン、ボタンの活性化
    MeasBtnControl()

    ' The device start or stop is skipped when the device was not configured, and the flag passed
    ' is the derived mMeasflg, not the raw Checked value.
    If mDevflg Then
      'デバイスのスタート・ストップ
      mdlCounterCtrl.DevRunStart(CByte(mChannelNo - 1), mMeasflg)
    End If

    ' The timer is tied to mMeasflg, so an unchecked button or a missing device leaves polling
    ' off.
    Timer1.Enabled = mMeasflg

    'データ表示スケジュール管理
    If mMeasflg Then
      ' Restart sets the elapsed time to zero, so the first read comes about 500 ms after
      ' starting.
      mSWatch.Restart()
    Else
      mSWatch.Stop()
    End If

  End Sub

  Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
    Dim rc As Boolean = False

    ' Channel 1 uses dlgSetting1; every other channel uses dlgSetting2, which also receives the
    ' channel number. Each dialog is disposed because ShowDialog does not dispose the form on
    ' close.
    If mChannelNo = 1 Then
      Dim set1 As dlgSetting1 = New dlgSetting1()
      set1.SetSettingData(mMeasSetting)
      If set1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
        rc = True
        set1.GetSettingData(mMeasSetting)
      End If
      set1.Dispose()
    Else
      Dim set2 As dlgSetting2 = New dlgSetting2()
      set2.MeasChannel = mChannelNo
      set2.SetSettingData(mMeasSetting)
      If set2.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
        rc = True
        set2.GetSettingData(mMeasSetting)
      End If
      set2.Dispose()
    End If

    '設定変更時
    If rc Then
      '入力極性、リセット方法、モード、逓倍、出力極性、出力形式、リセット、更新時間 - 設定を保存する
      mDevflg = mdlCounterCtrl.SetDeviceCHSetting(mdlCounterCtrl.gDevID, CByte(mChannelNo - 1), mMeasSetting) 'デバイスへ設定データを設定
      ' Saving and redrawing happen only when the device accepts the settings. If it refuses,
      ' mMeasSetting already holds the dialog values, but the saved copy and labels stay
      ' unchanged. mDevflg becomes False, which blocks the next start.
      If mDevflg Then
        mdlCounterCtrl.SaveCHSetting(mChannelNo, mMeasSetting)
        'チャンネル毎の設定表示(単位表示)
        DispSetting()
      End If

    End If


  End Sub

  Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

    ' The channel is passed as the zero-based index, like the other device calls; the button is
    ' enabled only while measuring.
    TUSBCNE1.Tusbs03cne1_ForcedClear(mdlCounterCtrl.gDevID, CByte(mChannelNo - 1))

  End Sub


  Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    Dim intervalMilliSec As Long                                              'デバイス取得間隔

    If mMeasflg Then
      ' データ表示スケジュール管理
      intervalMilliSec = mSWatch.ElapsedMilliseconds

      ' Ticks that come before 500 ms have passed do nothing, so the read rate does not depend on
      ' TMINTERVAL as long as that interval is shorter.
      If (intervalMilliSec >= 500) Then
        Dim ret As Short
        '----------------
        'デバイスI/F
        '----------------
        ret = TUSBCNE1.Tusbs03cne1_ReadCountCh(mdlCounterCtrl.gDevID, CType(mChannelNo - 1, Byte), mData.data, mData.rdflg)

        '計測器読込正常
        mSWatch.Restart()

        ' The stopwatch was restarted whether or not the read succeeded, so a failed read waits
        ' another 500 ms. A nonzero ret leaves the display unchanged.
        If ret = 0 Then
          DispOutdata()
        End If

      End If

    Else
      ' キャンセル指示時の処理
      Timer1.Enabled = False
      ' Covers a tick that arrives after measuring has stopped; it shuts down the timer and the
      ' stopwatch.
      mSWatch.Stop()

    End If


  End Sub


  ''' <summary>
  ''' Increments and wraps the counter: after 99999999 the next call reaches 100000000, resets to 0
  ''' and returns 0.
  ''' </summary>
  Private Function GetDemoData() As Integer
    '----------------------------------
    '測定デモデータ作成
    '----------------------------------
    mDebugCounterData = mDebugCounterData + 1
    If mDebugCounterData >= 100000000 Then
      mDebugCounterData = 0
    End If
    Return mDebugCounterData
  End Function

  Private Function GetDemoRmflg() As Byte
    '----------------------------------
    '測定デモデータフラグ作成
    '----------------------------------
    Dim dtNow As Date
    dtNow = Now()
    ' Returns 0 when the current second is a multiple of 5 and 1 otherwise; for example, second 10
    ' gives 0 and second 12 gives 1.
    Select Case (dtNow.Second Mod 5) '5秒間隔
      Case 0
        Return 0
      Case Else
        Return 1

    End Select
  End Function

End Class
