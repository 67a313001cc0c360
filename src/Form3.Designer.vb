<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.起動ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.電卓の表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.すべて閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.注意事項ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.T2 = New System.Windows.Forms.TextBox
        Me.L2 = New System.Windows.Forms.ComboBox
        Me.L1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.T1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.起動ToolStripMenuItem, Me.注意事項ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(376, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '起動ToolStripMenuItem
        '
        Me.起動ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.電卓の表示ToolStripMenuItem, Me.すべて閉じるToolStripMenuItem})
        Me.起動ToolStripMenuItem.Name = "起動ToolStripMenuItem"
        Me.起動ToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.起動ToolStripMenuItem.Text = "起動"
        '
        '電卓の表示ToolStripMenuItem
        '
        Me.電卓の表示ToolStripMenuItem.Name = "電卓の表示ToolStripMenuItem"
        Me.電卓の表示ToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.電卓の表示ToolStripMenuItem.Text = "電卓の表示"
        '
        'すべて閉じるToolStripMenuItem
        '
        Me.すべて閉じるToolStripMenuItem.Name = "すべて閉じるToolStripMenuItem"
        Me.すべて閉じるToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.すべて閉じるToolStripMenuItem.Text = "すべて閉じる"
        '
        '注意事項ToolStripMenuItem
        '
        Me.注意事項ToolStripMenuItem.Name = "注意事項ToolStripMenuItem"
        Me.注意事項ToolStripMenuItem.Size = New System.Drawing.Size(157, 20)
        Me.注意事項ToolStripMenuItem.Text = "単位変換くんについて"
        '
        'T2
        '
        Me.T2.Font = New System.Drawing.Font("AR丸ゴシック体M", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.T2.Location = New System.Drawing.Point(60, 227)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(304, 23)
        Me.T2.TabIndex = 2
        '
        'L2
        '
        Me.L2.FormattingEnabled = True
        Me.L2.Items.AddRange(New Object() {"メートル", "cm", "mm", "km", "ヤード", "尺", "マイル", "フィート", "インチ", "寸", "里", "マイクロcm", "ナノcm"})
        Me.L2.Location = New System.Drawing.Point(193, 47)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(117, 20)
        Me.L2.TabIndex = 3
        '
        'L1
        '
        Me.L1.FormattingEnabled = True
        Me.L1.Items.AddRange(New Object() {"メートル", "cm", "mm", "km", "ヤード", "尺", "マイル", "フィート", "インチ", "寸", "里", "マイクロcm", "ナノcm"})
        Me.L1.Location = New System.Drawing.Point(107, 100)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(145, 20)
        Me.L1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("AR P古印体B", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(167, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "を"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("AR古印体B", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 229)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "結果"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("AR P古印体B", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(242, 154)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 48)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "変換スタート"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'T1
        '
        Me.T1.Location = New System.Drawing.Point(34, 47)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(153, 19)
        Me.T1.TabIndex = 8
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("AR P古印体B", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 168)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "消去"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("AR P古印体B", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(167, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "で表す"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 262)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.T1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.T2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form3"
        Me.Text = "単位変換くん1.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 起動ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 電卓の表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents すべて閉じるToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T2 As System.Windows.Forms.TextBox
    Friend WithEvents L2 As System.Windows.Forms.ComboBox
    Friend WithEvents L1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents T1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents 注意事項ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
