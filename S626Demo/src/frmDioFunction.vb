' Shows six digital I/O mode settings read from bd as check boxes when the form loads, and writes
' each box change back to bd. Closing the form clears the main menu's check mark.
Option Strict Off
Option Explicit On
Friend Class frmDioFunction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set while loading, so the change handler does not write the loaded values back.
    ''' </summary>
    Private InitMode As Boolean

    Private Sub frmDioFunction_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Index As Short

        ' get digital io configuration
        InitMode = True
        For Index = 0 To 5
            ' A nonzero mode gives -CShort(True), which is 1 (Checked).
            ChkDio(Index).CheckState = -CShort(bd.get_DIOMode(Index) <> 0)
        Next 
        InitMode = False

    End Sub


    Private Sub frmDioFunction_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        frmMain.MnuDioFunction.Checked = False
    End Sub


    Private Sub ChkDio_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkDio.CheckStateChanged
        Dim Index As Short = ChkDio.GetIndex(eventSender)

        If InitMode = True Then Exit Sub
        ' A checked box writes 1 and an unchecked box writes 0.
        bd.set_DIOMode(Index, -CShort(ChkDio(Index).CheckState <> 0))

    End Sub
End Class
