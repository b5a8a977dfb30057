Option Strict Off
Option Explicit On
''' <summary>
''' Shows the board's battery backup and charge flags as two check boxes, and writes each box back
''' to the board when the user changes it.
''' </summary>
Friend Class frmBattery
	Inherits System.Windows.Forms.Form

	' Set while the boxes are loaded from the board, so their change handlers do not write back.
	Private InitMode As Boolean

	Private Sub frmBattery_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		InitMode = True
		' In VB, CInt of True is -1, so Abs is needed to reach CheckState.Checked (1). False gives
		' 0, which is Unchecked.
		chkBackup.CheckState = Math.Abs(CInt(bd.BackupEnable))
		chkCharge.CheckState = Math.Abs(CInt(bd.ChargeEnable))
		InitMode = False
	End Sub

	Private Sub frmBattery_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		frmMain.MnuBattery.Checked = False
	End Sub

	Private Sub chkBackup_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackup.CheckStateChanged
		' Any state other than Unchecked counts as enabled, so an Indeterminate box would also
		' write True.
		If Not InitMode Then bd.BackupEnable = (chkBackup.CheckState <> 0)
	End Sub

	Private Sub chkCharge_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCharge.CheckStateChanged
		If Not InitMode Then bd.ChargeEnable = (chkCharge.CheckState <> 0)
	End Sub
End Class
