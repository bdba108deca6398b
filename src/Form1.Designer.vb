<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.機能ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.半透明にするToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.少し透明にするToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.透明化しないToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.常に手前に表示するToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(138, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 46)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "赤文字で打つ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(269, 46)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(125, 46)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "印刷"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(400, 46)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 46)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "フォント変更(開発中)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 113)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = New System.Drawing.Size(508, 259)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = ""
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 46)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 46)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "黒字で打つ"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.機能ToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(530, 26)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '機能ToolStripMenuItem
        '
        Me.機能ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.半透明にするToolStripMenuItem1, Me.常に手前に表示するToolStripMenuItem, Me.終了ToolStripMenuItem1})
        Me.機能ToolStripMenuItem.Name = "機能ToolStripMenuItem"
        Me.機能ToolStripMenuItem.Size = New System.Drawing.Size(44, 22)
        Me.機能ToolStripMenuItem.Text = "機能"
        '
        '半透明にするToolStripMenuItem1
        '
        Me.半透明にするToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.少し透明にするToolStripMenuItem, Me.透明化しないToolStripMenuItem})
        Me.半透明にするToolStripMenuItem1.Name = "半透明にするToolStripMenuItem1"
        Me.半透明にするToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.半透明にするToolStripMenuItem1.Text = "透明化"
        '
        '少し透明にするToolStripMenuItem
        '
        Me.少し透明にするToolStripMenuItem.Name = "少し透明にするToolStripMenuItem"
        Me.少し透明にするToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.少し透明にするToolStripMenuItem.Text = "少し透明にする"
        '
        '透明化しないToolStripMenuItem
        '
        Me.透明化しないToolStripMenuItem.Name = "透明化しないToolStripMenuItem"
        Me.透明化しないToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.透明化しないToolStripMenuItem.Text = "透明にしない"
        '
        '常に手前に表示するToolStripMenuItem
        '
        Me.常に手前に表示するToolStripMenuItem.Name = "常に手前に表示するToolStripMenuItem"
        Me.常に手前に表示するToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.常に手前に表示するToolStripMenuItem.Text = "常に手前に表示する"
        '
        '終了ToolStripMenuItem1
        '
        Me.終了ToolStripMenuItem1.Name = "終了ToolStripMenuItem1"
        Me.終了ToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.終了ToolStripMenuItem1.Text = "終了"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ヘルプToolStripMenuItem.Text = "その他"
        '
        'ヘルプToolStripMenuItem1
        '
        Me.ヘルプToolStripMenuItem1.Name = "ヘルプToolStripMenuItem1"
        Me.ヘルプToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.ヘルプToolStripMenuItem1.Text = "ヘルプ"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AboutToolStripMenuItem.Text = "このソフトについて"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(530, 384)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "作覚"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 機能ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 半透明にするToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 常に手前に表示するToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 少し透明にするToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 透明化しないToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
