' Shows bd's 48 digital output channels as a checkbox array and writes each user toggle back to
' bd, while FormUpdate reloads every box from bd with InitMode set so those reloads are not
' written back.
Option Explicit On
Friend Class frmDout
	
	Dim InitMode As Boolean
	
	Private Sub frmDout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		FormUpdate()
	End Sub

	Private Sub frmDout_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		frmMain.mnuDOut.Checked = False ' update main form checkbox
	End Sub

	Private Sub chkDOut_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDOut.CheckStateChanged
		Dim index As Short = chkDOut.GetIndex(eventSender)
		' An unchecked box writes 0 and a checked box writes 1 to the channel whose number matches
		' the checkbox index.
		If Not InitMode Then bd.set_DIOWriteChan(index, CShort(chkDOut(index).CheckState))
	End Sub
	
	Public Sub FormUpdate()		
		Dim i As Short
		
		InitMode = True ' ignore checkbox changes while initializing the form
		For i = 0 To 47
			chkDOut(i).CheckState = bd.get_DIOWriteChan(i)
		Next i
		InitMode = False
	End Sub
	
End Class
