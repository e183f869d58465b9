' Edits the settings of one measurement channel in a modal dialog. The caller sets MeasChannel and
' passes a MEASSET through SetSettingData before showing the form. Load puts the channel number in
' the title and copies the settings into radio buttons and two text boxes. OK validates the two
' range values, writes them and the radio choices back into mSetData, and closes with
' DialogResult.OK, after which the caller reads the result with GetSettingData. Cancel closes
' without changing mSetData, and each option is stored as 0, 1 or 2 and shown as a matching group
' of radio buttons.
Option Strict Off
Option Explicit On
Public Class dlgSetting2
    Inherits System.Windows.Forms.Form

    Dim mChNo As Byte
    Dim mSetData As MEASSET

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The range check runs first and also stores the rangeV values. The radio choices are
        ' written only after it passes, so a failed check leaves the stored settings as they were
        ' and keeps the dialog open.
        If CheckInputRangeV() = True Then
            Call GetSettingRBtnData()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            Call DispErrorMessage("設定範囲の入力に誤りがあります")
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Relies on MeasChannel and SetSettingData having been called before the form is shown,
    ''' because the title and controls are filled from them here.
    ''' </summary>
    Private Sub dlgSetting2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "CH" & mChNo.ToString & " 設定"
        Call DispSetting()
    End Sub

    Public WriteOnly Property MeasChannel() As Byte
        Set(ByVal value As Byte)
            mChNo = value
        End Set
    End Property

    Public Sub SetSettingData(ByVal sdata As MEASSET)
        mSetData = sdata
    End Sub

    Public Sub GetSettingData(ByRef sdata As MEASSET)
        sdata = mSetData
    End Sub


    Private Sub DispSetting()
        ' Any nonzero flag selects the _1 button, so a stored value such as 2 reads back as 1
        ' after OK.
        If mSetData.inPolaflg(0) = 0 Then
            optPolaA_0.Checked = True
            optPolaA_1.Checked = False
        Else
            optPolaA_0.Checked = False
            optPolaA_1.Checked = True
        End If
        If mSetData.inPolaflg(1) = 0 Then
            optPolaB_0.Checked = True
            optPolaB_1.Checked = False
        Else
            optPolaB_0.Checked = False
            optPolaB_1.Checked = True
        End If
        If mSetData.inPolaflg(2) = 0 Then
            optPolaZ_0.Checked = True
            optPolaZ_1.Checked = False
        Else
            optPolaZ_0.Checked = False
            optPolaZ_1.Checked = True
        End If
        ' Any resetNo or multiNo other than 0 and 1, including out-of-range values, selects the _2
        ' button.
        If mSetData.resetNo = 0 Then
            optReset_0.Checked = True
            optReset_1.Checked = False
            optReset_2.Checked = False
        ElseIf mSetData.resetNo = 1 Then
            optReset_0.Checked = False
            optReset_1.Checked = True
            optReset_2.Checked = False
        Else
            optReset_0.Checked = False
            optReset_1.Checked = False
            optReset_2.Checked = True
        End If
        If mSetData.multiNo = 0 Then
            optMulti_0.Checked = True
            optMulti_1.Checked = False
            optMulti_2.Checked = False
        ElseIf mSetData.multiNo = 1 Then
            optMulti_0.Checked = False
            optMulti_1.Checked = True
            optMulti_2.Checked = False
        Else
            optMulti_0.Checked = False
            optMulti_1.Checked = False
            optMulti_2.Checked = True
        End If
        If mSetData.outset(0).outPolaflg = 0 Then
            optOutP1_0.Checked = True
            optOutP1_1.Checked = False
        Else
            optOutP1_0.Checked = False
            optOutP1_1.Checked = True
        End If
        If mSetData.outset(1).outPolaflg = 0 Then
            optOutP2_0.Checked = True
            optOutP2_1.Checked = False
        Else
            optOutP2_0.Checked = False
            optOutP2_1.Checked = True
        End If
        txtRangeV0.Text = mSetData.outset(0).rangeV.ToString
        txtRangeV1.Text = mSetData.outset(1).rangeV.ToString
    End Sub

    Private Sub GetSettingRBtnData()
        If optPolaA_0.Checked = True Then
            mSetData.inPolaflg(0) = 0
        Else
            mSetData.inPolaflg(0) = 1
        End If
        If optPolaB_0.Checked = True Then
            mSetData.inPolaflg(1) = 0
        Else
            mSetData.inPolaflg(1) = 1
        End If
        If optPolaZ_0.Checked = True Then
            mSetData.inPolaflg(2) = 0
        Else
            mSetData.inPolaflg(2) = 1
        End If
        ' If neither _0 nor _1 is checked the value falls through to 2, which mirrors how
        ' DispSetting shows unexpected values.
        If optReset_0.Checked = True Then
            mSetData.resetNo = 0
        ElseIf optReset_1.Checked = True Then
            mSetData.resetNo = 1
        Else
            mSetData.resetNo = 2
        End If
        If optMulti_0.Checked = True Then
            mSetData.multiNo = 0
        ElseIf optMulti_1.Checked = True Then
            mSetData.multiNo = 1
        Else
            mSetData.multiNo = 2
        End If
        If optOutP1_0.Checked = True Then
            mSetData.outset(0).outPolaflg = 0
        Else
            mSetData.outset(0).outPolaflg = 1
        End If
        If optOutP2_0.Checked = True Then
            mSetData.outset(1).outPolaflg = 0
        Else
            mSetData.outset(1).outPolaflg = 1
        End If
    End Sub

    Private Function CheckInputRangeV() As Boolean
        Dim min As Integer
        Dim max As Integer
        Dim rtn As Boolean = False

        ' These bounds are the signed 24-bit range, from -8388608 to 8388607 (&H7FFFFF).
        min = -8388608
        max = &H7FFFFF

        Try
            ' Empty or non-numeric text, or a number beyond the Integer range, makes CInt throw.
            ' The Catch swallows the error and the function returns False. CInt rounds a decimal
            ' entry such as "2.5" to 2.
            Dim rangeV0 As Integer = CInt(txtRangeV0.Text)
            Dim rangeV1 As Integer = CInt(txtRangeV1.Text)
            If rangeV0 >= min And rangeV0 <= max And rangeV1 >= min And rangeV1 <= max Then
                ' Both values are stored only when both pass. For example, entering 100 and
                ' 9000000 fails on the second value, so neither one is written.
                mSetData.outset(0).rangeV = rangeV0
                mSetData.outset(1).rangeV = rangeV1
                rtn = True
            End If
        Catch ex As Exception

        End Try
        Return rtn
    End Function

End Class
