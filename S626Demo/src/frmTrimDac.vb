' Lets the user pick one of eleven trim DAC channels with one scroll bar and set its 8-bit value
' with another, sending each change to the board through bd. Picking a channel maps the logical
' position to a physical trim address, reads that channel's setpoint back, and shows it in hex and
' decimal. The Write button stores the slider value at an EEPROM address chosen by logical
' channel. The physical address is kept only as the text of LblPhysicalAdrs, which ChangeData
' parses back, so SelectAdrs must run before any data change is written.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmTrimDac
    Inherits System.Windows.Forms.Form

    ' Global var to avoid scroll event when scroll bar first initiallized
    Dim InitMode As Boolean

    Private Sub frmTrimDac_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SelectAdrs()
    End Sub
    ''' <summary>
    ''' Unchecks the main form's menu item so it shows this window is closed.
    ''' </summary>
    Private Sub frmTrimDac_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.MnuTrimDac.Checked = False
    End Sub
    ''' <summary>
    ''' Maps logical positions 0 to 10 to physical trim addresses and labels; for example, position
    ''' 4 gives physical 3, "DAC1 offset". Any other position leaves PhysAdrs at 0 and the function
    ''' text empty.
    ''' </summary>
    Private Sub SelectAdrs()
        Dim PhysAdrs As Short
        Dim AdrsFunction As String

        AdrsFunction = ""
        Select Case ScrAdrs.Value
            Case 0
                PhysAdrs = 10
                AdrsFunction = "ADC offset"
            Case 1
                PhysAdrs = 9
                AdrsFunction = "ADC 10V gain"
            Case 2
                PhysAdrs = 8
                AdrsFunction = "ADC 5V gain"
            Case 3
                PhysAdrs = 2
                AdrsFunction = "DAC0 offset"
            Case 4
                PhysAdrs = 3
                AdrsFunction = "DAC1 offset"
            Case 5
                PhysAdrs = 6
                AdrsFunction = "DAC2 offset"
            Case 6
                PhysAdrs = 7
                AdrsFunction = "DAC3 offset"
            Case 7
                PhysAdrs = 0
                AdrsFunction = "DAC0 gain"
            Case 8
                PhysAdrs = 1
                AdrsFunction = "DAC1 gain"
            Case 9
                PhysAdrs = 4
                AdrsFunction = "DAC2 gain"
            Case 10
                PhysAdrs = 5
                AdrsFunction = "DAC3 gain"
        End Select
        'Init flag
        InitMode = True
		' InitMode stays set until the slider is loaded, so ChangeData does not write the value
		' just read back to the board.
		' Abs keeps a negative setpoint inside the slider's 0 to 255 range. A value above 255
		' would still make the assignment throw.
		ScrData.Value = System.Math.Abs(bd.get_TrimDacSetpoint(PhysAdrs))
		' With InitMode set, this only refreshes the hex and decimal labels.
		ChangeData()
        InitMode = False
        ' The labels are set after ChangeData. Later ChangeData calls parse the physical address
        ' from LblPhysicalAdrs.
        LblLogicalAdrs.Text = VB6.Format(ScrAdrs.Value, "")
        LblPhysicalAdrs.Text = VB6.Format(PhysAdrs, "")
        LblFunction.Text = AdrsFunction
    End Sub
    ''' <summary>
    ''' EEPROM addresses follow the logical channel, not the physical one. ADC entries use 64 to 66,
    ''' DAC offsets 80 to 83 and DAC gains 96 to 99. For example, logical 3 stores at 80.
    ''' </summary>
    Private Sub BtnWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnWrite.Click
        Dim E2Adrs As Short

        Select Case ScrAdrs.Value
            Case 0
                E2Adrs = 64
            Case 1
                E2Adrs = 65
            Case 2
                E2Adrs = 66
            Case 3
                E2Adrs = 80
            Case 4
                E2Adrs = 81
            Case 5
                E2Adrs = 82
            Case 6
                E2Adrs = 83
            Case 7
                E2Adrs = 96
            Case 8
                E2Adrs = 97
            Case 9
                E2Adrs = 98
            Case 10
                E2Adrs = 99
        End Select
        bd.set_EEPROM(E2Adrs, ScrData.Value)
    End Sub
    Private Sub ScrAdrs_Change(ByVal newScrollValue As Integer)
        SelectAdrs()
    End Sub
    Private Sub ScrAdrs_ThumbTrack(ByVal newScrollValue As Integer)
        ' Assigning the value here makes the selected channel follow the thumb while it is
        ' dragged.
        ScrAdrs.Value = newScrollValue
        SelectAdrs()
    End Sub
    Private Sub ChangeData()
        ' Pads both readouts to a fixed width; for example, a value of 10 shows as "0x0A" and "
        ' 10".
        LblData(0).Text = "0x" & VB.Right("0" & Hex(ScrData.Value), 2)
        LblData(1).Text = VB.Right("  " & VB6.Format(ScrData.Value, ""), 3)
		If (Not InitMode) Then

			' CShort turns the label text set by SelectAdrs back into the physical address.
			bd.set_TrimDacSetpoint(CShort(LblPhysicalAdrs.Text), ScrData.Value)

		End If
    End Sub
    Private Sub ScrData_Change(ByVal newScrollValue As Integer)
        ChangeData()
    End Sub
    Private Sub ScrData_ThumbTrack(ByVal newScrollValue As Integer)
        ScrData.Value = newScrollValue
        ChangeData()
    End Sub

    ''' <summary>
    ''' Only thumb dragging and the end of a scroll are acted on. Other scroll event types fall
    ''' through unhandled.
    ''' </summary>
    Private Sub ScrAdrs_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles ScrAdrs.Scroll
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
