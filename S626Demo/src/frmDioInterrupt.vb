Option Strict Off
Option Explicit On
Friend Class frmDioInterrupt
	Inherits System.Windows.Forms.Form

	Private Sub frmDioInterrupt_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' DioCaptureChan stays -1 until the first edge capture event, and then nothing is shown.
		If DioCaptureChan <> -1 Then LblLastDioCaptured.Text = VB6.Format(DioCaptureChan)
	End Sub

	Private Sub frmDioInterrupt_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		frmMain.mnuDioIntEvents.Checked = False
	End Sub
End Class
