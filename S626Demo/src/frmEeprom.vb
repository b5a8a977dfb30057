' Shows an EEPROM contents one byte at a time and lets the user rewrite most bytes. The address
' scroll bar drives SelectAdrs, which passes the address to bd.get_EEPROM, loads the result into
' the data scroll bar, names known locations and locks addresses 0 to 3. ChangeData renders the
' data bar's value in hex and decimal. Scroll events go through small helpers so the labels follow
' the thumb while dragging. Nothing is written until BtnWrite is clicked.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmEeprom
	Inherits System.Windows.Forms.Form


	Private Sub SelectAdrs()

		'Update address display

		LblAdrs.Text = "0x" & Microsoft.VisualBasic.Right("0" & Hex(ScrAdrs.Value), 2)

		'Update data display

		ScrData.Value = bd.get_EEPROM(ScrAdrs.Value)
		' Setting Value in code raises no Scroll event, so the data labels must be refreshed here.
		ChangeData()

		'Update function display

        Dim AdrsString As String = ""
        ' Addresses with no matching case leave the function label blank.
        Select Case ScrAdrs.Value

            Case 0
                AdrsString = "PCI SubDeviceID, LSB"
            Case 1
                AdrsString = "PCI SubDeviceID, MSB"
            Case 2
                AdrsString = "PCI SubVendorID, LSB"
            Case 3
                AdrsString = "PCI SubVendorID, MSB"

            Case &H40
                AdrsString = "ADC offset"
            Case &H41
                AdrsString = "ADC 10V gain"
            Case &H42
                AdrsString = "ADC 5V gain"

            Case &H50
                AdrsString = "DAC0 offset"
            Case &H51
                AdrsString = "DAC1 offset"
            Case &H52
                AdrsString = "DAC2 offset"
            Case &H53
                AdrsString = "DAC3 offset"

            Case &H60
                AdrsString = "DAC0 gain"
            Case &H61
                AdrsString = "DAC1 gain"
            Case &H62
                AdrsString = "DAC2 gain"
            Case &H63
                AdrsString = "DAC3 gain"

        End Select

        LblFunction.Text = AdrsString

		'Enable input data fields only if they are reprogrammable

		BtnWrite.Enabled = ScrAdrs.Value > 3
		ScrData.Enabled = ScrAdrs.Value > 3


	End Sub

	Private Sub BtnWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnWrite.Click
		' Writes whatever the data bar shows at the current address; the form does not read the
		' byte back.
		bd.set_EEPROM(ScrAdrs.Value, ScrData.Value)
	End Sub

	Private Sub frmEeprom_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		SelectAdrs()
	End Sub

    Private Sub frmEeprom_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Keeps the main menu's check mark in step with whether this form is open.
        frmMain.MnuEeprom.Checked = False
    End Sub

    Private Sub ScrAdrs_Change(ByVal newScrollValue As Integer)
        SelectAdrs()
    End Sub
    Private Sub ScrAdrs_ThumbTrack(ByVal newScrollValue As Integer)
        ' Copies NewValue into Value first so that SelectAdrs reads the dragged position.
        ScrAdrs.Value = newScrollValue
        SelectAdrs()
    End Sub
    Private Sub ChangeData()
        LblData(0).Text = "0x" & Microsoft.VisualBasic.Right("0" & Hex(ScrData.Value), 2)
        ' Right-aligns the decimal value in three characters, e.g. 7 gives "  7".
        LblData(1).Text = Microsoft.VisualBasic.Right("  " & VB6.Format(ScrData.Value), 3)
    End Sub
    Private Sub ScrData_Change(ByVal newScrollValue As Integer)
        ChangeData()
    End Sub
    Private Sub ScrData_ThumbTrack(ByVal newScrollValue As Integer)
        ScrData.Value = newScrollValue
        ChangeData()
    End Sub

    Private Sub ScrAdrs_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles ScrAdrs.Scroll
        ' Other scroll types are ignored here; the value is picked up by the EndScroll that ends
        ' the scroll action.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack
                ScrAdrs_ThumbTrack(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll
                ScrAdrs_Change(eventArgs.NewValue)
        End Select
    End Sub

    Private Sub ScrData_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles ScrData.Scroll
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack
                ScrData_ThumbTrack(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll
                ScrData_Change(eventArgs.NewValue)
        End Select
    End Sub
End Class
