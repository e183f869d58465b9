' Edits one channel's settings, held in a MEASSET value, in a modal dialog. The caller passes the
' settings in with SetSettingData before the form loads. The Load handler then shows them on pairs
' and triples of radio buttons and on two range text boxes. On OK, the range text is checked and
' stored first, then the radio selections are read back into the same field. After an OK result
' the caller reads the edited settings with GetSettingData; Cancel closes without changing the
' field.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Public Class dlgSetting1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Working copy of the settings: DispSetting reads it, and CheckInputRangeV and
    ''' GetSettingRBtnData write it. The caller must set it before Load runs.
    ''' </summary>
    Private mSetData As MEASSET            'CH1の設定内容

    '-------------------------------------------------------------------------------
    '機能：OKボタンクリック時の処理
    '引数：なし
    '戻値：なし
    '備考：
    '       2009/12/10 OKボタンで設定値をチェックするれるように修正
    '-------------------------------------------------------------------------------
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' The range check runs first because it also stores both range values. If it fails,
        ' neither the range values nor the radio selections are written, so the stored settings
        ' stay as they were.
        If CheckInputRangeV() Then
            ' The radio values are copied only after the range passes, so one OK press updates the
            ' field fully or not at all.
            Call GetSettingRBtnData()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' The dialog stays open after the error so the user can fix the two range boxes and
            ' press OK again.
            Call DispErrorMessage("設定範囲の入力に誤りがあります")
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '機能：キャンセルボタンクリック時の処理
    '引数：なし
    '戻値：なし
    '備考：
    '  2009/12/09 キャンセルボタンが押されたら処理を終了するよう修正
    '-------------------------------------------------------------------------------
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The caller can tell Cancel from OK by DialogResult; mSetData keeps whatever was passed
        ' in.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Call Me.Close()
    End Sub

    '-------------------------------------------------------------------------------
    '機能：CH1設定をセットする
    '引数：sdata        ：CH1設定情報
    '戻値：なし
    '備考：
    '  2009/12/09 CH1の設定をセットするよう修正
    '-------------------------------------------------------------------------------
    Public Sub SetSettingData(ByVal sdata As MEASSET)
        ' Call this before showing the dialog, because the Load handler displays this value
        ' straight away.
        Me.mSetData = sdata
    End Sub

    '-------------------------------------------------------------------------------
    '機能：CH1設定を取得する
    '引数：sdata       ：CH1設定情報
    '戻値：なし
    '備考：
    '  2009/12/09 CH1の設定を取得するよう修正
    '-------------------------------------------------------------------------------
    Public Sub GetSettingData(ByRef sdata As MEASSET)
        ' Meaningful after an OK result, when the range and radio values have been written back.
        sdata = Me.mSetData
    End Sub

    '-------------------------------------------------------------------------------
    '機能：CH1設定内容をダイアログに表示する
    '引数：なし
    '戻値：なし
    '備考：
    '  2009/12/09 CH1設定をダイアログに表示するよう修正
    '-------------------------------------------------------------------------------
    Private Sub DispSetting()
        ' Zero selects the "_0" button and any other value selects "_1". Because
        ' GetSettingRBtnData writes back only 0 or 1, a stored 5 comes back as 1 after OK.
        If mSetData.inPolaflg(0) = 0 Then
            Me.optPolaA_0.Checked = True
            Me.optPolaA_1.Checked = False
        Else
            Me.optPolaA_0.Checked = False
            Me.optPolaA_1.Checked = True
        End If
        If mSetData.inPolaflg(1) = 0 Then
            Me.optPolaB_0.Checked = True
            Me.optPolaB_1.Checked = False
        Else
            Me.optPolaB_0.Checked = False
            Me.optPolaB_1.Checked = True
        End If
        If mSetData.inPolaflg(2) = 0 Then
            Me.optPolaZ_0.Checked = True
            Me.optPolaZ_1.Checked = False
        Else
            Me.optPolaZ_0.Checked = False
            Me.optPolaZ_1.Checked = True
        End If

        ' Three-way choice: 0 and 1 select their own buttons, and every other value, including
        ' negatives, selects the third button, which reads back as 2.
        If mSetData.resetNo = 0 Then
            Me.optReset_0.Checked = True
            Me.optReset_1.Checked = False
            Me.optReset_2.Checked = False
        ElseIf mSetData.resetNo = 1 Then
            Me.optReset_0.Checked = False
            Me.optReset_1.Checked = True
            Me.optReset_2.Checked = False
        Else
            Me.optReset_0.Checked = False
            Me.optReset_1.Checked = False
            Me.optReset_2.Checked = True
        End If

        If mSetData.modeflg = 0 Then
            Me.optMode_0.Checked = True
            Me.optMode_1.Checked = False
        Else
            Me.optMode_0.Checked = False
            Me.optMode_1.Checked = True
        End If

        ' Same three-way mapping as the reset choice: values other than 0 and 1 fall to the third
        ' button and come back as 2.
        If mSetData.multiNo = 0 Then
            Me.optMulti_0.Checked = True
            Me.optMulti_1.Checked = False
            Me.optMulti_2.Checked = False
        ElseIf mSetData.multiNo = 1 Then
            Me.optMulti_0.Checked = False
            Me.optMulti_1.Checked = True
            Me.optMulti_2.Checked = False
        Else
            Me.optMulti_0.Checked = False
            Me.optMulti_1.Checked = False
            Me.optMulti_2.Checked = True
        End If

        ' Index 0 of outset backs the output 1 controls and index 1 backs the output 2 controls;
        ' the range boxes follow the same indexing.
        If mSetData.outset(0).outPolaflg = 0 Then
            Me.optOutP1_0.Checked = True
            Me.optOutP1_1.Checked = False
        Else
            Me.optOutP1_0.Checked = False
            Me.optOutP1_1.Checked = True
        End If
        If mSetData.outset(0).outTypeflg = 0 Then
            Me.optOuttype1_0.Checked = True
            Me.optOuttype1_1.Checked = False
        Else
            Me.optOuttype1_0.Checked = False
            Me.optOuttype1_1.Checked = True
        End If

        If mSetData.outset(1).outPolaflg = 0 Then
            Me.optOutP2_0.Checked = True
            Me.optOutP2_1.Checked = False
        Else
            Me.optOutP2_0.Checked = False
            Me.optOutP2_1.Checked = True
        End If

        If mSetData.outset(1).outTypeflg = 0 Then
            Me.optOuttype2_0.Checked = True
            Me.optOuttype2_1.Checked = False
        Else
            Me.optOuttype2_0.Checked = False
            Me.optOuttype2_1.Checked = True
        End If
        ' The ranges are shown as plain integer text so that CheckInputRangeV can parse them again
        ' on OK.
        Me.txtRangeV0.Text = mSetData.outset(0).rangeV.ToString()
        Me.txtRangeV1.Text = mSetData.outset(1).rangeV.ToString()
    End Sub

    '-------------------------------------------------------------------------------
    '機能：ダイアログで選択してあるラジオボタンの値を取得する
    '引数：なし
    '戻値：なし
    '備考：
    '  2009/12/09 ダイアログで選択されているラジオボタンの値を取得するよう修正
    '-------------------------------------------------------------------------------
    Private Sub GetSettingRBtnData()

        '入力極性の取得
        If Me.optPolaA_0.Checked Then
            Me.mSetData.inPolaflg(0) = 0
        Else
            Me.mSetData.inPolaflg(0) = 1
        End If
        If Me.optPolaB_0.Checked Then
            Me.mSetData.inPolaflg(1) = 0
        Else
            Me.mSetData.inPolaflg(1) = 1
        End If
        If Me.optPolaZ_0.Checked Then
            Me.mSetData.inPolaflg(2) = 0
        Else
            Me.mSetData.inPolaflg(2) = 1
        End If

        '外部リセットの取得
        If Me.optReset_0.Checked Then
            ' The third button is the fallback, so a form with no reset button checked still
            ' records 2.
            mSetData.resetNo = 0
        ElseIf Me.optReset_1.Checked Then
            mSetData.resetNo = 1
        Else
            mSetData.resetNo = 2
        End If

        '使用モードの取得
        If Me.optMode_0.Checked Then
            Me.mSetData.modeflg = 0
        Else
            Me.mSetData.modeflg = 1
        End If

        '逓倍の取得
        If Me.optMulti_0.Checked Then
            Me.mSetData.multiNo = 0
        ElseIf optMulti_1.Checked Then
            Me.mSetData.multiNo = 1
        Else
            Me.mSetData.multiNo = 2
        End If

        '出力１極性の取得
        If Me.optOutP1_0.Checked Then
            Me.mSetData.outset(0).outPolaflg = 0
        Else
            Me.mSetData.outset(0).outPolaflg = 1
        End If

        '出力１形式の取得
        If Me.optOuttype1_0.Checked Then
            Me.mSetData.outset(0).outTypeflg = 0
        Else
            Me.mSetData.outset(0).outTypeflg = 1
        End If

        '出力２極性の取得
        If Me.optOutP2_0.Checked Then
            Me.mSetData.outset(1).outPolaflg = 0
        Else
            Me.mSetData.outset(1).outPolaflg = 1
        End If

        '出力２形式の取得
        If Me.optOuttype2_0.Checked Then
            Me.mSetData.outset(1).outTypeflg = 0
        Else
            Me.mSetData.outset(1).outTypeflg = 1
        End If

    End Sub


    '-------------------------------------------------------------------------------
    '機能：入力された設定範囲をチェックする
    '引数：なし
    '戻値：
    '       True        ：設定範囲が正しい
    '       False       ：設定範囲が正しくない
    '備考：
    '   2009/12/17 入力された設定範囲をチェックする関数を追加
    '-------------------------------------------------------------------------------
    Private Function CheckInputRangeV() As Boolean
        ' rangeV0 is the lower bound taken from txtRangeV0 and rangeV1 is the upper bound taken
        ' from txtRangeV1.
        Dim rangeV0, rangeV1 As Integer
        Dim ret As Boolean
        Dim MinRangeV As Integer
        Dim MaxRangeV As Integer
        '設定範囲は範囲外に行かないよう（オーバーフロー）
        ret = False
        MinRangeV = System.Int32.MinValue
        MaxRangeV = System.Int32.MaxValue
        Try
            ' CInt throws on empty or non-numeric text and on values outside Integer; the Catch
            ' turns that into a False result. Text with a fraction is rounded, so "2.5" becomes 2.
            rangeV0 = CInt(Me.txtRangeV0.Text)
            rangeV1 = CInt(Me.txtRangeV1.Text)

            ' The lower value may not exceed the upper one: "10" and "5" fail, while "5" and "5"
            ' pass as an equal pair.
            If rangeV0 <= rangeV1 AndAlso (rangeV0 >= MinRangeV And rangeV1 <= MaxRangeV) Then
                ' Both ranges are stored only after the whole check passes, so a rejected pair
                ' leaves the earlier values intact.
                Me.mSetData.outset(0).rangeV = rangeV0
                Me.mSetData.outset(1).rangeV = rangeV1
                ret = True
            End If
        Catch ex As Exception

        End Try
        ' False is the default set before the Try, so only a successful parse and ordering check
        ' returns True.
        CheckInputRangeV = ret
    End Function

    Private Sub dlgSetting1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the controls from mSetData as the form first appears, which is why SetSettingData
        ' has to be called beforehand.
        Call DispSetting()
    End Sub
End Class
