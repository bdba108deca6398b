Public Class Form1
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim f3 As New Form3
        f3.Owner = Me
        f3.Show()
        ' Show returns at once, so this form is disabled by hand. It stays disabled until Enabled
        ' is set back to True.
        Me.Enabled = False
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim backupfont As Font = RichTextBox1.SelectionFont
        ' With no text selected, the colour applies to what is typed next at the caret.
        RichTextBox1.SelectionColor = Color.Pink
        ' Only family and size carry over, so any bold or italic on the selection returns to
        ' regular here. A selection in more than one font has no SelectionFont and keeps its fonts.
        If backupfont IsNot Nothing Then RichTextBox1.SelectionFont = New Font(backupfont.FontFamily, backupfont.Size)
        ' Clicking the button took focus away, so it is handed back for typing to go on at once.
        RichTextBox1.Focus()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs)
        RichTextBox1.WordWrap = False
        AutoScroll = True
    End Sub

    ' Where the text of the next page to print begins.
    Private printedLength As Integer

    Private Sub PrintDocument1_BeginPrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        printedLength = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws plain text within the margins, where long lines wrap, and carries what did not fit
        ' to the next page. Editor colours and fonts are not printed.
        ' The page is laid out in points, as Mono draws printed text in points whatever the unit;
        ' the margins come in hundredths of an inch.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim m As Rectangle = e.MarginBounds
        Dim area As New RectangleF(m.X * 0.72F, m.Y * 0.72F, m.Width * 0.72F, m.Height * 0.72F)
        Dim printFont As New Font("MS P 明朝", 11)
        Dim rest As String = RichTextBox1.Text.Substring(printedLength)
        Dim format As New StringFormat(StringFormatFlags.LineLimit)
        Dim charactersFitted, linesFilled As Integer
        e.Graphics.MeasureString(rest, printFont, area.Size, format, charactersFitted, linesFilled)
        e.Graphics.DrawString(rest, printFont, Brushes.Black, area, format)
        printedLength += charactersFitted
        e.HasMorePages = printedLength < RichTextBox1.Text.Length

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        MsgBox("開発中のため現在ご利用になれません。")
    End Sub


    Private Sub RichTextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBox1.TextChanged
        RichTextBox1.Multiline = True
        Console.WriteLine(RichTextBox1.SelectedText)
        Console.WriteLine(RichTextBox1.SelectionStart)
        Console.WriteLine(RichTextBox1.SelectionLength)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim backupfont As Font = RichTextBox1.SelectionFont
        RichTextBox1.SelectionColor = Color.Black
        If backupfont IsNot Nothing Then RichTextBox1.SelectionFont = New Font(backupfont.FontFamily, backupfont.Size)
        RichTextBox1.Focus()
    End Sub
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Typing starts in the editor as soon as the window opens.
        Me.ActiveControl = RichTextBox1
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles 終了ToolStripMenuItem1.Click
        End
    End Sub
    Private Sub 常に手前に表示するToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 常に手前に表示するToolStripMenuItem.Click
        Me.TopMost = True

    End Sub
    Private Sub 少し透明にするToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 少し透明にするToolStripMenuItem.Click
        ' Opacity runs from 0 to 1, so 80 / 100 gives 0.8.
        Opacity = 80 / 100
    End Sub

    Private Sub 透明化しないToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 透明化しないToolStripMenuItem.Click
        Opacity = 100 / 100
    End Sub

    Private Sub ヘルプToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ヘルプToolStripMenuItem1.Click
        MsgBox("詳しい説明等については付属の説明テキストを御覧ください。")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim f2 As New Form2
        f2.Owner = Me
        f2.Show()
        Me.Enabled = False

    End Sub


    Private Sub ファイルをtxtで保存ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        MsgBox("申し訳ありません。只今こちらの機能は開発中となっております。アップデートされるまでご了承ください。")
        Dim saveFileDialog1 As New SaveFileDialog()

        'はじめのファイル名を指定する
        'はじめに「ファイル名」で表示される文字列を指定する
        saveFileDialog1.FileName = "none.txt"
        'はじめに表示されるフォルダを指定する
        '指定しない（空の文字列）の時は、現在のディレクトリが表示される
        saveFileDialog1.InitialDirectory = "Desktop"
        '[ファイルの種類]に表示される選択肢を指定する
        '指定しないとすべてのファイルが表示される
        saveFileDialog1.Filter = "txtファイル(*.txt)|*.txt|"
        '[ファイルの種類]ではじめに選択されるものを指定する
        saveFileDialog1.FilterIndex = 2
        'タイトルを設定する
        saveFileDialog1.Title = "保存先のファイルを選択してください"
        'ダイアログボックスを閉じる前に現在のディレクトリを復元するようにする
        saveFileDialog1.RestoreDirectory = True
        '既に存在するファイル名を指定したとき警告する
        'デフォルトでTrueなので指定する必要はない
        saveFileDialog1.OverwritePrompt = True
        '存在しないパスが指定されたとき警告を表示する
        'デフォルトでTrueなので指定する必要はない
        saveFileDialog1.CheckPathExists = True

        'ダイアログを表示する
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            '「保存」ボタンがクリックされたとき
            'OKボタンがクリックされたとき、選択されたファイル名を表示する
            Console.WriteLine(saveFileDialog1.FileName)
        End If
    End Sub
End Class
