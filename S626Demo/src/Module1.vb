' Holds state shared by the forms (board control bd, six counter forms, per-counter interrupt
' flags and counts indexed 0 to 5) and formats integers as fixed-width text.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module Module1

    Public frmCounters(5) As frmCounter
    Public DioCaptureChan As Short
    Public bd As AxS626Lib.AxS626
    Public CntrIntIndex(5) As Boolean
    Public CntrIntOver(5) As Boolean
    Public CntrIntCount(5) As Integer

    Function StrHex(ByVal Value As Integer, ByVal nDigits As Integer) As String
        ' Value 255 with nDigits 4 pads to "000FF" and keeps the right four, giving "0x00FF";
        ' longer hex keeps only the low digits.
        Return ("0x" & VB.Right(New String("0", nDigits - 1) & Hex$(Value), nDigits))
    End Function

    Function StrDec(ByVal Value As Integer, ByVal nDigits As Integer) As String
        Return (VB.Right(New String(" ", nDigits - 1) & VB6.Format(Value), nDigits))
    End Function

End Module
