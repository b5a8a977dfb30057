<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmADC
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents ScrSampleCounts As System.Windows.Forms.HScrollBar
	Public WithEvents LblSampleCounts As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _txtVolts_15 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_14 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_13 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_12 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_11 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_10 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_9 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_8 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_7 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtVolts_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_15 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_14 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_13 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_12 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_11 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_10 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_9 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_8 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_7 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_6 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_5 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_4 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtADCResult_0 As System.Windows.Forms.TextBox
	Public WithEvents _cmbPollListRange_15 As System.Windows.Forms.ComboBox
	Public WithEvents _cmbPollListChan_15 As System.Windows.Forms.ComboBox
	Public WithEvents _optLast_15 As System.Windows.Forms.RadioButton
	Public WithEvents _optLast_14 As System.Windows.Forms.RadioButton
	Public WithEvents _optLast_13 As System.Windows.Forms.RadioButton
	Public WithEvents _optLast_12 As System.Windows.Forms.RadioButton
	Public WithEvents _optLast_11 As System.Windows.Forms.RadioButton
	Public WithEvents _optLast_10 As System.Windows.Forms.RadioButton
	Public WithEvents _optLast_9 As System.Windows.Forms.RadioButton

	''' <summary>
	''' Only bit 7 is set (&amp;H80 = 128). The S suffix types the literal as Short, and it widens
	''' to Integer without change.
	''' </summary>
	Const EOPL As Integer = &H80S

	Private InitMode As Boolean

	''' <summary>
	''' Short matches the 0 to 15 slot indices used by the arrays below.
	''' </summary>
	Dim LastSlot As Short ' Initialize last poll list slot number
	''' <summary>
	''' A VB array bound is the upper index, so (15) gives 16 elements, indices 0 to 15, one for
	''' each poll-list slot.
	''' </summary>
	Dim ADCData(15) As Short ' ADC readings stored here
	''' <summary>
	''' Integer rather than Short, so a slot can hold totals beyond the Short range of ADCData. For
	''' example, 2 × 20000 = 40000, which exceeds 32767.
	''' </summary>
	Dim AccData(15) As Integer ' one number for each slot
	Dim AvgCounts As Short ' user selected number of samples to average

#Region "Windows Code"
	''' <summary>
	''' The debugger steps over this designer-maintained constructor.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		' Setting MdiParent throws ArgumentException unless frmMain is an MDI container. This step
		' runs after InitializeComponent so that the controls already exist.
		Me.MdiParent = My.Forms.frmMain
		' Showing the default frmMain instance makes sure the parent window is visible, so this
		' child has somewhere to appear.
		My.Forms.frmMain.Show()

	End Sub

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		' components stays Nothing when no designer component needed a container. When Disposing
		' is False, the call comes from the finalizer, and managed objects must not be touched.
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		' The base class must always run last, whichever branch was taken, so the form's own
		' handles are released.
		MyBase.Dispose(Disposing)
	End Sub
#End Region

End Class
