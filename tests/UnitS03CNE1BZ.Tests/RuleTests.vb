''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub Start_CancelOrAnIDWithNoDevice_EndsTheProgram()
        Dim main As New frmMain
        ' Showing frmMain opens dlgSetID first; cancelling it disposes frmMain.
        Answer(Sub() main.Show(), Sub(f) Click(f, "Cancel_Button"))
        Assert.True(main.IsDisposed)

        main = New frmMain
        ' ID 15 is outside the IDs 0 to 13 that have a device, so the acts answer dlgSetID first
        ' and then the error box. After that box, frmMain is disposed.
        Answer(Sub() main.Show(), ChooseID(15), Box(DialogResult.OK))
        Assert.Equal("デバイスが見つかりません", Boxes(0))
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub IDDialog_ShowsTheCurrentID_AndCancelKeepsIt()
        ' DevID writes gDevID, which the Load handler of the dialog copies into cmbDevID.
        DevID = 4
        Dim shown As Integer = -1
        Answer(Sub() Call New dlgSetID().ShowDialog(),
               Sub(f)
                   Dim ids = CType(f.Controls.Find("cmbDevID", True)(0), ComboBox)
                   shown = ids.SelectedIndex
                   ' The selection is changed but Cancel is clicked, and gDevID stays 4 because
                   ' only OK writes it.
                   ids.SelectedIndex = 9
                   Click(f, "Cancel_Button")
               End Sub)
        Assert.Equal(4, shown)
        Assert.Equal(4S, DevID)
    End Sub

    <Fact>
    Public Sub GetErrorMessage_KnownAndUnknownCodes()
        Assert.Equal("オープンされていません", Mdl("GetErrorMessage", 7S))
        ' An unknown code such as 13 gives an empty string.
        Assert.Equal("", Mdl("GetErrorMessage", 13S))
    End Sub

    <Fact>
    Public Sub ChannelSettings_ArePerDeviceID_AndOnlyCH1KeepsModeAndOutputType()
        ClearRegistry(10)
        ClearRegistry(11)
        ' SaveCHSetting writes under the key of gDevID, so every channel is saved for ID 10 and
        ' nothing is saved for ID 11.
        For ch As Byte = 1 To 3
            Dim s As New MEASSET With {.inPolaflg = {1, 1, 0}, .resetNo = 2, .modeflg = 1, .multiNo = 2,
                                       .outset = {New OUTSET With {.outPolaflg = 1, .outTypeflg = 1, .rangeV = -7},
                                                  New OUTSET With {.outTypeflg = 1, .rangeV = 9}}}
            DevID = 10
            Mdl("SaveCHSetting", ch, s)
        Next

        For ch As Byte = 1 To 3
            Dim s = Saved(10, ch)
            Assert.Equal(New Byte() {1, 1, 0}, s.inPolaflg)
            Assert.Equal(2, s.resetNo)
            Assert.Equal(2, s.multiNo)
            Assert.Equal(1, s.outset(0).outPolaflg)
            Assert.Equal(-7, s.outset(0).rangeV)
            Assert.Equal(9, s.outset(1).rangeV)
            ' Only CH1 reads back modeflg 1 and outTypeflg 1; CH2 and CH3 read back 0 for both.
            Dim kept As Byte = If(ch = 1, CByte(1), CByte(0))
            Assert.Equal(kept, s.modeflg)
            Assert.Equal(kept, s.outset(0).outTypeflg)
            Assert.Equal(kept, s.outset(1).outTypeflg)

            ' ID 11 reads the all-zero defaults, so settings never cross between IDs.
            Dim other = Saved(11, ch)
            Assert.Equal(New Byte() {0, 0, 0}, other.inPolaflg)
            Assert.Equal(0, other.multiNo)
            Assert.Equal(0, other.outset(0).rangeV)
        Next
    End Sub

    <Fact>
    Public Sub SetDeviceCHSetting_StopsAtTheFirstFailure()
        ' outset holds two default OUTSET elements, and only the A input is inverted.
        Dim s As New MEASSET With {.inPolaflg = {1, 0, 0}, .multiNo = 3, .outset = New OUTSET(1) {}}
        Dim result As Object = Nothing

        ' A device that is not open fails at the first call.
        Answer(Sub() result = Mdl("SetDeviceCHSetting", 12S, CByte(0), s), Box(DialogResult.OK))
        Assert.False(CBool(result))
        Assert.Equal("オープンされていません", Boxes.Single())

        ' A multiplier beyond 4倍 fails at SelMultiplier; the steps before it stay applied.
        Assert.Equal(0S, Driver("Device_Open", 12S))
        Answer(Sub() result = Mdl("SetDeviceCHSetting", 12S, CByte(0), s), Box(DialogResult.OK))
        Assert.False(CBool(result))
        Assert.Equal("パラメータエラー", Boxes.Single())
        ' Index 0 still reports reverse, so the A inversion made before SelMultiplier stays
        ' applied even though the call returned False.
        Assert.Equal(0, Direction(12, 0))
        Driver("Device_Close", 12S)
    End Sub

    <Fact>
    Public Sub CH1Range_RefusesMinAboveMaxAndText_LeavingTheSettings()
        Dim s As New MEASSET With {.inPolaflg = New Byte(2) {},
                                   .outset = {New OUTSET With {.rangeV = 1}, New OUTSET With {.rangeV = 2}}}
        Dim d As New dlgSetting1
        d.SetSettingData(s)
        Dim stillOpen As New List(Of Boolean)
        Answer(Sub() Assert.Equal(DialogResult.Cancel, d.ShowDialog()),
               Sub(f)
                   d.optMulti_2.Checked = True
                   ' A minimum of 10 above a maximum of 5, and the non-numeric text "abc", are
                   ' each refused by a box, and the dialog stays visible after each OK.
                   For Each entry In {({"10", "5"}), ({"abc", "5"})}
                       d.txtRangeV0.Text = entry(0)
                       d.txtRangeV1.Text = entry(1)
                       Click(d, "OK_Button")
                       stillOpen.Add(d.Visible)
                   Next
                   Click(d, "Cancel_Button")
               End Sub,
               Box(DialogResult.OK), Box(DialogResult.OK))

        Assert.Equal({"設定範囲の入力に誤りがあります", "設定範囲の入力に誤りがあります"}, Boxes)
        Assert.Equal({True, True}, stillOpen)
        ' After the refused OKs and the final Cancel, GetSettingData returns what SetSettingData
        ' gave: multiNo stays 0 even though optMulti_2 is still checked.
        d.GetSettingData(s)
        Assert.Equal(0, s.multiNo)
        Assert.Equal(1, s.outset(0).rangeV)
        Assert.Equal(2, s.outset(1).rangeV)
    End Sub

    <Fact>
    Public Sub CH2Range_RefusesValuesBeyond24Bits_LeavingTheSettings()
        Dim s As New MEASSET With {.inPolaflg = New Byte(2) {},
                                   .outset = {New OUTSET With {.rangeV = 1}, New OUTSET With {.rangeV = 2}}}
        Dim d As New dlgSetting2 With {.MeasChannel = 2}
        d.SetSettingData(s)
        Answer(Sub() Assert.Equal(DialogResult.Cancel, d.ShowDialog()),
               Sub(f)
                   ' 8388608 is one above the 24-bit maximum and -8388609 is one below the
                   ' minimum; each is refused on either field.
                   For Each entry In {({"8388608", "0"}), ({"0", "-8388609"})}
                       d.txtRangeV0.Text = entry(0)
                       d.txtRangeV1.Text = entry(1)
                       Click(d, "OK_Button")
                   Next
                   Click(d, "Cancel_Button")
               End Sub,
               Box(DialogResult.OK), Box(DialogResult.OK))

        ' Two boxes mean that both entries were refused.
        Assert.Equal(2, Boxes.Count)
        d.GetSettingData(s)
        Assert.Equal(1, s.outset(0).rangeV)
        Assert.Equal(2, s.outset(1).rangeV)
    End Sub

    <Fact>
    Public Sub Panel_WithNoDevice_CannotMeasure()
        ' ID 14 has no device, so InitMeasure reports that it is not open.
        DevID = 14
        Dim cc As New CounterControl With {.MeasChannel = 2}
        Answer(Sub() cc.InitMeasure(), Box(DialogResult.OK))
        Assert.Equal("オープンされていません", Boxes.Single())

        ' The option is checked directly rather than clicked; the panel must stay stopped, with
        ' Setting enabled and Reset disabled.
        cc.optMeasStart.Checked = True
        Assert.False(cc.IsMeasure)
        Assert.True(cc.btnSetting.Enabled)
        Assert.False(cc.btnReset.Enabled)
    End Sub

End Class
