Imports System.Threading
Imports System.Windows.Forms
Imports S626Demo.Module1
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>One test for each of the program's jobs, through its own forms and menus.</summary>
Public Class ProgramTests

    <Fact>
    Public Sub MainWindowOpensTheBoardOrShowsTheError()
        ' Uses Run rather than WithBoard, because the bus and slot must be typed before the first
        ' attempt to open the board.
        Run(Sub()
                Dim main As S626Demo.frmMain = Forms.frmMain
                main.Show()
                Try
                    Assert.False(main.MnuTopAnalog.Enabled)
                    main.TxtPciBus.Text = "abc"
                    ' Validating a bus box that does not hold a number rewrites it as 0.
                    Leave(main.TxtPciBus)
                    Assert.Equal("0", main.TxtPciBus.Text)
                    main.TxtPciSlot.Text = "7"
                    Leave(main.TxtPciSlot)
                    main.ChkIsOpen.CheckState = CheckState.Checked
                    ' The test ticks the main timer before checking the open. With bus 0 and slot
                    ' 7, Open is cleared again, the DIO menu stays disabled and the error flags
                    ' show as eight-digit hex.
                    Tick(main.Timer1)
                    Assert.Equal(CheckState.Unchecked, main.ChkIsOpen.CheckState)
                    Assert.False(main.MnuTopDio.Enabled)
                    Assert.Equal("0x00000001", main.LblErrorFlags.Text)

                    main.TxtPciSlot.Text = "0"
                    Leave(main.TxtPciSlot)
                    main.ChkIsOpen.CheckState = CheckState.Checked
                    ' With slot 0 the open succeeds. The bus and slot boxes are rewritten to 1 and
                    ' 4, the flags clear and all four top menus are enabled.
                    Tick(main.Timer1)
                    Assert.Equal("1", main.TxtPciBus.Text)
                    Assert.Equal("4", main.TxtPciSlot.Text)
                    Assert.Equal("0x00000000", main.LblErrorFlags.Text)
                    Assert.True(main.MnuTopAnalog.Enabled And main.MnuTopDio.Enabled And main.MnuTopCounter.Enabled And main.MnuTopOther.Enabled)
                Finally
                    ' Closing disposes the default frmMain, so the next Forms.frmMain access in a
                    ' later test builds a fresh one.
                    main.Close()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub InterruptsEnabledWritesInterruptEnable()
        WithBoard(Sub(main)
                      main.ChkMasterIntEnable.CheckState = CheckState.Checked
                      ' Ticking the master interrupt box is expected to store 1 in the board's
                      ' interrupt enable.
                      Assert.Equal(1S, bd.InterruptEnable)
                  End Sub)
    End Sub

    <Fact>
    Public Sub AdcShowsTheAverageOfEachSlotUpToTheLast()
        WithBoard(Sub(main)
                      ' DAC channel 1 is set, and then slots 0 and 1 both convert ADC channel 1:
                      ' slot 0 on range index 0 (±10 V) and slot 1 on range index 1 (±5 V).
                      bd.set_DACSetpoint(1, 4096)
                      main.mnuADC.PerformClick()
                      Dim adc As S626Demo.frmADC = Forms.frmADC
                      adc.cmbPollListChan(0).SelectedIndex = 1
                      adc.cmbPollListChan(1).SelectedIndex = 1
                      adc.cmbPollListRange(1).SelectedIndex = 1
                      ' Checking optLast(1) makes slot 1 the end of the poll list, so the slots
                      ' from 2 up are left blank.
                      adc.optLast(1).Checked = True
                      Scroll(adc.ScrSampleCounts, 4)
                      adc.FormUpdate()
                      Assert.Equal("4", adc.LblSampleCounts.Text)
                      ' If all four samples read 16386, their Integer total is 65544, which is
                      ' above the Short limit, and 65544 / 4 gives 16386 back. 16386 / 32767 × 10
                      ' rounds to 5.00076 V.
                      Assert.Equal("16386", adc.txtADCResult(0).Text)
                      Assert.Equal("5.00076", adc.txtVolts(0).Text)
                      ' The same input on the ±5 V range reads full scale, 32767, which gives
                      ' exactly 5.00000 V.
                      Assert.Equal("32767", adc.txtADCResult(1).Text)
                      Assert.Equal("5.00000", adc.txtVolts(1).Text)
                      Assert.Equal("", adc.txtADCResult(2).Text)
                      Assert.Equal("", adc.txtVolts(2).Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub DacSliderAndZeroSetTheSetpoint()
        WithBoard(Sub(main)
                      ' The channel 2 slider writes its value as the setpoint. The Zero button for
                      ' the same channel sets the setpoint back to 0 and shows 0 V.
                      main.mnuDAC.PerformClick()
                      Dim dac As S626Demo.frmDAC = Forms.frmDAC
                      Scroll(dac.hscrDac(2), 4096)
                      Assert.Equal(4096S, bd.get_DACSetpoint(2))
                      Assert.Equal("5.00061", dac.txtVolts(2).Text)
                      dac.cmdZero(2).PerformClick()
                      Assert.Equal(0S, bd.get_DACSetpoint(2))
                      Assert.Equal("0.00000", dac.txtVolts(2).Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub TrimDacValueReadsBackForItsFunctionAndIsSaved()
        WithBoard(Sub(main)
                      main.MnuTrimDac.PerformClick()
                      Dim trim As S626Demo.frmTrimDac = Forms.frmTrimDac
                      Assert.Equal("0x00", trim.LblData(0).Text)
                      Scroll(trim.ScrData, 77)
                      ' Address 7 is expected to be named DAC0 gain, and the data bar reloads that
                      ' address's own value, 0, instead of keeping the 77 set for address 0.
                      Scroll(trim.ScrAdrs, 7)
                      Assert.Equal("DAC0 gain", trim.LblFunction.Text)
                      Assert.Equal(0, trim.ScrData.Value)
                      Assert.Equal("0x00", trim.LblData(0).Text)
                      Scroll(trim.ScrAdrs, 0)
                      ' Back at address 0 the 77 returns, shown as 0x4D in hex and as decimal
                      ' padded to three places.
                      Assert.Equal(77, trim.ScrData.Value)
                      Assert.Equal("0x4D", trim.LblData(0).Text)
                      Assert.Equal(" 77", trim.LblData(1).Text)
                      trim.BtnWrite.PerformClick()
                      ' After the write, the test expects address 0's value at EEPROM location 64.
                      Assert.Equal(77S, bd.get_EEPROM(64))
                  End Sub)
    End Sub

    <Fact>
    Public Sub OutputShowsOnItsInput()
        WithBoard(Sub(main)
                      main.mnuDOut.PerformClick()
                      main.mnuDIn.PerformClick()
                      ' Setting output 9 and refreshing the input window should show input 9 high,
                      ' with its neighbour 8 still low.
                      Forms.frmDout.chkDOut(9).CheckState = CheckState.Checked
                      Forms.frmDin.FormUpdate()
                      Assert.Equal(CheckState.Checked, Forms.frmDin.chkDIN(9).CheckState)
                      Assert.Equal(CheckState.Unchecked, Forms.frmDin.chkDIN(8).CheckState)
                  End Sub)
    End Sub

    <Fact>
    Public Sub EdgeOfTheSelectedKindIsCapturedAndLogged()
        WithBoard(Sub(main)
                      main.ChkMasterIntEnable.CheckState = CheckState.Checked
                      ' Every window is opened before any output changes, so the events window
                      ' already exists when the edge arrives.
                      main.mnuDioCapEn.PerformClick()
                      main.mnuEdgSelection.PerformClick()
                      main.mnuDioIntEn.PerformClick()
                      main.mnuCapEdgesStatus.PerformClick()
                      main.mnuDioIntEvents.PerformClick()
                      main.mnuDOut.PerformClick()
                      For Each chan As Short In New Short() {3, 4}
                          Forms.frmDioCapEn.chkEdg(chan).CheckState = CheckState.Checked
                          Forms.frmDioIntEn.chkEdg(chan).CheckState = CheckState.Checked
                      Next
                      ' Channel 3 waits for a rising edge, channel 4 for a falling one.
                      Forms.frmEdgSelection.chkEdg(4).CheckState = CheckState.Checked
                      ' Both outputs go high, and only channel 3 matches its selected edge. Its
                      ' capture box is checked, channel 4's stays clear, and the events window
                      ' names 3.
                      Forms.frmDout.chkDOut(3).CheckState = CheckState.Checked
                      Forms.frmDout.chkDOut(4).CheckState = CheckState.Checked
                      Forms.frmCapEdgesStatus.FormUpdate()
                      Assert.Equal(CheckState.Checked, Forms.frmCapEdgesStatus.chkDIN(3).CheckState)
                      Assert.Equal(CheckState.Unchecked, Forms.frmCapEdgesStatus.chkDIN(4).CheckState)
                      Assert.Equal("3", Forms.frmDioInterrupt.LblLastDioCaptured.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub SpecialFunctionSetsDioMode()
        WithBoard(Sub(main)
                      main.MnuDioFunction.PerformClick()
                      Forms.frmDioFunction.ChkDio(2).CheckState = CheckState.Checked
                      Assert.Equal(1S, bd.get_DIOMode(2))
                  End Sub)
    End Sub

    <Fact>
    Public Sub CounterShowsIndexAndOverflowInterruptsAndItsCount()
        WithBoard(Sub(main)
                      main.ChkMasterIntEnable.CheckState = CheckState.Checked
                      main.mnuCounters(1).PerformClick()
                      ' The menu click shows frmCounters(1), whose Load takes its title, 1 A, from
                      ' the menu item's text.
                      Dim counter As S626Demo.frmCounter = frmCounters(1)
                      Assert.Equal("1 A", counter.Text)
                      ' CntrIntCount lives in Module1, so the test checks increases from its
                      ' current value rather than from zero.
                      Dim before As Integer = CntrIntCount(1)
                      counter.cmbIntSource.SelectedIndex = 2
                      counter.txtPreload.Text = "1234"
                      Leave(counter.txtPreload)
                      ' With interrupt source 2 set, a soft index is expected to tick the index
                      ' interrupt box, add one interrupt and load the 1234 preload into the count.
                      counter.cmdSoftIndex.PerformClick()
                      Assert.Equal(CheckState.Checked, counter.chkIndexInterrupt.CheckState)
                      Assert.Equal((before + 1).ToString(), counter.txtNoOfInterrupts.Text)
                      counter.FormUpdate()
                      Assert.Equal("1234", counter.txtCount.Text)

                      ' Timer-clocked from just under the top, the counter overflows at once.
                      counter.cmbClkSrc.SelectedIndex = 1
                      counter.cmbIntSource.SelectedIndex = 1
                      ' With clock source 1 and interrupt source 1, this preload is expected to
                      ' bring an overflow interrupt, which puts the count two above the starting
                      ' value.
                      counter.txtPreload.Text = "16777214"
                      Leave(counter.txtPreload)
                      counter.cmdSoftIndex.PerformClick()
                      counter.FormUpdate()
                      Assert.Equal(CheckState.Checked, counter.chkOverflowInterrupt.CheckState)
                      Assert.Equal((before + 2).ToString(), counter.txtNoOfInterrupts.Text)

                      ' Closing the board closes the window; once it is open again, the menu shows a new one.
                      main.ChkIsOpen.CheckState = CheckState.Unchecked
                      ' Unchecking Open closes the counter window while its menu item is still
                      ' ticked, so frmCounter_FormClosed stores a new frmCounter in
                      ' frmCounters(1). The next menu click shows that new instance.
                      main.ChkIsOpen.CheckState = CheckState.Checked
                      main.mnuCounters(1).PerformClick()
                      Assert.False(frmCounters(1).IsDisposed)
                      Assert.True(frmCounters(1).Visible)
                  End Sub)
    End Sub

    <Fact>
    Public Sub WatchdogTimesOutUnlessCleared()
        WithBoard(Sub(main)
                      main.mnuWatchDog.PerformClick()
                      Dim dog As S626Demo.frmWatchdog = Forms.frmWatchdog
                      ' Period 2 is chosen before enabling. Two 600 ms waits split by a clear are
                      ' expected not to time out.
                      dog.optPeriod(2).Checked = True
                      dog.chkEnable.CheckState = CheckState.Checked
                      Thread.Sleep(600)
                      dog.cmdWatchdogClear.PerformClick()
                      Thread.Sleep(600)
                      dog.FormUpdate()
                      Assert.Equal(CheckState.Unchecked, dog.chkTimedOut.CheckState)
                      ' Period 0 is expected to expire within 200 ms when no clear is sent.
                      dog.optPeriod(0).Checked = True
                      Thread.Sleep(200)
                      dog.FormUpdate()
                      Assert.Equal(CheckState.Checked, dog.chkTimedOut.CheckState)
                      dog.cmdWatchdogClear.PerformClick()
                      ' After a clear, one main timer tick is expected to refresh the timed-out
                      ' box to Unchecked, with no FormUpdate call here.
                      Tick(main.Timer1)
                      Assert.Equal(CheckState.Unchecked, dog.chkTimedOut.CheckState)
                  End Sub)
    End Sub

    <Fact>
    Public Sub BatteryBoxesShowAndWriteTheFlags()
        WithBoard(Sub(main)
                      ' ChargeEnable is set before the window loads, so Load must show it, and
                      ' InitMode keeps that load from writing either box back.
                      bd.ChargeEnable = True
                      main.MnuBattery.PerformClick()
                      Dim battery As S626Demo.frmBattery = Forms.frmBattery
                      Assert.Equal(CheckState.Checked, battery.chkCharge.CheckState)
                      Assert.Equal(CheckState.Unchecked, battery.chkBackup.CheckState)
                      battery.chkBackup.CheckState = CheckState.Checked
                      battery.chkCharge.CheckState = CheckState.Unchecked
                      Assert.True(bd.BackupEnable)
                      Assert.False(bd.ChargeEnable)
                  End Sub)
    End Sub

    <Fact>
    Public Sub EepromStoresAboveTheIdentityBytesOnly()
        WithBoard(Sub(main)
                      main.MnuEeprom.PerformClick()
                      Dim eeprom As S626Demo.frmEeprom = Forms.frmEeprom
                      ' Address 0 holds 0x26, which is 38, shown in hex and as three-wide decimal.
                      Assert.Equal("0x26", eeprom.LblData(0).Text)
                      Assert.Equal(" 38", eeprom.LblData(1).Text)
                      Scroll(eeprom.ScrAdrs, 2)
                      Assert.False(eeprom.BtnWrite.Enabled)
                      Scroll(eeprom.ScrAdrs, &H70)
                      Scroll(eeprom.ScrData, 99)
                      eeprom.BtnWrite.PerformClick()
                      ' Moving to 0x71 shows a different byte, and moving back reloads 99, so the
                      ' write reached the board and not only the scroll bar.
                      Scroll(eeprom.ScrAdrs, &H71)
                      Assert.Equal("0x00", eeprom.LblData(0).Text)
                      Scroll(eeprom.ScrAdrs, &H70)
                      Assert.Equal(99, eeprom.ScrData.Value)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ExitTurnsInterruptsOffClosesTheBoardAndTheWindows()
        WithBoard(Sub(main)
                      main.ChkMasterIntEnable.CheckState = CheckState.Checked
                      main.mnuDAC.PerformClick()
                      Dim dac As S626Demo.frmDAC = Forms.frmDAC
                      ' Exit is expected to dispose the main window and its DAC child, clear
                      ' interrupt enable and close the board. WithBoard then skips its own Close
                      ' because main is already disposed.
                      main.mnuMainMenuExit.PerformClick()
                      Assert.True(main.IsDisposed)
                      Assert.True(dac.IsDisposed)
                      Assert.Equal(0S, bd.InterruptEnable)
                      Assert.False(bd.BoardOpen)
                  End Sub)
    End Sub
End Class
