' Shows one checkbox per channel, 0 to 39, mirroring the capture-enable flags read through bd and
' writing each user toggle back, while FormUpdate's refresh is kept from echoing writes.
Option Strict Off
Option Explicit On

Friend Class frmDioCapEn
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' True only while FormUpdate sets the checkboxes, so the change handler skips writing back.
	''' </summary>
	Private InitMode As Boolean
	
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = frmMain
		frmMain.Show
	End Sub
	
	Private Sub frmDioCapEn_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		FormUpdate()
	End Sub
	
	Private Sub frmDioCapEn_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Keeps the main menu's check mark in step with this window being closed.
		frmMain.mnuDioCapEn.Checked = False
	End Sub
	
	Private Sub chkEdg_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkEdg.CheckStateChanged
		Dim Index As Short = chkEdg.GetIndex(eventSender)
		' Any state other than Unchecked, including Indeterminate, counts as enabled.
		If Not InitMode Then bd.set_DIOChanCapEnable(Index, (chkEdg(Index).CheckState <> System.Windows.Forms.CheckState.Unchecked))
		
	End Sub
	
	
	Public Sub FormUpdate()
		
		InitMode = True
		' Update checkboxes from interface object.
		Dim i As Short
		For i = 0 To 39
			' Masking with 1 keeps only the low bit, giving 0 (Unchecked) or 1 (Checked).
			chkEdg(i).CheckState = bd.get_DIOChanCapEnable(i) And 1
		Next 
		InitMode = False
	End Sub
End Class
