Option Strict Off
Option Explicit On

Friend Class frmCapEdgesStatus
	Inherits System.Windows.Forms.Form
	
	' ------------------------------------------------------------------
	'  This form is used to monitor the current state of the
	'  edge-detection capture flags.
	' ------------------------------------------------------------------
	
	Private InitMode As Boolean
	
	Private Sub frmCapEdgesStatus_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'--------------------------------------------------------------------------
		' Description:  Form Load Callback
		' Parameters:   n/a
		' Returns:      n/a
		' ------------------------------------------------------------------------
		FormUpdate()
	End Sub
	
	Private Sub frmCapEdgesStatus_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		'------------------------------------------------------------------------
		' Description:  Form Close Callback
		' Parameters:   n/a
		' Returns:      n/a
		' ------------------------------------------------------------------------
		frmMain.mnuCapEdgesStatus.Checked = False
	End Sub
	
	Public Sub FormUpdate()
		'------------------------------------------------------------------------
		' Description:  Refreshes the capture flag check boxes.
		' Parameters:   n/a
		' Returns:      n/a
		' ------------------------------------------------------------------------
		Dim i As Short

		InitMode = True

		' Each array index equals the channel number set by SetIndex, 0 to 39, so the boxes and
		' channels stay matched.
		For i = 0 To 39
			' Only bit 0 of each status is kept, so a box becomes Unchecked (0) or Checked (1),
			' never the Indeterminate state it starts in.
			chkDIN(i).CheckState = bd.get_DIOChanCapStatus(i) And 1
		Next i

		InitMode = False
	End Sub
End Class
