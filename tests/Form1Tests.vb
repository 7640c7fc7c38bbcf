' Drives the real Form1 as a person does: its keys are found by name and clicked.
' Keys: Button26 AC, Button14 CE, Button3 1, Button6 2, Button10 3, Button2 4, Button7 5,
' Button11 6, Button1 7, Button8 8, Button12 9, Button9 0, Button5 point, Button13 ±,
' Button22 +, Button20 -, Button19 *, Button18 /, Button21 =, Button15 x^2, Button16 1/x,
' Button17 Sqr, Button4 MC, Button23 M-, Button24 MR, Button25 M+.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly calculator As New Form1()

    Public Sub New()
        calculator.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        calculator.Dispose()
    End Sub

    ' Clicks the named keys in turn and returns what the display then shows.
    Private Function Press(ParamArray keys() As String) As String
        For Each key In keys
            CType(calculator.Controls(key), Button).PerformClick()
        Next
        Return calculator.Controls("TextBox1").Text
    End Function

    Private Function MemorySign() As String
        Return calculator.Controls("Label1").Text
    End Function

    <Fact>
    Public Sub PowerOnDisablesTheKeysUntilAC()
        Assert.False(calculator.Controls("Button3").Enabled)
        Assert.Equal("0", Press("Button26"))
        For i = 1 To 25
            Assert.True(calculator.Controls("Button" & i).Enabled, "Button" & i)
        Next
    End Sub

    <Fact>
    Public Sub DigitsAndPointEnterANumber()
        Assert.Equal("9876.054321", Press("Button26", "Button12", "Button8", "Button1", "Button11", "Button5",
                                          "Button9", "Button7", "Button2", "Button10", "Button6", "Button3"))
    End Sub

    <Fact>
    Public Sub PlusMinusChangesTheSign()
        Assert.Equal("-5", Press("Button26", "Button7", "Button13"))
        ' Digits typed after it, before and after the point, extend the negative number.
        Assert.Equal("-52.3", Press("Button6", "Button5", "Button10"))
    End Sub

    <Fact>
    Public Sub OperatorsGiveTheirResultsInTheOrderPlusMinusTimesDivide()
        Assert.Equal("9", Press("Button26", "Button1", "Button22", "Button6", "Button21"))
        Assert.Equal("5", Press("Button26", "Button1", "Button20", "Button6", "Button21"))
        Assert.Equal("14", Press("Button26", "Button1", "Button19", "Button6", "Button21"))
        Assert.Equal("4", Press("Button26", "Button8", "Button18", "Button6", "Button21"))
        ' An operator applies the one that waits: (2 + 3) * 4, and 5 + 3 - 2.
        Assert.Equal("20", Press("Button26", "Button6", "Button22", "Button10", "Button19", "Button2", "Button21"))
        Assert.Equal("6", Press("Button26", "Button7", "Button22", "Button10", "Button20", "Button6", "Button21"))
    End Sub

    <Fact>
    Public Sub ClearEntryKeepsThePendingOperationAndAllClearDropsIt()
        Assert.Equal("0", Press("Button26", "Button12", "Button20", "Button7", "Button14"))
        Assert.Equal("6", Press("Button10", "Button21"))
        Assert.Equal("3", Press("Button7", "Button22", "Button26", "Button10", "Button21"))
    End Sub

    <Fact>
    Public Sub SquareReciprocalAndRootActOnTheDisplay()
        Assert.Equal("0.25", Press("Button26", "Button2", "Button16"))
        Assert.Equal("0.0625", Press("Button15"))
        Assert.Equal("0.25", Press("Button17"))
        Assert.Equal("NaN", Press("Button13", "Button17"))
    End Sub

    <Fact>
    Public Sub MemoryStoresRecallsAndClears()
        Press("Button26", "Button7", "Button25")
        Assert.Equal("M", MemorySign())
        Assert.Equal("5", Press("Button14", "Button24"))
        ' M+ adds the display to the memory and M- takes it away: 5 + 3 - 2.
        Assert.Equal("6", Press("Button14", "Button10", "Button25", "Button14", "Button6", "Button23",
                                "Button14", "Button24"))
        Press("Button4")
        Assert.Equal("", MemorySign())
        Assert.Equal("0", Press("Button14", "Button24"))
        Press("Button7", "Button25", "Button23")
        Assert.Equal("", MemorySign())
        Assert.Equal("0", Press("Button14", "Button24"))
    End Sub

    <Fact>
    Public Sub InfinityIsShownAndRefusedByOperatorsAndEquals()
        Assert.Equal("Infinity", Press("Button26", "Button7", "Button18", "Button9", "Button21"))
        Assert.Equal("Infinity", Press("Button22", "Button20", "Button19", "Button18"))
        ' 2 - 1/0 waits, and = leaves the Infinity alone.
        Assert.Equal("Infinity", Press("Button26", "Button6", "Button20", "Button16", "Button21"))
    End Sub

    <Fact>
    Public Sub ZeroIsALeftOperandButIsNotStoredInMemory()
        Assert.Equal("-5", Press("Button26", "Button20", "Button7", "Button21"))
        Assert.Equal("0", Press("Button26", "Button19", "Button7", "Button21"))
        Assert.Equal("0", Press("Button26", "Button18", "Button7", "Button21"))
        Press("Button26", "Button25")
        Assert.Equal("", MemorySign())
    End Sub
End Class
