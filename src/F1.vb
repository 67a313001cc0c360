''' <summary>
''' Implements a button-driven calculator form around the text of T1, plus menu commands that
''' recolor controls and open other forms. Entering a calculation takes several clicks: an operator
''' button copies T1's text into a and an operator code from 1 to 6 into i, then clears T1 for the
''' second operand; B1 combines a with the new T1 text according to i and clears both. B3/B4 and the
''' matching menu items copy T1's text into m and back, giving one memory slot per form instance.
''' Every handler with a body except the color pickers starts with On Error Resume Next, so a
''' failing conversion or call continues at the next line instead of raising.
''' </summary>
Public Class F1
    ''' <summary>
    ''' Left operand, kept as the raw T1 text captured when an operator button was clicked; B1
    ''' converts it when it computes and then sets it back to an empty string.
    ''' </summary>
    Private a As Object
    ''' <summary>
    ''' Memory slot written by B3 or the save menu item and read back into T1 by B4 or the open menu
    ''' item; it stays Nothing until the first save.
    ''' </summary>
    Private m As Object
    ''' <summary>
    ''' Pending operator code: 1 add, 2 subtract, 3 multiply, 4 divide, 5 power, 6 a times the
    ''' second operand times 0.01; reset to an empty string by B1 and B2.
    ''' </summary>
    Private i As Object

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens another F1 modally with this form as owner; a, i and m are instance fields, so the new
    ''' window's operands and memory are separate from this one's.
    ''' </summary>
    Private Sub 新しいウィンドウToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新しいウィンドウToolStripMenuItem.Click
        On Error Resume Next
        Dim frm As F1
        frm = New F1
        frm.ShowDialog(Me)
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here once the dialog returns.
        frm.Dispose()
    End Sub

    Private Sub ヘルプToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem.Click

    End Sub

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        On Error Resume Next
        End
    End Sub

    Private Sub F1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' KeyPreview lets the form receive KeyUp before the focused control does, which F1_KeyUp
        ' needs in order to see Enter whichever control has focus.
        Me.KeyPreview = True
    End Sub

    Private Sub F1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        On Error Resume Next
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control in tab order and Shift+Enter to the previous
            ' one, because Not e.Shift is passed as the forward flag.
            Me.ProcessTabKey(Not e.Shift)
            e.Handled = True
        End If
    End Sub

    Private Sub 背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Webで検索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim frm As Form2
        frm = New Form2
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub M1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles M1.ItemClicked

    End Sub

    ''' <summary>
    ''' Evaluates the pending operation: a is the left operand, the current T1 text is the right
    ''' operand, and the result replaces T1's text so it can be used as the next left operand.
    ''' </summary>
    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click
        On Error Resume Next
        '=========='
        'イコール計算用'
        '=========='
        Dim b As Object
        Select Case i
            Case 1
                b = T1.Text
                ' Case 1 parses both sides explicitly because, with Object operands, + on two
                ' strings would concatenate: a "12" and T1 "3.5" give 15.5 here, not "123.5".
                b = Double.Parse(b)
                a = Double.Parse(a)
                T1.Text = a + b
                a = ""
                i = ""
                '===='
            Case 2
                ' The other cases rely on late-bound arithmetic converting both string operands to
                ' Double: a "12" minus T1 "3" gives 9.
                T1.Text = a - T1.Text
                a = ""
                i = ""

                '===='
            Case 3
                T1.Text = a * T1.Text
                a = ""
                i = ""

                '===='
            Case 4
                ' String operands are divided as Double, so a "8" with T1 "0" shows Infinity
                ' instead of raising.
                T1.Text = a / T1.Text
                a = ""
                i = ""
                '===='

            Case 5
                ' Power of the two converted operands: a "2" with T1 "10" gives 1024.
                T1.Text = a ^ T1.Text
                a = ""
                i = ""
                '===='

            Case 6
                ' Percentage of the left operand: a "200" with T1 "15" gives 200 * 15 * 0.01 = 30.
                T1.Text = a * T1.Text * 0.01
                a = ""
                i = ""

                '===='
        End Select
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        On Error Resume Next
        '=================='
        '足し算処理(仮値保存)'
        '=================='
        i = 1
        ' Capturing the text before clearing T1 is what separates the two operands; reversing
        ' these two lines would store an empty left operand.
        a = T1.Text
        T1.Text = ""
        ' Focus goes back to T1 so the next digit or Enter keypress acts on the operand field
        ' instead of the clicked button.
        T1.Focus()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        On Error Resume Next
        '=================='
        '引き算処理(仮値保存)'
        '=================='
        i = 2
        ' Same capture-and-clear sequence as addition; only the code stored in i differs, and B1
        ' reads that code to choose the operation.
        a = T1.Text
        T1.Text = ""
        T1.Focus()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        On Error Resume Next
        '=================='
        '掛け算処理(仮値保存)'
        '=================='
        i = 3
        a = T1.Text
        T1.Text = ""
        T1.Focus()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        On Error Resume Next
        '==================='
        '数値算処理(仮値保存)'
        '==================='
        i = 4
        ' Code 4 makes B1 divide the stored operand by the next one.
        a = T1.Text
        T1.Text = ""
        T1.Focus()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        On Error Resume Next
        '==================='
        '累乗算処理(仮値保存)'
        '==================='
        i = 5
        ' Code 5 makes B1 raise the stored operand to the power of the next one.
        a = T1.Text
        T1.Text = ""
        T1.Focus()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        On Error Resume Next
        '==================='
        '割り合い処理(仮値保存)'
        '==================='
        i = 6
        ' Code 6 makes B1 take the next operand as a percentage of the stored one.
        a = T1.Text
        T1.Text = ""
        T1.Focus()
    End Sub

    Private Sub B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click
        On Error Resume Next
        'テキストボックス内を空にする'
        T1.Text = ""
        ' Clearing a and i as well as the text discards a half-entered operation, so the next B1
        ' click cannot apply a stale operator.
        a = ""
        i = ""
        T1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' The integer argument is converted to its digit text and appended at the end of T1's
        ' text, so digits build up left to right whatever the caret position.
        T1.AppendText(1)
        T1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        T1.AppendText(2)
        T1.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        ''''ボタンをクリックしたときの動作'''
        T1.AppendText(3)
        T1.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        T1.AppendText(4)
        T1.Focus()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        T1.AppendText(5)
        T1.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error Resume Next
        T1.AppendText(6)
        T1.Focus()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        T1.AppendText(7)
        T1.Focus()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        T1.AppendText(8)
        T1.Focus()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        On Error Resume Next
        T1.AppendText(9)
        T1.Focus()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        On Error Resume Next
        T1.AppendText(0)
        T1.Focus()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        On Error Resume Next
        '====='
        '小数点'
        '====='
        T1.AppendText(".")
        T1.Focus()
    End Sub

    Private Sub T1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.TextChanged

    End Sub

    Private Sub B3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click
        On Error Resume Next
        'テキストボックスの内容を複製する'
        m = T1.Text
    End Sub

    Private Sub B4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click
        On Error Resume Next
        'テキストボックスにmを貼付け'
        T1.Text = m
    End Sub

    Private Sub S1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub 色の設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ヘルプを開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 背景の選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ウィンドウの背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ウィンドウの背景ToolStripMenuItem.Click
        ' The dialog opens on the form's current background color, and the color is applied only
        ' when the user confirms with OK, so cancelling leaves it unchanged.
        Dim c As New ColorDialog
        'デフォルトの色を設定
        c.Color = Me.BackColor
        '「純正デフォルト」ボタンが押せるようにする
        c.AllowFullOpen = True
        '単色表示に制限しない
        c.SolidColorOnly = False
        '純正デフォルトの色を作成されていれば、作った色も設定
        c.CustomColors = New Integer() {&H33, &H66, &H99, &HCC, &H3300, &H3333, &H3366, _
            &H3399, &H33CC, &H6600, &H6633, &H6666, &H6699, &H66CC, &H9900, &H9933}

        'ダイアログを表示し、戻り値が[OK]ならば選択された色にする
        If c.ShowDialog() = DialogResult.OK Then
            ' Only the form's own BackColor is set here; controls that have their own BackColor
            ' set keep it.
            Me.BackColor = c.Color
        End If

    End Sub

    Private Sub テキストボックスの背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles テキストボックスの背景ToolStripMenuItem.Click
        ' Same dialog setup as the window color handler, but it reads and writes T1's BackColor.
        Dim c As New ColorDialog
        'デフォルトの色を設定
        c.Color = Me.T1.BackColor
        '「純正デフォルト」ボタンが押せるようにする
        c.AllowFullOpen = True
        '単色表示に制限しない
        c.SolidColorOnly = False
        '純正デフォルトの色を作成されていれば、作った色も設定
        c.CustomColors = New Integer() {&H33, &H66, &H99, &HCC, &H3300, &H3333, &H3366, _
            &H3399, &H33CC, &H6600, &H6633, &H6666, &H6699, &H66CC, &H9900, &H9933}

        'ダイアログを表示し、戻り値が[OK]ならば選択された色にする
        If c.ShowDialog() = DialogResult.OK Then
            Me.T1.BackColor = c.Color
        End If
    End Sub

    Private Sub ボタンの背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ボタンの背景ToolStripMenuItem.Click
        Dim c As New ColorDialog
        'デフォルトの色を設定
        c.Color = Me.B1.BackColor
        '「純正デフォルト」ボタンが押せるようにする
        c.AllowFullOpen = True
        '単色表示に制限しない
        c.SolidColorOnly = False
        '純正デフォルトの色を作成されていれば、作った色も設定
        c.CustomColors = New Integer() {&H33, &H66, &H99, &HCC, &H3300, &H3333, &H3366, _
            &H3399, &H33CC, &H6600, &H6633, &H6666, &H6699, &H66CC, &H9900, &H9933}

        'ダイアログを表示し、戻り値が[OK]ならば選択された色にする
        If c.ShowDialog() = DialogResult.OK Then
            ' Only B1 is recolored, not the other buttons.
            Me.B1.BackColor = c.Color
        End If
    End Sub

    Private Sub 削除ボタンの背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 削除ボタンの背景ToolStripMenuItem.Click
        Dim c As New ColorDialog
        'デフォルトの色を設定
        c.Color = Me.B2.BackColor
        '「純正デフォルト」ボタンが押せるようにする
        c.AllowFullOpen = True
        '単色表示に制限しない
        c.SolidColorOnly = False
        '純正デフォルトの色を作成されていれば、作った色も設定
        c.CustomColors = New Integer() {&H33, &H66, &H99, &HCC, &H3300, &H3333, &H3366, _
            &H3399, &H33CC, &H6600, &H6633, &H6666, &H6699, &H66CC, &H9900, &H9933}

        'ダイアログを表示し、戻り値が[OK]ならば選択された色にする
        If c.ShowDialog() = DialogResult.OK Then
            ' The remaining color handlers repeat this pattern, each bound to a single control: B2
            ' here, then B3 and B4.
            Me.B2.BackColor = c.Color
        End If
    End Sub

    Private Sub 保存ボタンの背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ボタンの背景ToolStripMenuItem.Click
        Dim c As New ColorDialog
        'デフォルトの色を設定
        c.Color = Me.B3.BackColor
        '「純正デフォルト」ボタンが押せるようにする
        c.AllowFullOpen = True
        '単色表示に制限しない
        c.SolidColorOnly = False
        '純正デフォルトの色を作成されていれば、作った色も設定
        c.CustomColors = New Integer() {&H33, &H66, &H99, &HCC, &H3300, &H3333, &H3366, _
            &H3399, &H33CC, &H6600, &H6633, &H6666, &H6699, &H66CC, &H9900, &H9933}

        'ダイアログを表示し、戻り値が[OK]ならば選択された色にする
        If c.ShowDialog() = DialogResult.OK Then
            Me.B3.BackColor = c.Color
        End If
    End Sub

    Private Sub 開くボタンの背景ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くボタンの背景ToolStripMenuItem.Click
        Dim c As New ColorDialog
        'デフォルトの色を設定
        c.Color = Me.B4.BackColor
        '「純正デフォルト」ボタンが押せるようにする
        c.AllowFullOpen = True
        '単色表示に制限しない
        c.SolidColorOnly = False
        '純正デフォルトの色を作成されていれば、作った色も設定
        c.CustomColors = New Integer() {&H33, &H66, &H99, &HCC, &H3300, &H3333, &H3366, _
            &H3399, &H33CC, &H6600, &H6633, &H6666, &H6699, &H66CC, &H9900, &H9933}

        'ダイアログを表示し、戻り値が[OK]ならば選択された色にする
        If c.ShowDialog() = DialogResult.OK Then
            Me.B4.BackColor = c.Color
        End If
    End Sub

    Private Sub 保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        On Error Resume Next
        'テキストボックスの内容を複製する'
        m = T1.Text
    End Sub

    Private Sub 開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem.Click
        On Error Resume Next
        'テキストボックスにmを貼付け'
        T1.Text = m
    End Sub

    Private Sub 単位チェッカーToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 単位チェッカーToolStripMenuItem.Click
        On Error Resume Next
        ' Opens Form3 modally with this form as owner and disposes it after it closes, in the same
        ' way as the new window command.
        Dim frm As Form3
        frm = New Form3
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub 最新バージョンToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最新バージョンToolStripMenuItem.Click
        On Error Resume Next
        Dim frm As Form2
        ' Opens the same Form2 dialog as the web search handler above, in the same modal,
        ' owner-then-dispose pattern.
        frm = New Form2
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub
End Class
