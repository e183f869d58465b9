''' <summary>One test for each job the program does for its user, through frmMain as the program starts it.</summary>
Public Class JobTests

    ''' <summary>
    ''' Start(1) answers dlgSetID by choosing ID 1 and clicking OK, so the title of frmMain carries
    ''' the ID that was chosen.
    ''' </summary>
    <Fact>
    Public Sub StartsAndConnects()
        Dim main = Start(1)
        Assert.Equal("エンコーダカウンタ(装置ID番号：1)", main.Text)
        ' The panels are found by the names CounterControl1 to CounterControl3, and each must be
        ' captioned CH1 to CH3 and be visible.
        For ch = 1 To 3
            Assert.Equal("CH" & ch, Panel(main, ch).frameChannel.Text)
            Assert.True(Panel(main, ch).Visible)
        Next
        ' Each test ends with Quit, which answers Yes to the closing question and asserts that
        ' frmMain was disposed.
        Quit(main)
    End Sub

    <Fact>
    Public Sub LoadsAppliesAndShowsChannelSettings()
        ' The key for ID 2 is cleared first so that values from earlier runs cannot mix in, and
        ' the values below are written before Start so that frmMain reads them as it opens.
        ClearRegistry(2)
        SaveSetting("UnitCNE1BZ_ID2", "SetCH1", "rangeVmin", "-100")
        ' With outType1 set to 1, CH1 must show PanelRNG and hide PanelSETV1; CH2 has no such
        ' value and must show the opposite.
        SaveSetting("UnitCNE1BZ_ID2", "SetCH1", "outType1", "1")
        SaveSetting("UnitCNE1BZ_ID2", "SetCH2", "inPola1", "1")
        SaveSetting("UnitCNE1BZ_ID2", "SetCH2", "rangeVmin", "77")
        Dim main = Start(2)
        Dim ch1 = Panel(main, 1), ch2 = Panel(main, 2)

        Assert.True(Shown(ch1, "PanelRNG"))
        Assert.False(Shown(ch1, "PanelSETV1"))
        ' The minimum range of CH1 goes to lblSOFVS11, but that of CH2 goes to lblSOFVS1, because
        ' the two panels use different labels.
        Assert.Equal("-100", ch1.lblSOFVS11.Text)
        ' A black fore colour is the sign these tests check for an option that the loaded settings
        ' select.
        Assert.Equal(Color.Black, ch1.lblSOF12.ForeColor)
        Assert.False(Shown(ch2, "PanelRNG"))
        Assert.True(Shown(ch2, "PanelSETV1"))
        Assert.Equal("77", ch2.lblSOFVS1.Text)
        Assert.Equal(Color.Black, ch2.lblSIP12.ForeColor)
        ' The inverted A input of CH2 reached the device: it counts in reverse there only.
        Assert.Equal(1, Direction(2, 0))
        ' Channel indexes start at 0, so index 1 is CH2; it reports 0 (reverse) while index 0
        ' (CH1) reports 1 (forward).
        Assert.Equal(0, Direction(2, 1))
        Quit(main)
    End Sub

    <Fact>
    Public Sub MeasuresWhileStarted()
        ClearRegistry(3)
        Dim main = Start(3)
        Dim cc = Panel(main, 2)
        ' Starting a measurement must disable Setting and enable Reset.
        cc.optMeasStart.PerformClick()
        Assert.True(cc.IsMeasure)
        Assert.False(cc.btnSetting.Enabled)
        Assert.True(cc.btnReset.Enabled)

        ' Count parses lblROutV. The first wait needs any count above zero and the second needs a
        ' count above that one, which proves the display keeps updating rather than being read
        ' once.
        Assert.True(PumpUntil(Function() Count(cc) > 0, 2000))
        Dim first = Count(cc)
        Assert.True(PumpUntil(Function() Count(cc) > first, 2000))
        Assert.Equal(Color.Cyan, cc.lblROut1.BackColor)

        ' Stopping must swap the two buttons back.
        cc.optMeasStop.PerformClick()
        Assert.False(cc.IsMeasure)
        Assert.True(cc.btnSetting.Enabled)
        Assert.False(cc.btnReset.Enabled)
        Dim held = cc.lblROutV.Text
        ' After 800 ms of pumping the text must be unchanged, so a stopped panel holds its last
        ' value.
        Pump(800)
        Assert.Equal(held, cc.lblROutV.Text)
        Quit(main)
    End Sub

    <Fact>
    Public Sub ResetClearsTheCount()
        ClearRegistry(4)
        Dim main = Start(4)
        Dim cc = Panel(main, 3)
        cc.optMeasStart.PerformClick()
        ' The test waits for a count of at least 150, allowing up to 5 s, so that a drop after
        ' Reset can be seen.
        Assert.True(PumpUntil(Function() Count(cc) >= 150, 5000))
        Dim before = Count(cc)
        cc.btnReset.PerformClick()
        Assert.True(PumpUntil(Function() Count(cc) < before, 2000))
        ' The count may grow again between the reset and this read, so any value from 0 to 100 is
        ' accepted.
        Assert.InRange(Count(cc), 0, 100)
        ' Measurement is stopped before Quit, because frmMain refuses to close while it is
        ' measuring.
        cc.optMeasStop.PerformClick()
        Quit(main)
    End Sub

    <Fact>
    Public Sub EditsCH1Settings()
        ClearRegistry(5)
        Dim main = Start(5)
        Dim cc = Panel(main, 1)
        ' Cancel changes nothing.
        Answer(Sub() cc.btnSetting.PerformClick(),
               Sub(f)
                   ' The act receives the dlgSetting1 that btnSetting opens, changes an option and
                   ' then cancels.
                   CType(f, dlgSetting1).optMulti_2.Checked = True
                   Click(f, "Cancel_Button")
               End Sub)
        ' GetSetting returns "" for a missing key, so nothing was saved.
        Assert.Equal("", GetSetting("UnitCNE1BZ_ID5", "SetCH1", "multiple"))
        Assert.Equal(Color.Black, cc.lblSMULT1.ForeColor)

        Answer(Sub() cc.btnSetting.PerformClick(),
               Sub(f)
                   Dim d = CType(f, dlgSetting1)
                   d.optPolaA_1.Checked = True
                   d.optPolaZ_1.Checked = True
                   d.optReset_1.Checked = True
                   d.optMode_1.Checked = True
                   d.optMulti_2.Checked = True
                   d.optOutP1_1.Checked = True
                   d.optOuttype2_1.Checked = True
                   d.txtRangeV0.Text = "-5"
                   d.txtRangeV1.Text = "500"
                   Click(f, "OK_Button")
               End Sub)

        ' Saved sets gDevID to 5 and reads CH1 back through ReadCHSetting.
        Dim s = Saved(5, 1)
        ' optPolaA_1 lands at index 0 and optPolaZ_1 at index 2; index 1 stays 0.
        Assert.Equal(New Byte() {1, 0, 1}, s.inPolaflg)
        Assert.Equal(1, s.resetNo)
        Assert.Equal(1, s.modeflg)
        ' Each option suffix is the stored value: optReset_1 gives 1 and optMulti_2 gives 2.
        Assert.Equal(2, s.multiNo)
        ' optOutP1_1 sets outset(0).outPolaflg and optOuttype2_1 sets outset(1).outTypeflg; the
        ' other two flags stay 0.
        Assert.Equal(1, s.outset(0).outPolaflg)
        Assert.Equal(0, s.outset(0).outTypeflg)
        Assert.Equal(0, s.outset(1).outPolaflg)
        Assert.Equal(1, s.outset(1).outTypeflg)
        Assert.Equal(-5, s.outset(0).rangeV)
        Assert.Equal(500, s.outset(1).rangeV)
        ' Inverting the A input of CH1 makes index 0 report reverse.
        Assert.Equal(0, Direction(5, 0))
        ' Label suffixes run one above the stored values: multiNo 2 lights lblSMULT3, and modeflg
        ' 1 lights lblSMODE2.
        Assert.Equal(Color.Black, cc.lblSMULT3.ForeColor)
        Assert.Equal(Color.Black, cc.lblSMODE2.ForeColor)
        Assert.Equal("-5", cc.lblSOFVS11.Text)
        Assert.Equal("500", cc.lblSOFVS12.Text)
        Quit(main)
    End Sub

    <Fact>
    Public Sub EditsCH3Settings()
        ClearRegistry(6)
        Dim main = Start(6)
        Dim cc = Panel(main, 3)
        Dim title As String = Nothing
        Answer(Sub() cc.btnSetting.PerformClick(),
               Sub(f)
                   ' CH3 opens dlgSetting2, not dlgSetting1, and its title is checked after the
                   ' dialog closes.
                   Dim d = CType(f, dlgSetting2)
                   title = d.Text
                   d.optPolaA_1.Checked = True
                   d.optReset_2.Checked = True
                   d.optMulti_1.Checked = True
                   d.optOutP2_1.Checked = True
                   ' -8388608 and 8388607 are the limits of a signed 24-bit value, -2^23 and
                   ' 2^23-1, so both ends must be accepted.
                   d.txtRangeV0.Text = "-8388608"
                   d.txtRangeV1.Text = "8388607"
                   Click(f, "OK_Button")
               End Sub)

        Assert.Equal("CH3 設定", title)
        Dim s = Saved(6, 3)
        Assert.Equal(New Byte() {1, 0, 0}, s.inPolaflg)
        ' optReset_2 stores 2, which lights lblSRS3 (value plus one).
        Assert.Equal(2, s.resetNo)
        Assert.Equal(1, s.multiNo)
        Assert.Equal(0, s.outset(0).outPolaflg)
        Assert.Equal(1, s.outset(1).outPolaflg)
        Assert.Equal(-8388608, s.outset(0).rangeV)
        Assert.Equal(8388607, s.outset(1).rangeV)
        ' Index 2 is CH3, and it reports reverse after its A input was inverted.
        Assert.Equal(0, Direction(6, 2))
        Assert.Equal("-8388608", cc.lblSOFVS1.Text)
        Assert.Equal("8388607", cc.lblSOFVS2.Text)
        Assert.Equal(Color.Black, cc.lblSRS3.ForeColor)
        Quit(main)
    End Sub

    <Fact>
    Public Sub SettingsLastPerDeviceID()
        ClearRegistry(7)
        ClearRegistry(8)
        Dim main = Start(7)
        Answer(Sub() Panel(main, 2).btnSetting.PerformClick(),
               Sub(f)
                   CType(f, dlgSetting2).txtRangeV0.Text = "1234"
                   Click(f, "OK_Button")
               End Sub)
        Quit(main)

        ' Restarting with ID 7 reloads the saved minimum from the registry.
        main = Start(7)
        Assert.Equal("1234", Panel(main, 2).lblSOFVS1.Text)
        Quit(main)
        main = Start(8)
        ' ID 8 has nothing saved, so its panel shows the default of 0.
        Assert.Equal("0", Panel(main, 2).lblSOFVS1.Text)
        Quit(main)
    End Sub

    <Fact>
    Public Sub ClosesOnlyWhenStoppedAndConfirmed()
        Dim main = Start(9)
        Dim cc = Panel(main, 1)
        cc.optMeasStart.PerformClick()
        ' Closing while measuring shows a message box and leaves frmMain open.
        Answer(Sub() main.Close(), Box(DialogResult.OK))
        Assert.Equal("測定中です。" & vbCrLf & "停止してから終了して下さい", Boxes.Single())
        Assert.False(main.IsDisposed)

        cc.optMeasStop.PerformClick()
        ' Once measurement is stopped, the question appears instead, and No keeps the form open.
        Answer(Sub() main.Close(), Box(DialogResult.No))
        Assert.Equal("終了してもよろしいですか", Boxes.Single())
        Assert.False(main.IsDisposed)

        Quit(main)
        ' The device was closed: it opens again.
        Assert.Equal(0S, Driver("Device_Open", 9S))
        ' The open made by the test itself is closed again.
        Driver("Device_Close", 9S)
    End Sub

End Class
