' Mirrors 48 digital input channels into checkboxes, refreshing them on load through FormUpdate
' and unchecking the main form's menu entry when closed.
Partial Friend Class frmDin

	Private Sub frmDin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		FormUpdate()
	End Sub


	Private Sub frmDin_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		frmMain.mnuDIn.Checked = False
	End Sub

	Public Sub FormUpdate()
		Dim ChanNum As Short

		For ChanNum = 0 To 47
			' Each channel's read value becomes the CheckState directly, so 0 shows Unchecked and
			' 1 Checked.
			chkDIN(ChanNum).CheckState = bd.get_DIOReadChan(ChanNum)
		Next ChanNum

	End Sub

End Class
