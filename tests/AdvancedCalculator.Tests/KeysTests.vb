''' <summary>
''' Drives Main through Ui.Press, which clicks buttons by their captions, and checks the display in
''' TextBox1 and the history log in TextBox2. Each test gets a freshly loaded Main from Ui.NewMain,
''' so no operand carries over from an earlier test.
''' </summary>
Public Class KeysTests
    <Fact>
    Public Sub DigitsAndOneDecimalPointMakeANumber()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   ' The point key drops the second point, leaving one decimal point.
                   Ui.Press(Window, "1", ".", ".", "2", "5")
                   Assert.Equal("1.25", Window.TextBox1.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData("+", "10")>
    <InlineData("-", "6")>
    <InlineData("X", "16")>
    <InlineData("/", "4")>
    Public Sub OperatorThenEqualsShowsTheResultAndLogsIt(ByVal Key As String, ByVal Result As String)
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   ' 8 and 2 with each operator give 10, 6, 16 and 4; X is the multiplication
                   ' key's caption.
                   Ui.Press(Window, "8", Key, "2", "=")
                   Assert.Equal(Result, Window.TextBox1.Text)
                   ' Each history entry is first operand, operator, second operand, equals sign
                   ' and result on their own lines, closed by a dashed line and a blank line.
                   Assert.Equal("8" & vbNewLine & Key & vbNewLine & "2" & vbNewLine & "=" & vbNewLine & Result & vbNewLine & "----------" & vbNewLine & vbNewLine, Window.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EqualsWithNoOperatorLeavesTheDisplay()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   ' With no operator pressed, equals is expected to leave the entered number
                   ' unchanged.
                   Ui.Press(Window, "7", "=")
                   Assert.Equal("7", Window.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CForgetsTheSumSoFar()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   ' C wipes the stored 8 and +, not just the display.
                   Ui.Press(Window, "8", "+", "2", "C")
                   Assert.Equal("", Window.TextBox1.Text)
                   Ui.Press(Window, "3", "=")
                   Assert.Equal("3", Window.TextBox1.Text)
                   ' History then starts with Value1 as 0 and an empty operator line before 3.
                   Assert.StartsWith("0" & vbNewLine & vbNewLine & "3", Window.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SquareRootReplacesTheDisplay()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   ' The square root key's caption is the Unicode radical sign; 81 gives 9.
                   Ui.Press(Window, "8", "1", ChrW(&H221A))
                   Assert.Equal("9", Window.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearHistoryEmptiesTheHistory()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   Ui.Press(Window, "1", "+", "1", "=", "Clear History")
                   Assert.Equal("", Window.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GuideKeyOpensTheGuide()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   ' The guide opens as a modal dialog, so Closes must find and close it for Press
                   ' to return.
                   Assert.True(Ui.Closes("Guide", Sub() Ui.Press(Window, "Guide")))
               End Sub)
    End Sub
End Class
