Imports System.Windows.Forms
Imports S626Demo.Module1
Imports Xunit

''' <summary>The rules the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub LoadingAWindowDoesNotWriteItsValuesBack()
        WithBoard(Sub(main)
                      ' A mode the box can show only as ticked; writing the box back would store 1.
                      bd.set_DIOMode(1, 5)
                      main.MnuDioFunction.PerformClick()
                      Assert.Equal(CheckState.Checked, Forms.frmDioFunction.ChkDio(1).CheckState)
                      Assert.Equal(5S, bd.get_DIOMode(1))
                  End Sub)
    End Sub

    <Fact>
    Public Sub StrHexAndStrDecPadToTheirWidth()
        Assert.Equal("0x00FF", StrHex(255, 4))
        Assert.Equal("0x2345", StrHex(&H12345, 4))
        Assert.Equal("   42", StrDec(42, 5))
    End Sub
End Class
