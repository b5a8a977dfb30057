' Mirrors the board's ADC poll list in per-slot channel and range combos plus a radio set marking
' the last slot, then runs conversions and shows averaged results. Load fills the combos from bd,
' with InitMode set so the radio handler leaves LastSlot alone, and takes the averaging count from
' the scroll bar. FormUpdate relies on that setup: it writes every slot back to bd, flags LastSlot
' with EOPL, runs the list AvgCounts times into AccData, and prints each average raw and in volts.
' LastSlot and AvgCounts are shared between the handlers and FormUpdate.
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
	''' Only bit 7 is set (&amp;H80 = 128).
	''' </summary>
	Const EOPL As Integer = &H80

	''' <summary>
	''' True only while Load fills the controls, so checking the radio there does not reach LastSlot
	''' through optLast_CheckedChanged.
	''' </summary>
	Private InitMode As Boolean

	Dim LastSlot As Short ' Initialize last poll list slot number
	''' <summary>
	''' Sixteen entries, indexes 0 to 15; FormUpdate passes the first one to bd on each run and then
	''' reads one reading per slot from it.
	''' </summary>
	Dim ADCData(15) As Short ' ADC readings stored here
	''' <summary>
	''' Integer, not Short, so summing many readings near ±32767 does not overflow before the
	''' division.
	''' </summary>
	Dim AccData(15) As Integer ' one number for each slot
	Dim AvgCounts As Short ' user selected number of samples to average

#Region "Windows Code"
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		' Opening this form also makes frmMain its MDI container and shows it.
		Me.MdiParent = My.Forms.frmMain
		My.Forms.frmMain.Show()

	End Sub

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
#End Region

	Private Sub frmADC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Slot As Short
		Dim Chan As Short
		Dim Entry As Short

		' Set while the controls are filled from the board.
		InitMode = True
		' Stays 15 if no entry carries EOPL.
		LastSlot = 15
		' Counting down means the lowest slot with EOPL wins: if slots 9 and 5 are flagged, 9 is
		' set first and then 5, leaving LastSlot at 5.
		For Slot = 15 To 0 Step -1
			For Chan = 0 To 15
				cmbPollListChan(Slot).Items.Add(VB6.Format(Chan))
			Next Chan
			cmbPollListRange(Slot).Items.Add("±10V")
			cmbPollListRange(Slot).Items.Add("±5V")
			Entry = bd.get_ADCPollList(Slot)
			' The low four bits pick the channel and bit 4 picks the range: entry &H93 gives
			' channel 3, range index 1 (±5V) and EOPL.
			cmbPollListChan(Slot).SelectedIndex = Entry And &HF
			cmbPollListRange(Slot).SelectedIndex = (Entry And &H10) \ &H10
			' The first slot that ends the list is the last one converted.
			If Entry And EOPL Then LastSlot = Slot
		Next Slot
		' This fires CheckedChanged, but InitMode keeps the value found above.
		optLast(LastSlot).Checked = True
		AvgCounts = ScrSampleCounts.Value
		LblSampleCounts.Text = VB6.Format(AvgCounts)
		InitMode = False
	End Sub

	Private Sub frmADC_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Clears the main menu's check mark when this form closes.
		frmMain.mnuADC.Checked = False
	End Sub

	Private Sub ScrSampleCounts_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles ScrSampleCounts.Scroll
		Select Case eventArgs.Type
			' Other scroll types leave AvgCounts unchanged until a ThumbTrack or EndScroll
			' arrives.
			Case System.Windows.Forms.ScrollEventType.ThumbTrack, System.Windows.Forms.ScrollEventType.EndScroll
				AvgCounts = eventArgs.NewValue
				LblSampleCounts.Text = VB6.Format(AvgCounts)
		End Select
	End Sub

	''' <summary>
	''' GetIndex maps the sender back to its slot number.
	''' </summary>
	Private Sub optLast_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optLast.CheckedChanged
		' Only the button being set counts; Load sets LastSlot itself.
		If eventSender.Checked And Not InitMode Then LastSlot = optLast.GetIndex(eventSender)
	End Sub

	''' <summary>
	''' Writes the poll list, converts it AvgCounts times and shows each slot's average up to
	''' LastSlot, raw and in volts for the slot's range; slots past LastSlot show nothing.
	''' </summary>
	Public Sub FormUpdate()
		Dim Slot As Short
		Dim Count As Short
		Dim Avg As Integer
		Dim Entry As Short

		For Slot = 0 To 15
			' Inverse of Load's decoding: channel 3 with ±5V gives 3 Or 16, which is &H13.
			Entry = cmbPollListChan(Slot).SelectedIndex Or (cmbPollListRange(Slot).SelectedIndex * &H10)
			' Only LastSlot is flagged, so &H13 there becomes &H93.
			If Slot = LastSlot Then Entry = Entry Or EOPL
			' All 16 slots are written, even those past LastSlot.
			bd.set_ADCPollList(Slot, Entry)
			' Cleared on each call so results from earlier updates don't carry over.
			AccData(Slot) = 0
		Next Slot

		For Count = 1 To AvgCounts
			bd.ADCExecutePollList(ADCData(0))
			' Slots past LastSlot are not summed, since the list ends there.
			For Slot = 0 To LastSlot
				AccData(Slot) = AccData(Slot) + ADCData(Slot)
			Next Slot
		Next Count

		For Slot = 0 To 15
			If Slot <= LastSlot Then
				' CInt rounds half to even: a sum of 7 over 2 samples gives 4, and a sum of 5 over
				' 2 gives 2.
				Avg = CInt(AccData(Slot) / AvgCounts)
				' An average of 16384 on ±5V then shows 2.50008 volts.
				txtADCResult(Slot).Text = VB6.Format(Avg)
				' Range 0 is ±10 V and range 1 is ±5 V; ±32767 is full scale.
				txtVolts(Slot).Text = VB6.Format(Avg / 32767 * IIf(cmbPollListRange(Slot).SelectedIndex = 1, 5, 10), "#0.00000")
			Else
				' Cleared so a shortened list leaves no stale readings.
				txtADCResult(Slot).Text = ""
				txtVolts(Slot).Text = ""
			End If
		Next Slot
	End Sub

End Class
