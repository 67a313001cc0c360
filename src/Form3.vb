' Converts a length typed into T1 between the units chosen in L1 and L2, and shows the result in
' T2. Each unit has a factor field giving its length in metres. Button1 looks up both factors and
' scales the value through metres, and Button2 restores the startup state. Enter is turned into
' Tab so the user can move between fields. A menu item opens F1 modally.
Imports System.Windows

Public Class Form3
    ''' <summary>
    ''' Each field is one unit's length in metres, for example ヤード1 = 0.9144.
    ''' </summary>
    Dim メートル1 = 1
    Dim ヤード1 = 0.9144
    Dim 尺1 = 0.303
    Dim マイル1 = 1609.3
    Dim フィート1 = 0.3048
    Dim インチ1 = 0.0254
    Dim 寸1 = 0.0303
    Dim 里1 = 3927.2
    Dim マイクロcm1 = 1 / (10 ^ 8)
    Dim ナノcm1 = 1 / (10 ^ 11)
    Dim cm1 = 0.01
    Dim mm1 = 0.001
    Dim km1 = 1000
    ''' <summary>
    ''' k takes the factor of L1's unit and j the factor of L2's unit while Button1 runs.
    ''' </summary>
    Dim k As Single
    Dim j As Single
    Dim from2 As Object
    Dim to1 As Object


    Private Sub 電卓の表示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電卓の表示ToolStripMenuItem.Click

        On Error Resume Next
        ' Dispose is called here because a form shown with ShowDialog is hidden, not disposed,
        ' when it closes.
        Dim frm = New F1
        frm.ShowDialog(Me)
        frm.Dispose()

    End Sub
    Private Sub すべて閉じるToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles すべて閉じるToolStripMenuItem.Click
        ' End stops the whole application at once, without raising FormClosing on open forms.
        On Error Resume Next
        End


    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        L1.Text = "メートル"
        L2.Text = "メートル"
        T1.Text = 1
        ' KeyPreview lets the form see keys before the focused control does. The handler is
        ' attached here because Form3_KeyUp has no Handles clause.
        Me.KeyPreview = True
        AddHandler Me.KeyUp, AddressOf Me.Form3_KeyUp

    End Sub
    Private Sub Form3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'エンターキーが押されたか調べる
        If e.KeyCode = Keys.Enter Then
            'エンターキーが押されたときは、タブキーを押されたことにする
            'Shiftキーが押されているか調べ、押されているときは逆順にする
            Me.ProcessTabKey(Not e.Shift)
            'エンターキーの入力を無効にする
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Worked example: L2 = フィート (j = 0.3048), L1 = インチ (k = 0.0254), T1 = 2, giving 2 × 0.3048 /
    ''' 0.0254 ≈ 24 in T2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next


        to1 = L1.Text
        from2 = L2.Text


        ' Text typed into the box that matches no case leaves T2 as it was, as a non-numeric T1 does.
        Select Case to1
            Case "メートル"
                k = メートル1
            Case "ヤード"
                k = ヤード1
            Case "尺"
                k = 尺1
            Case "マイル"
                k = マイル1
            Case "フィート"
                k = フィート1
            Case "インチ"
                k = インチ1
            Case "寸"
                k = 寸1
            Case "里"
                k = 里1
            Case "マイクロcm"
                k = マイクロcm1
            Case "ナノcm"
                k = ナノcm1
            Case "cm"
                k = cm1
            Case "mm"
                k = mm1
            Case "km"
                k = km1
            Case Else
                Exit Sub
        End Select

        ' L2's unit is looked up with the same table as L1's, and an unknown name again ends the
        ' click with no output.
        Select Case from2
            Case "メートル"
                j = メートル1
            Case "ヤード"
                j = ヤード1
            Case "尺"
                j = 尺1
            Case "マイル"
                j = マイル1
            Case "フィート"
                j = フィート1
            Case "インチ"
                j = インチ1
            Case "寸"
                j = 寸1
            Case "里"
                j = 里1
            Case "マイクロcm"
                j = マイクロcm1
            Case "ナノcm"
                j = ナノcm1
            Case "cm"
                j = cm1
            Case "mm"
                j = mm1
            Case "km"
                j = km1
            Case Else
                Exit Sub
        End Select

        ' T1 is given in L2's unit (j) and shown in L1's (k): j times the input divided by k, in Single
        ' precision. If T1 is not numeric, the conversion error is skipped and T2 keeps its old
        ' text.
        T2.Text = j * T1.Text / k

        k = ""
        j = ""
        to1 = ""
        from2 = ""

    End Sub

    Private Sub L1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next

        ' Restores the values Form3_Load sets, clears the result and returns focus to the input
        ' box.
        T1.Text = 1
        T2.Text = ""
        k = ""
        j = ""
        to1 = ""
        from2 = ""
        L1.Text = "メートル"
        L2.Text = "メートル"
        T1.Focus()

    End Sub

    Private Sub T1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 注意事項ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 注意事項ToolStripMenuItem.Click
        ' Shows a fixed notice about the precision of the results.
        MsgBox("単位変換くんの計算結果には 0.00012 ほどの誤差が生じます。ご了承下さい。この場合、1m は 0.0094cm になります")
    End Sub

    Private Sub L2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2.SelectedIndexChanged

    End Sub
End Class
