Option Strict Off
Option Explicit On
Friend Class frmCounter
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The counter this window works on, set by frmMain before Show; it is also the index that the
	''' board's counter events carry.
	''' </summary>
	Public nCounter As Short

	' Set while the sources are loaded from the board, so their change handlers do not write back.
	Private InitMode As Boolean

	Private Sub frmCounter_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Text = frmMain.mnuCounters(nCounter).Text
		InitMode = True
		cmbClkSrc.SelectedIndex = bd.get_CounterClkSrc(nCounter)
		cmbIntSource.SelectedIndex = bd.get_CounterIntSource(nCounter)
		InitMode = False
	End Sub

	Private Sub frmCounter_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Closed from its title bar, or by the board closing, rather than by its menu item: clear the
		' tick, and a fresh window takes this one's place, as mnuCounters_Click does.
		If frmMain.mnuCounters(nCounter).Checked Then
			frmMain.mnuCounters(nCounter).Checked = False
			frmCounters(nCounter) = New frmCounter
		End If
	End Sub

	Private Sub cmbClkSrc_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbClkSrc.SelectedIndexChanged
		If Not InitMode Then bd.set_CounterClkSrc(nCounter, cmbClkSrc.SelectedIndex)
	End Sub

	Private Sub cmbIntSource_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbIntSource.SelectedIndexChanged
		If Not InitMode Then bd.set_CounterIntSource(nCounter, cmbIntSource.SelectedIndex)
	End Sub

	Private Sub txtPreload_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles txtPreload.Validating
		Dim NewVal As Integer
		On Error GoTo ErrorCatch
		NewVal = CType(txtPreload.Text, Integer)
		txtPreload.Text = VB6.Format(NewVal)
		bd.set_CounterPreloadVal(nCounter, NewVal)
		Exit Sub
' As with the bus and slot boxes, a value that is not a number becomes 0.
ErrorCatch:
		NewVal = 0
		Resume Next
	End Sub

	Private Sub cmdSoftIndex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSoftIndex.Click
		bd.CounterSoftIndex(nCounter)
	End Sub

	Public Sub FormUpdate()
		txtCount.Text = VB6.Format(bd.CounterReadLatch(nCounter))
	End Sub
End Class
