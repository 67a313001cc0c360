''' <summary>
''' Tests the unit converter Form3, which opens from the calculator's unit-checker menu or is built
''' directly. T1 takes the input, L2 and L1 hold the units, Button1 writes the result to T2 and
''' Button2 resets the form. A calculator and a message box open from its menu; WhileModal catches
''' each of them.
''' </summary>
Public Class ConverterTests

    <Fact>
    Sub UnitCheckerOpensTheConverterWithOneMetreInMetres()
        Using f = Shown(New F1)
            WhileModal(Sub() f.単位チェッカーToolStripMenuItem.PerformClick(),
                       Sub(w)
                           Dim c = Assert.IsType(Of Form3)(w)
                           Assert.Equal("単位変換くん1.0", c.Text)
                           Assert.Equal("1", c.T1.Text)
                           Assert.Equal("メートル", c.L1.Text)
                           Assert.Equal("メートル", c.L2.Text)
                       End Sub)
        End Using
    End Sub

    ''' <summary>The input T1 is given in L2's unit and the result is in L1's; factors are Single.</summary>
    <Theory>
    <InlineData("1", "km", "メートル", 1000)>
    <InlineData("2", "ヤード", "メートル", 1.8288)>
    <InlineData("3", "cm", "mm", 30)>
    <InlineData("1", "フィート", "インチ", 12)>
    Sub StartConvertsTheInputIntoTheResultUnit(ByVal input As String, ByVal given As String, ByVal wanted As String, ByVal result As Double)
        ' Example: 2 yards into metres is 2 × 0.9144 = 1.8288. The result is compared to four
        ' decimal places because Single factors do not give exact decimals.
        Using c = Shown(New Form3)
            c.T1.Text = input
            c.L2.Text = given
            c.L1.Text = wanted
            c.Button1.PerformClick()
            Assert.Equal(result, Double.Parse(c.T2.Text), 4)
        End Using
    End Sub

    <Fact>
    Sub NonNumericInputLeavesTheResultAndClearResetsTheForm()
        Using c = Shown(New Form3)
            c.L2.Text = "km"
            ' With the default input 1 and km into metres, T2 becomes "1000". Converting "abc"
            ' afterwards leaves that result in place.
            c.Button1.PerformClick()
            c.T1.Text = "abc"
            c.Button1.PerformClick()
            Assert.Equal("1000", c.T2.Text)
            c.L1.Text = "cm"
            ' Clear restores the same defaults the form opens with, and it empties the result.
            c.Button2.PerformClick()
            Assert.Equal({"1", "", "メートル", "メートル"}, {c.T1.Text, c.T2.Text, c.L1.Text, c.L2.Text})
        End Using
    End Sub

    <Fact>
    Sub ShowCalculatorOpensACalculator()
        Using c = Shown(New Form3)
            WhileModal(Sub() c.電卓の表示ToolStripMenuItem.PerformClick(), Sub(w) Assert.IsType(Of F1)(w))
        End Using
    End Sub

    <Fact>
    Sub AboutShowsTheRoundingNoteInAMessageBox()
        Using c = Shown(New Form3)
            ' Only the window's type name is checked, not the note's text.
            WhileModal(Sub() c.注意事項ToolStripMenuItem.PerformClick(), Sub(w) Assert.Contains("MessageBox", w.GetType().Name))
        End Using
    End Sub

    <Fact>
    Sub EnterMovesTheFocusOn()
        Using c = Shown(New Form3)
            c.ActiveControl = c.T1
            Raise(c, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            ' Enter moves the focus from T1 to Button2 here.
            Assert.Same(c.Button2, c.ActiveControl)
        End Using
    End Sub

End Class
