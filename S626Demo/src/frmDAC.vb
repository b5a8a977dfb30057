' Presents four DAC channels, indexed 0 to 3, each as a scroll bar with a volts readout and a hex
' readout. On load, each bar is filled from bd.get_DACSetpoint while InitMode blocks writes. After
' that, drags, scroll ends and the zero button go through hscrDac_ThumbTrack or hscrDac_Change to
' SetDac, which passes the bar value to bd.set_DACSetpoint and refreshes the readouts.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmDAC
	Inherits System.Windows.Forms.Form
	
	Dim InitMode As Boolean
	
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
    End Sub
	
    Private Sub cmdZero_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZero.Click
        ' Setting Value in code raises no Scroll event, so the change handler is called directly
        ' to write the zero.
        Dim Index As Short = cmdZero.GetIndex(eventSender)
        hscrDac(Index).Value = 0
        hscrDac_Change(Index, 0)
    End Sub
	
	Private Sub frmDAC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		InitMode = True
		
		Dim Chan As Short
        For Chan = 0 To 3
            hscrDac(Chan).Value = bd.get_DACSetpoint(Chan)
			ShowDacValue(Chan)
        Next Chan
		
		InitMode = False
		
	End Sub
	
	Private Sub frmDAC_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		frmMain.mnuDAC.Checked = False
    End Sub
	
	Private Sub ShowDacValue(ByVal Chan As Short)
        ' Full scale 8191 reads 10.00000 volts, and 4096 reads 5.00061.
        txtVolts(Chan).Text = VB6.Format(hscrDac(Chan).Value / 8191 * 10, "#0.00000")
        txtValue(Chan).Text = StrHex(hscrDac(Chan).Value, 4)
	End Sub
	
	Private Sub SetDac(ByRef Index As Short)
        bd.set_DACSetpoint(Index, hscrDac(Index).Value)
        ShowDacValue(Index)
	End Sub
	
	
	Private Sub hscrDac_Change(ByRef Index As Short, ByVal newScrollValue As Integer)
		' Skips writes while the load handler is copying the setpoints into the bars.
		If InitMode Then Exit Sub
		SetDac(Index)
	End Sub
	
	
	Private Sub hscrDac_ThumbTrack(ByRef Index As Short, ByVal newScrollValue As Integer)
		If InitMode Then Exit Sub
		hscrDac(Index).Value = newScrollValue
		SetDac(Index)
	End Sub

    Private Sub hscrDac_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles hscrDac.Scroll
        Dim Index As Short = hscrDac.GetIndex(eventSender)
        ' ThumbTrack writes at each drag step and EndScroll writes the final value; other scroll
        ' types write nothing here.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack
                hscrDac_ThumbTrack(Index, eventArgs.NewValue)

            Case System.Windows.Forms.ScrollEventType.EndScroll
                hscrDac_Change(Index, eventArgs.NewValue)

        End Select

    End Sub

End Class
