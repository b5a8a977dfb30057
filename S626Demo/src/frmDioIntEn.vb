' Mirrors forty per-channel digital I/O interrupt enables of the board object bd in check boxes:
' FormUpdate reads them all, and toggling a box writes that channel back.
Option Strict Off
Option Explicit On
Friend Class frmDioIntEn
    Inherits System.Windows.Forms.Form

    Private Sub chkEdg_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkEdg.CheckStateChanged
        Dim Index As Short = chkEdg.GetIndex(eventSender)
        ' FormUpdate's assignments raise this event, so the InitMode flag stops a refresh from
        ' writing back to the board.
        If Not InitMode Then
            bd.set_DIOChanIntEnable(Index, Not (chkEdg(Index).CheckState = 0))
        End If
    End Sub

    Private Sub frmDioIntEn_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.mnuDioIntEn.Checked = False
    End Sub

    Private Sub frmDioIntEn_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        FormUpdate()
    End Sub

    Dim InitMode As Boolean
    Public Sub FormUpdate()
        InitMode = True
        Dim I As Short
        For I = 0 To 39
            ' Masking with 1 keeps the low bit, giving 0 (unchecked) or 1 (checked).
            chkEdg(I).CheckState = bd.get_DIOChanIntEnable(I) And 1
        Next I
        InitMode = False
    End Sub
End Class
