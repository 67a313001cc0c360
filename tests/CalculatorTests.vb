''' <summary>
''' Drives the calculator form F1 as a user would: it sets the display T1 directly, clicks buttons
''' and menu items, and then checks the display, the back colour and any window that opens. Each
''' test makes its own shown form through Shown and disposes it with Using. Menu items that open a
''' modal window run through WhileModal, whose callback inspects that window before the timer closes
''' it. Key-ups and clicks on controls that are not buttons go through Raise.
''' </summary>
Public Class CalculatorTests

    <Fact>
    Sub OpensWithCaptionsFromResourcesAndNoOverlaps()
        Using f = Shown(New F1)
            Assert.Equal("らくらく電卓3.0.0", f.Text)
            Assert.Equal("1", f.Button1.Text)
            Assert.Equal("+", f.Button11.Text)
            Assert.Equal("=", f.B1.Text)
            Assert.Equal("削除", f.B2.Text)
            Assert.Equal("最新バージョン", f.最新バージョンToolStripMenuItem.Text)
            ' Checks only the direct children of the form and of GroupBox1. Each child must lie
            ' wholly inside its parent's client area and must not overlap any sibling.
            For Each parent As Control In {f, f.GroupBox1}
                Dim kids = parent.Controls.Cast(Of Control)().ToList()
                For Each c In kids
                    Assert.True(parent.ClientRectangle.Contains(c.Bounds), c.Name)
                    For Each other In kids
                        Assert.True(c Is other OrElse Not c.Bounds.IntersectsWith(other.Bounds), c.Name & " " & other.Name)
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Sub DigitsAndPointAppendToTheDisplay()
        Using f = Shown(New F1)
            f.T1.Text = "4"
            ' The last two buttons add 0 and then the point, so "4" followed by 1 to 9 gives
            ' "41234567890.". Digits append to the display; they do not replace it.
            For Each name In {"Button1", "Button2", "Button3", "Button4", "Button5", "Button6", "Button7", "Button8", "Button9", "Button14", "Button22"}
                Click(f, name)
            Next
            Assert.Equal("41234567890.", f.T1.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The operator click stores the display and clears it, and B1 applies the operator to the
    ''' second operand. Traced rows: Button13 with 2 and 10 gives 1024, a power; Button19 with 200
    ''' and 15 gives 30, that percentage of 200.
    ''' </summary>
    <Theory>
    <InlineData("Button11", "2", "3", "5")>
    <InlineData("Button17", "7", "2", "5")>
    <InlineData("Button12", "4", "2.5", "10")>
    <InlineData("Button18", "9", "2", "4.5")>
    <InlineData("Button13", "2", "10", "1024")>
    <InlineData("Button19", "200", "15", "30")>
    Sub OperatorThenEqualsComputes(ByVal op As String, ByVal first As String, ByVal second As String, ByVal result As String)
        Using f = Shown(New F1)
            f.T1.Text = first
            Click(f, op)
            Assert.Equal("", f.T1.Text)
            f.T1.Text = second
            f.B1.PerformClick()
            Assert.Equal(result, f.T1.Text)
        End Using
    End Sub

    <Fact>
    Sub EqualsWithNothingPendingOrTwiceLeavesTheDisplayAndDivisionByZeroIsInfinity()
        Using f = Shown(New F1)
            f.T1.Text = "5"
            f.B1.PerformClick()
            Assert.Equal("5", f.T1.Text)
            f.Button11.PerformClick()
            f.T1.Text = "2"
            f.B1.PerformClick()
            ' Pressing equals again still shows 7, because the first press used up the pending
            ' addition.
            f.B1.PerformClick()
            Assert.Equal("7", f.T1.Text)
            f.Button18.PerformClick()
            f.T1.Text = "0"
            f.B1.PerformClick()
            ' Division by zero shows "Infinity", which is how Double formats positive infinity,
            ' and raises no error.
            Assert.Equal("Infinity", f.T1.Text)
        End Using
    End Sub

    <Fact>
    Sub ClearEmptiesTheDisplayAndDropsThePendingOperation()
        Using f = Shown(New F1)
            f.T1.Text = "9"
            f.Button11.PerformClick()
            f.T1.Text = "3"
            ' B2 also drops the pending "9 +", so equals on 3 afterwards shows 3, not 12.
            f.B2.PerformClick()
            Assert.Equal("", f.T1.Text)
            f.T1.Text = "3"
            f.B1.PerformClick()
            Assert.Equal("3", f.T1.Text)
        End Using
    End Sub

    <Fact>
    Sub MemoryStoresAndRecallsThroughButtonsAndMenu()
        Using f = Shown(New F1)
            f.T1.Text = "8"
            ' When nothing has been stored, recall B4 puts an empty string in the display.
            f.B4.PerformClick()
            Assert.Equal("", f.T1.Text)
            f.T1.Text = "42"
            f.B3.PerformClick()
            f.T1.Text = ""
            f.B4.PerformClick()
            Assert.Equal("42", f.T1.Text)
            f.T1.Text = "17"
            ' The menu pair also stores and recalls a value; 17 comes back after the display is
            ' cleared.
            f.保存ToolStripMenuItem.PerformClick()
            f.T1.Text = ""
            f.開くToolStripMenuItem.PerformClick()
            Assert.Equal("17", f.T1.Text)
        End Using
    End Sub

    <Fact>
    Sub NewWindowIsASecondCalculatorWithItsOwnState()
        Using f = Shown(New F1)
            f.T1.Text = "5"
            f.B3.PerformClick()
            ' The new window opens modally, so WhileModal must watch for it. It starts with an
            ' empty display and an empty memory, so it does not share the stored 5, and the first
            ' form keeps its 5.
            WhileModal(Sub() f.新しいウィンドウToolStripMenuItem.PerformClick(),
                       Sub(w)
                           Dim second = Assert.IsType(Of F1)(w)
                           Assert.NotSame(f, second)
                           Assert.Equal("", second.T1.Text)
                           second.B4.PerformClick()
                           Assert.Equal("", second.T1.Text)
                       End Sub)
            Assert.Equal("5", f.T1.Text)
        End Using
    End Sub

    <Fact>
    Sub WindowColourAppliesOnOkAndNotOnCancel()
        Using f = Shown(New F1)
            Dim old = f.BackColor
            Dim chosen As Color
            WhileModal(Sub() f.ウィンドウの背景ToolStripMenuItem.PerformClick(), Sub(w) Press(w, "Cancel"))
            Assert.Equal(old, f.BackColor)
            WhileModal(Sub() f.ウィンドウの背景ToolStripMenuItem.PerformClick(),
                       Sub(w)
                           ' An opaque swatch, one of the dialog's base colours, clicked as a user does.
                           Dim colourOf = Function(c As Control) CType(c.GetType().GetProperty("InternalColor").GetValue(c), Color)
                           Dim swatch = w.Controls.Cast(Of Control)().First(Function(c) c.GetType().Name = "BaseColorControl").Controls.Cast(Of Control)().
                               First(Function(c) c.GetType().Name = "SmallColorControl" AndAlso colourOf(c).A = 255)
                           chosen = colourOf(swatch)
                           ' A swatch is not a Button, so its click is raised through OnClick.
                           Raise(swatch, "OnClick", EventArgs.Empty)
                           Press(w, "OK")
                       End Sub)
            Assert.NotEqual(old, chosen)
            Assert.Equal(chosen, f.BackColor)
        End Using
    End Sub

    ''' <summary>Presses the colour dialog's button that shows text.</summary>
    Private Sub Press(ByVal dialog As Form, ByVal text As String)
        ' Compares the text exactly; First throws if no direct Button child matches.
        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Sub

    <Fact>
    Sub HelpShowsNameAndVersion()
        Using f = Shown(New F1)
            WhileModal(Sub() f.最新バージョンToolStripMenuItem.PerformClick(),
                       Sub(w)
                           Dim about = Assert.IsType(Of Form2)(w)
                           Assert.Equal("らくらく電卓", about.Label1.Text)
                           ' Form2 formats the assembly version to three parts, so this check
                           ' follows the project's version.
                           Assert.Contains("3.0.0", about.Label2.Text)
                       End Sub)
        End Using
    End Sub

    <Fact>
    Sub EnterMovesTheFocusOnAndShiftEnterBack()
        Using f = Shown(New F1)
            f.ActiveControl = f.T1
            ' Raise calls OnKeyUp on the form itself, so no real key press is needed. Enter moves
            ' the focus from T1 to Button7, and Shift+Enter moves it back.
            Raise(f, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            Assert.Same(f.Button7, f.ActiveControl)
            Raise(f, "OnKeyUp", New KeyEventArgs(Keys.Enter Or Keys.Shift))
            Assert.Same(f.T1, f.ActiveControl)
        End Using
    End Sub

End Class
