' Shows the edge setting of DIO channels 0 to 39 from bd as check boxes and writes user changes
' back, with InitMode keeping a refresh from writing values back.
Option Strict Off
Option Explicit On
Friend Class frmEdgSelection

	Private InitMode As Boolean
	
	Private Sub frmEdgSelection_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	
		FormUpdate()
		
	End Sub
	
	Private Sub frmEdgSelection_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		' Clears the main menu's check mark so it shows the form is closed.
		frmMain.mnuEdgSelection.Checked = False
			
	End Sub
	
	Public Sub FormUpdate()
		Dim chan As Short

		' While set, the change handler skips writing to bd.
		InitMode = True
		For chan = 0 To 39
		  ' CShort(True) is -1, so negating gives 1 (Checked), and False gives 0 (Unchecked).
		  chkEdg(chan).CheckState = -CShort(bd.get_DIOChanEdge(chan))
		Next chan
		InitMode = False
		
	End Sub
	
	Private Sub chkEdg_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkEdg.CheckStateChanged
		Dim Index As Short = chkEdg.GetIndex(eventSender)

		If Not InitMode Then
        ' Sends the numeric CheckState, Checked as 1 and Unchecked as 0.
        bd.set_DIOChanEdge(Index, chkEdg(Index).CheckState)
        End If
		
	End Sub
	
End Class
