' Main window of a demo for the S626 ActiveX control: a check box opens or closes the board, and
' menu items open child forms for each function. Each menu item's Checked flag records whether its
' child form is open. ChildProc sets that flag, while ChildClose and the timer read it to decide
' which forms to close or refresh. A 50 ms timer polls the open forms and the error flags. Control
' events update per-channel interrupt arrays and any open counter forms.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmMain
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' While True, change handlers skip writing to the board. Code that sets check boxes or text
    ''' boxes itself wraps the change in InitMode so the change events it raises do not feed back.
    ''' </summary>
    Dim InitMode As Boolean

    ''' <summary>
    ''' Closes only the child forms whose menu item is checked; the loop bound 5 matches the six
    ''' counter forms created in frmMain_Load.
    ''' </summary>
    Private Sub CloseAllForms()
        Dim i As Short
        ChildClose(mnuADC, frmADC)
        ChildClose(MnuBattery, frmBattery)
        ChildClose(mnuCapEdgesStatus, frmCapEdgesStatus)
        ChildClose(mnuDAC, frmDAC)
        ChildClose(mnuDIn, frmDin)
        ChildClose(mnuDioCapEn, frmDioCapEn)
        ChildClose(MnuDioFunction, frmDioFunction)
        ChildClose(mnuDioIntEn, frmDioIntEn)
        ChildClose(mnuDioIntEvents, frmDioInterrupt)
        ChildClose(mnuDOut, frmDout)
        ChildClose(mnuEdgSelection, frmEdgSelection)
        ChildClose(MnuEeprom, frmEeprom)
        ChildClose(MnuTrimDac, frmTrimDac)
        ChildClose(mnuWatchDog, frmWatchdog)
        For i = 0 To 5
            ChildClose(mnuCounters(i), frmCounters(i))
        Next i
    End Sub

    Public Sub MenusEnable(ByVal Enable As Boolean)
        MnuTopAnalog.Enabled = Enable
        MnuTopCounter.Enabled = Enable
        MnuTopDio.Enabled = Enable
        MnuTopOther.Enabled = Enable
        ' Disabling the menus also closes every open child, so no form is left polling the board
        ' once it is closed.
        If Enable = False Then CloseAllForms()
    End Sub

    ''' <summary>
    ''' m.Checked is the only record of whether f is open, so an unchecked item is taken to mean its
    ''' form is not showing.
    ''' </summary>
    Private Sub ChildClose(ByRef m As System.Windows.Forms.ToolStripMenuItem, ByVal f As System.Windows.Forms.Form)
        If m.Checked Then f.Close()
    End Sub

    Private Sub ChildProc(ByRef m As System.Windows.Forms.ToolStripMenuItem, ByRef f As System.Windows.Forms.Form)
        ' The flag is toggled first and then decides the action, so the first click shows the form
        ' and the next click closes it.
        m.Checked = Not m.Checked
        If m.Checked = True Then
            f.Show()
        Else
            f.Close()
        End If
    End Sub

    Private Sub ChkMasterIntEnable_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkMasterIntEnable.CheckStateChanged
        ' CheckState is assigned as a number: Unchecked gives 0 and Checked gives 1.
        If Not InitMode Then bd.InterruptEnable = ChkMasterIntEnable.CheckState
    End Sub

    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        bd = S626
        ' Stays -1 until the first DIOEdgeCapture event stores a channel number.
        DioCaptureChan = -1
        ' The menus start disabled because the board is not yet open.
        MenusEnable(False)
        Me.Show()
        InitMode = True
        ' Converting True to Short gives -1, and And 1 turns it into 1 (Checked); False stays 0
        ' (Unchecked). InitMode is set beforehand so that this assignment does not write BoardOpen
        ' back.
        ChkIsOpen.CheckState = CType(bd.BoardOpen, Short) And 1
        TxtPciBus.Text = VB6.Format(bd.PCIBus)
        TxtPciSlot.Text = VB6.Format(bd.PCISlot)
        InitMode = False

        ' With a 50 ms interval, Timer1_Tick runs about 20 times a second.
        Timer1.Interval = 50
        Timer1.Enabled = True

        ' Slots 0 to 5 line up with mnuCounters(0..5). mnuCounters_Click replaces a slot with a
        ' new instance after closing it, because a closed modeless form cannot be shown again.
        frmCounters(0) = New frmCounter
        frmCounters(1) = New frmCounter
        frmCounters(2) = New frmCounter
        frmCounters(3) = New frmCounter
        frmCounters(4) = New frmCounter
        frmCounters(5) = New frmCounter
    End Sub

    Private Sub frmMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Interrupts are turned off and the board is closed before the child forms go, so no
        ' further events arrive while they close.
        bd.InterruptEnable = 0
        bd.BoardOpen = False
        CloseAllForms()
    End Sub

    Public Sub MnuBattery_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuBattery.Click
        ChildProc(MnuBattery, frmBattery)
    End Sub

    Public Sub mnuCounters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCounters.Click
        Dim Index As Short = mnuCounters.GetIndex(eventSender)
        mnuCounters(Index).Checked = Not mnuCounters(Index).Checked
        If mnuCounters(Index).Checked = False Then
            frmCounters(Index).Close()
            frmCounters(Index) = New frmCounter
        Else
            ' nCounter is set before Show, so the form knows its channel before it first displays.
            frmCounters(Index).nCounter = Index
            frmCounters(Index).Show()
        End If
    End Sub

    Public Sub mnuADC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuADC.Click
        ChildProc(mnuADC, frmADC)
    End Sub

    Public Sub mnuCapEdgesStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCapEdgesStatus.Click
        ChildProc(mnuCapEdgesStatus, frmCapEdgesStatus)
    End Sub

    Public Sub mnuDAC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDAC.Click
        ChildProc(mnuDAC, frmDAC)
    End Sub

    Public Sub mnuDIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDIn.Click
        ChildProc(mnuDIn, frmDin)
    End Sub

    Public Sub MnuDioFunction_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuDioFunction.Click
        ChildProc(MnuDioFunction, frmDioFunction)
    End Sub

    Public Sub mnuDioIntEn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDioIntEn.Click
        ChildProc(mnuDioIntEn, frmDioIntEn)
    End Sub

    Public Sub mnuDioIntEvents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDioIntEvents.Click
        ChildProc(mnuDioIntEvents, frmDioInterrupt)
    End Sub

    Public Sub mnuDOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDOut.Click
        ChildProc(mnuDOut, frmDout)
    End Sub

    Public Sub mnuDioCapEn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDioCapEn.Click
        ChildProc(mnuDioCapEn, frmDioCapEn)
    End Sub

    Public Sub mnuEdgSelection_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEdgSelection.Click
        ChildProc(mnuEdgSelection, frmEdgSelection)
    End Sub

    Public Sub MnuEeprom_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuEeprom.Click
        ChildProc(MnuEeprom, frmEeprom)
    End Sub

    Public Sub mnuMainMenuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMenuExit.Click
        Me.Close()
    End Sub

    Public Sub MnuTrimDac_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuTrimDac.Click
        ChildProc(MnuTrimDac, frmTrimDac)
    End Sub

    Public Sub mnuWatchDog_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWatchDog.Click
        ChildProc(mnuWatchDog, frmWatchdog)
    End Sub

    Private Sub ChkIsOpen_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkIsOpen.CheckStateChanged
        If Not InitMode Then
            ' InitMode is set so that the CheckState changes below, which re-enter this handler,
            ' do not write to the board again.
            InitMode = True
            ' BoardOpen is read back after being written. If the open fails, the read gives False
            ' and the else branch unchecks the box.
            bd.BoardOpen = (ChkIsOpen.CheckState <> 0)
            If bd.BoardOpen Then
                TxtPciBus.Text = VB6.Format(bd.PCIBus)
                TxtPciSlot.Text = VB6.Format(bd.PCISlot)
            Else
                If ChkIsOpen.CheckState <> 0 Then ChkIsOpen.CheckState = 0
                ' InitMode is True here, so the master interrupt handler does not write
                ' InterruptEnable for this change.
                ChkMasterIntEnable.CheckState = 0
            End If
            ChkMasterIntEnable.Enabled = bd.BoardOpen
            InitMode = False
        End If
        ' These lines sit outside the InitMode guard, so menus and PCI text boxes follow BoardOpen
        ' on every state change, including the one in frmMain_Load. The bus and slot can only be
        ' edited while the board is closed.
        MenusEnable(bd.BoardOpen)
        TxtPciBus.Enabled = Not bd.BoardOpen
        TxtPciSlot.Enabled = Not bd.BoardOpen
    End Sub

    Private Sub TxtPciBus_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles TxtPciBus.Validating
        ' Cancel is never changed, so validation never holds focus in the text box.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim NewVal As Short
        On Error GoTo ErrorCatch
        If Not InitMode Then
            ' If the conversion fails, for example with "abc", ErrorCatch sets NewVal to 0 and
            ' Resume Next continues on the following line. The box then shows "0" and PCIBus is
            ' set to 0.
            NewVal = CType(TxtPciBus.Text, Short)
            '!!! Note that the range checking is not done here. The possible range
            ' of values of the bus NO. is different on different hosts and not known
            ' until runtime. So, we rely on the OCX to range-check properly...
            TxtPciBus.Text = VB6.Format(NewVal)
            bd.PCIBus = NewVal
        End If
        GoTo EventExitSub
ErrorCatch:
        ' An error raised by the PCIBus assignment also lands here; Resume Next then continues
        ' after that line, at End If.
        NewVal = 0
        Resume Next
EventExitSub:
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub TxtPciSlot_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles TxtPciSlot.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim NewVal As Short
        On Error GoTo ErrorCatch
        If Not InitMode Then
            ' Handled the same way as TxtPciBus_Validating: text that is not a number becomes 0 in
            ' both the box and PCISlot.
            NewVal = CType(TxtPciSlot.Text, Short)
            '!!! Note that the range checking is not done here. The possible range
            ' of values of the slot NO. is different on different hosts and not known
            ' until runtime. So, we rely on the OCX to range-check properly...
            TxtPciSlot.Text = VB6.Format(NewVal)
            bd.PCISlot = NewVal
        End If
        GoTo EventExitSub
ErrorCatch:
        NewVal = 0
        Resume Next
EventExitSub:
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub S626_DIOEdgeCapture(ByVal eventSender As System.Object, ByVal eventArgs As AxS626Lib._DS626Events_DIOEdgeCaptureEvent) Handles S626.DIOEdgeCapture
        ' The channel is stored even when the interrupt form is closed.
        DioCaptureChan = eventArgs.chan
        If mnuDioIntEvents.Checked Then
            frmDioInterrupt.LblLastDioCaptured.Text = VB6.Format(DioCaptureChan)
        End If
    End Sub

    Private Sub S626_IndexCapture(ByVal eventSender As System.Object, ByVal eventArgs As AxS626Lib._DS626Events_IndexCaptureEvent) Handles S626.IndexCapture
        ' eventArgs.chan is used directly as an index into the counter arrays and menu items. The
        ' flags stay True and the count keeps growing until code elsewhere resets them.
        CntrIntIndex(eventArgs.chan) = True
        CntrIntCount(eventArgs.chan) = CntrIntCount(eventArgs.chan) + 1
        ' Only an open counter form is updated; the arrays keep the latest state for when it is
        ' next shown.
        If mnuCounters(eventArgs.chan).Checked Then
            With frmCounters(eventArgs.chan)
                .chkIndexInterrupt.CheckState = CType(CntrIntIndex(eventArgs.chan), Short) And 1
                .txtNoOfInterrupts.Text = VB6.Format(CntrIntCount(eventArgs.chan))
            End With
        End If
    End Sub

    Private Sub S626_OverflowCapture(ByVal eventSender As System.Object, ByVal eventArgs As AxS626Lib._DS626Events_OverflowCaptureEvent) Handles S626.OverflowCapture
        CntrIntOver(eventArgs.chan) = True
        ' Index and overflow events add to the same per-channel count, so txtNoOfInterrupts is
        ' their total.
        CntrIntCount(eventArgs.chan) = CntrIntCount(eventArgs.chan) + 1
        If mnuCounters(eventArgs.chan).Checked Then
            With frmCounters(eventArgs.chan)
                .chkOverflowInterrupt.CheckState = CType(CntrIntOver(eventArgs.chan), Short) And 1
                .txtNoOfInterrupts.Text = VB6.Format(CntrIntCount(eventArgs.chan))
            End With
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Dim Flags As Integer
        Dim i As Short
        For i = 0 To 5
            ' Only forms whose menu item is checked get FormUpdate, so closed forms are never
            ' polled.
            If mnuCounters(i).Checked Then frmCounters(i).FormUpdate()
        Next i
        If mnuDIn.Checked Then frmDin.FormUpdate()
        If mnuADC.Checked Then frmADC.FormUpdate()
        If mnuWatchDog.Checked Then frmWatchdog.FormUpdate()
        If mnuCapEdgesStatus.Checked Then frmCapEdgesStatus.FormUpdate()
        ' The value is shown through StrHex with width 8, in black when it is 0 and in red when
        ' any flag is set.
        Flags = bd.GetErrors()
        LblErrorFlags.Text = StrHex(Flags, 8)
        LblErrorFlags.ForeColor = VB.IIf(Flags = 0, System.Drawing.Color.Black, System.Drawing.Color.Red)
    End Sub

End Class
