' Mirrors the board's watchdog settings in controls and writes user changes straight back to bd:
' the check box enables it, the option button index sets its period and the clear button resets
' it. FormUpdate refreshes the timed-out box on each call.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Friend Class frmWatchdog
	Inherits System.Windows.Forms.Form
	
    Private Sub chkEnable_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkEnable.CheckStateChanged
        bd.WatchdogEnable = chkEnable.CheckState
	End Sub
	
    Private Sub cmdWatchdogClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWatchdogClear.Click
        bd.WatchdogReset()
	End Sub
	
    Private Sub frmWatchdog_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.mnuWatchDog.Checked = False
	End Sub
	
	Private Sub optPeriod_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPeriod.CheckedChanged
		' CheckedChanged also fires for the button being cleared, so only the newly checked one
		' writes its array index as the period.
		If eventSender.Checked Then
            Dim Index As Short = optPeriod.GetIndex(eventSender)
            bd.WatchdogPeriod = Index
		End If
	End Sub
	
	''' <summary>
	''' Added as the Load handler by the constructor: the check box and the period buttons show the
	''' board's watchdog settings.
	''' </summary>
	Private Sub frmWatchdog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' CInt turns True into -1, and Abs makes that 1, which is CheckState.Checked.
		chkEnable.CheckState = Math.Abs(CInt(bd.WatchdogEnable))
		optPeriod(bd.WatchdogPeriod).Checked = True
	End Sub
	
	Public Sub FormUpdate()
        chkTimedOut.CheckState = Math.Abs(CInt(bd.WatchdogTimedOut))
	End Sub
End Class
