' Shared helpers for the counter application: message boxes, conversion of driver status codes to
' text, storage of each channel's settings, and sending those settings to the device. Settings are
' stored with GetSetting and SaveSetting under an application name made from REGAPPNAME plus the
' current gDevID, with one section per channel. gDevID must therefore be set before ReadCHSetting
' or SaveCHSetting is called. SetDeviceCHSetting sends a MEASSET to the driver as a fixed sequence
' of calls and reports the first failure itself. DevRunStart returns the raw status for the caller
' to handle.
Option Strict On
Option Explicit On

Module mdlCounterCtrl

    Public Const DebugMode As Boolean = False

    ''' <summary>
    ''' Prefix of the settings application name; the current gDevID is appended to it.
    ''' </summary>
    Public Const REGAPPNAME As String = "UnitCNE1BZ_ID"

    'Define
    Public Const OUTS1 As Short = 0
    Public Const OUTS2 As Short = 1
    Public Const TMINTERVAL As Short = 100

    ''' <summary>
    ''' Device ID shared by the form and every helper here. DevRunStart and the settings key names
    ''' read it instead of taking an ID parameter.
    ''' </summary>
    Public gDevID As Short

    Public ENABLECOLOR As Color = Color.Black
    Public DISABLECOLOR As Color = Color.LightGray
    Public ROUTON As Color = Color.Cyan
    Public ROUTOFF As Color = Color.Pink


    '******************************************************************************
    '機能      : メッセージ表示（Error）
    '説明      : 
    '関数      : DispErrorMessage(errmsg)
    '引数      : errmsg     (I ) String     エラーメッセージ文字列
    '戻り値    : なし
    '備考      : 
    '******************************************************************************
    Public Sub DispErrorMessage(ByVal errmsg As String)

        MessageBox.Show(errmsg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    '******************************************************************************
    '機能      : メッセージ表示（OK）
    '説明      : 
    '関数      : DispOKMessage(okmsg)
    '引数      : okmsg     (I ) String     メッセージ文字列
    '戻り値    : なし
    '備考      : 
    '******************************************************************************
    Public Sub DispOKMessage(ByVal okmsg As String)

        MessageBox.Show(okmsg, "Message", MessageBoxButtons.OK, MessageBoxIcon.None)

    End Sub

    '******************************************************************************
    '機能      : ドライバエラー暗号を文字列に変換
    '説明      : 
    '関数      : Function GetErrorMessage(errNo) as String
    '引数      : errNo         (I ) Short      ドライバエラー暗号
    '戻り値    : エラーメッセージ文字列
    '備考      : 
    '******************************************************************************
    Public Function GetErrorMessage(ByVal errNo As Short) As String

        Dim errMessage As String = ""

        ' Codes 0 to 12 and 99 have texts. Any other value, such as 13 or a negative status,
        ' matches no Case and returns the empty string set above.
        Select Case errNo

            Case 0                                          '正常終了
                errMessage = "正常終了"
            Case 1                                          'ID番号が不正です
                errMessage = "ID番号が不正です"
            Case 2                                          'ドライバがインストールされていません
                errMessage = "ドライバがインストールされていません"
            Case 3                                          'すでにデバイスはオープンされています
                errMessage = "すでにデバイスはオープンされています"
            Case 4                                          '接続されている台数が多すぎます
                errMessage = "接続されている台数が多すぎます"
            Case 5                                          'オープンできませんでした
                errMessage = "オープンできませんでした"
            Case 6                                          'デバイスが見つかりません
                errMessage = "デバイスが見つかりません"
            Case 7                                          'オープンされていません
                errMessage = "オープンされていません"
            Case 8                                          'パラメータエラー
                errMessage = "パラメータエラー"
            Case 9                                          'USB通信エラー
                errMessage = "USB通信エラー"
            Case 10                                         'メモリ領域が確保できません
                errMessage = "メモリ領域が確保できません"
            Case 11                                         '連続取込動作中
                errMessage = "連続取込動作中"
            Case 12                                         '連続取込データはありません
                errMessage = "連続取込データはありません"
            Case 99                                         'その他のエラー
                errMessage = "その他のエラー"

        End Select

        GetErrorMessage = errMessage

    End Function

    '******************************************************************************
    '機能      : チャンネル設定読み込み
    '説明      : 
    '関数      : Sub ReadCHSetting(chNo , setdata)
    '引数      : chNo          (I ) Byte       チャンネル番号（1-3）
    '          : setdata       (O ) MEASSET    測定設定構造体
    '戻り値    : なし
    '備考      : 
    '******************************************************************************
    Public Sub ReadCHSetting(ByVal chNo As Byte, ByRef setdata As MEASSET)

        ' For device ID 2 and channel 3 this gives application "UnitCNE1BZ_ID2" and section
        ' "SetCH3", so each device and channel keeps its own values.
        Dim appName As String = REGAPPNAME & gDevID.ToString
        Dim SectionName As String = "SetCH" & chNo.ToString
        Dim keyName As String

        ' Any exception is swallowed here, for example a stored value that CByte cannot convert, a
        ' value above 255, or an unallocated array. Fields read before it keep their new values,
        ' and the rest keep what the caller passed in.
        Try

            For i As Short = 0 To 2
                keyName = "inPola" & CStr(i + 1)
                ' A missing key yields the default "0", so a channel that was never saved reads as
                ' all zeros.
                setdata.inPolaflg(i) = CByte(GetSetting(appName, SectionName, keyName, "0"))
            Next
            setdata.resetNo = CByte(GetSetting(appName, SectionName, "reset", "0"))

            ' Only channel 1 reads the mode and output-type keys. Channels 2 and 3 get 0 even if
            ' SaveCHSetting stored other values for them.
            If chNo = 1 Then
                setdata.modeflg = CByte(GetSetting(appName, SectionName, "mode", "0"))
            Else
                setdata.modeflg = 0
            End If

            setdata.multiNo = CByte(GetSetting(appName, SectionName, "multiple", "0"))

            For i As Short = 0 To 1
                keyName = "outPola" & CStr(i + 1)
                setdata.outset(i).outPolaflg = CByte(GetSetting(appName, SectionName, keyName, "0"))

                If chNo = 1 Then
                    keyName = "outType" & CStr(i + 1)
                    setdata.outset(i).outTypeflg = CByte(GetSetting(appName, SectionName, keyName, "0"))
                Else
                    setdata.outset(i).outTypeflg = 0
                End If

                ' Output 0 carries the range minimum and output 1 the maximum, which matches the
                ' order SetPrisetData sends them in.
                If i = 0 Then
                    keyName = "rangeVmin"
                    setdata.outset(i).rangeV = CInt(GetSetting(appName, SectionName, keyName, "0"))
                Else
                    keyName = "rangeVmax"
                    setdata.outset(i).rangeV = CInt(GetSetting(appName, SectionName, keyName, "0"))
                End If

            Next

        Catch ex As Exception

        End Try

    End Sub

    '******************************************************************************
    '機能      : チャンネル設定保存
    '説明      : 
    '関数      : Sub SaveCHSetting(chNo, setdata)
    '引数      : chNo          (I ) Byte       チャンネル番号（1-3）
    '          : setdata       (I ) MEASSET    測定設定構造体
    '戻り値    : なし
    '備考      : 
    '******************************************************************************
    Public Sub SaveCHSetting(ByVal chNo As Byte, ByVal setdata As MEASSET)

        Dim appName As String = REGAPPNAME & gDevID.ToString
        Dim SectionName As String = "SetCH" & chNo.ToString
        Dim keyName As String

        ' Unlike ReadCHSetting, this writes every key for every channel, including the mode and
        ' output types that only channel 1 reads back. There is no exception handling here, so a
        ' Nothing array or a registry error propagates to the caller.
        For i As Short = 0 To 2
            keyName = "inPola" & CStr(i + 1)
            SaveSetting(appName, SectionName, keyName, CStr(setdata.inPolaflg(i)))
        Next
        SaveSetting(appName, SectionName, "reset", CStr(setdata.resetNo))
        SaveSetting(appName, SectionName, "mode", CStr(setdata.modeflg))
        SaveSetting(appName, SectionName, "multiple", CStr(setdata.multiNo))

        For i As Short = 0 To 1
            keyName = "outPola" & CStr(i + 1)
            SaveSetting(appName, SectionName, keyName, CStr(setdata.outset(i).outPolaflg))
            keyName = "outType" & CStr(i + 1)
            SaveSetting(appName, SectionName, keyName, CStr(setdata.outset(i).outTypeflg))

            If i = 0 Then
                keyName = "rangeVmin"
                SaveSetting(appName, SectionName, keyName, CStr(setdata.outset(i).rangeV))
            Else
                keyName = "rangeVmax"
                SaveSetting(appName, SectionName, keyName, CStr(setdata.outset(i).rangeV))
            End If
        Next

    End Sub

    '******************************************************************************
    '機能      : プリセットデータの設定
    '説明      : 
    '関数      : Function SetPrisetData(id, ch, min, max) as short
    '引数      : id                (I ) Short  装置ID番号
    '          : ch                (I ) Byte   チャンネル番号（1-3）
    '          : min               (I ) Int    測定範囲（最小）
    '          : max               (I ) Int    測定範囲（最大）
    '戻り値    : ドライバエラー暗号
    '備考      : 
    '******************************************************************************
    Private Function SetPrisetData(ByVal id As Short, ByVal ch As Byte, ByVal min As Int32, ByVal max As Int32) As Short
        ' Declared with upper bound 1, so it has exactly two elements: index 0 holds the minimum
        ' and index 1 the maximum.
        Dim data(1) As Int32

        data(0) = min
        data(1) = max

        ' The driver status is returned unchanged for SetDeviceCHSetting to check.
        Return TUSBCNE1.Tusbs03cne1_WritePresetData(id, ch, data)
    End Function


    '******************************************************************************
    '機能      : ドライバへの測定設定
    '説明      : 
    '関数      : Function SetDeviceCHSetting(devID, chNo, setdata) as Boolean
    '引数      : devID             (I ) Short  装置ID番号
    '          : chNo              (I ) Byte   チャンネル番号（1-3）
    '          : setdata           (I ) MEASSET  測定設定構造体
    '戻り値    : True    成功
    '          : False   失敗
    '備考      : 
    '******************************************************************************
    Public Function SetDeviceCHSetting(ByVal devID As Short, ByVal chNo As Byte, ByVal setdata As MEASSET) As Boolean
        Dim ret As Short
        Dim bRet As Boolean = False

        ' Each call runs only if the previous one returned 0. The order is input polarity, clear
        ' event, limiter, multiplier, output polarity, output mode, then preset range. The first
        ' non-zero status stops the chain and stays in ret.
        ret = TUSBCNE1.Tusbs03cne1_InputInverter(devID, chNo, setdata.inPolaflg(0), setdata.inPolaflg(1), setdata.inPolaflg(2))
        If ret = 0 Then

            ret = TUSBCNE1.Tusbs03cne1_SelClearEvent(devID, chNo, setdata.resetNo)
            If ret = 0 Then

                ret = TUSBCNE1.Tusbs03cne1_SetLimitter(devID, chNo, setdata.modeflg, setdata.modeflg)
                If ret = 0 Then

                    ret = TUSBCNE1.Tusbs03cne1_SelMultiplier(devID, chNo, setdata.multiNo)
                    If ret = 0 Then

                        ret = TUSBCNE1.Tusbs03cne1_OutputInverter(devID, chNo, setdata.outset(0).outPolaflg, setdata.outset(1).outPolaflg)
                        If ret = 0 Then

                            ret = TUSBCNE1.Tusbs03cne1_OutputMode(devID, chNo, setdata.outset(0).outTypeflg, setdata.outset(1).outTypeflg)
                            If ret = 0 Then

                                ret = SetPrisetData(devID, chNo, setdata.outset(0).rangeV, setdata.outset(1).rangeV)
                                If ret = 0 Then
                                    bRet = True
                                End If

                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' At most one error box is shown, for the status of the call that stopped the chain. The
        ' function then returns False; it returns True only when all seven calls returned 0.
        If ret <> 0 Then DispErrorMessage(GetErrorMessage(ret))

        Return bRet

    End Function

    ''' <summary>
    ''' Sends 1 to start the channel when runflg is True and 0 to stop it otherwise, always on the
    ''' device in gDevID. The raw driver status is returned, and no message is shown.
    ''' </summary>
    Public Function DevRunStart(ByVal ch As Byte, ByVal runflg As Boolean) As Short
        Dim ret As Short = 0

        If runflg = True Then
            ret = TUSBCNE1.Tusbs03cne1_RunStop(gDevID, ch, &H1)
        Else
            ret = TUSBCNE1.Tusbs03cne1_RunStop(gDevID, ch, &H0)
        End If

        Return ret
    End Function

End Module
