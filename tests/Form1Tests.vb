' The forms share one display and the print tests one printer, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test makes its own Form1, shows it and disposes it through Using, so no window state
''' carries from one test to the next.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub WindowOpensWithTheEditorActive()
        Using f As New Form1
            f.Show()
            Assert.Same(f.RichTextBox1, f.ActiveControl)
        End Using
    End Sub

    ' Types as the keyboard does: a key-down message, then the character's message.
    Private Sub Type(box As RichTextBox, text As String)
        ' WndProc is protected, so reflection fetches it to push messages straight into the box,
        ' where they are handled like real keystrokes and take the current selection formatting.
        Dim wndProc = GetType(RichTextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c In text
            ' The key-down code is the uppercased character, e.g. 'p' sends the code of 'P',
            ' because letter virtual-key codes equal uppercase ASCII.
            wndProc.Invoke(box, {Message.Create(box.Handle, &H100, New IntPtr(AscW(Char.ToUpper(c))), IntPtr.Zero)})
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub ColourButtonsColourWhatIsTypedNextAndKeepFamilyAndSize()
        Using f As New Form1
            f.Show()
            ' The font is set before any colour button so the last two assertions can show that
            ' colouring keeps this family and size.
            f.RichTextBox1.SelectionFont = New Font(FontFamily.GenericSerif, 14)
            f.Button1.PerformClick()
            Type(f.RichTextBox1, "pink")
            f.Button4.PerformClick()
            Type(f.RichTextBox1, "black")

            ' The ranges follow the typed lengths: "pink" fills 0–3 and "black" 4–8, so Select(4,
            ' 5) covers exactly the second word.
            f.RichTextBox1.Select(0, 4)
            Assert.Equal(Color.Pink.ToArgb(), f.RichTextBox1.SelectionColor.ToArgb())
            f.RichTextBox1.Select(4, 5)
            Assert.Equal(Color.Black.ToArgb(), f.RichTextBox1.SelectionColor.ToArgb())
            f.RichTextBox1.SelectAll()
            Assert.Equal(FontFamily.GenericSerif.Name, f.RichTextBox1.SelectionFont.FontFamily.Name)
            Assert.Equal(14, f.RichTextBox1.SelectionFont.Size)
        End Using
    End Sub

    <Fact>
    Public Sub TransparencyMenuSetsOpacity()
        Using f As New Form1
            f.Show()
            f.少し透明にするToolStripMenuItem.PerformClick()
            ' Opacity is compared to two decimal places, so a stored value that differs slightly
            ' from 0.8 still passes.
            Assert.Equal(0.8, f.Opacity, 2)
            f.透明化しないToolStripMenuItem.PerformClick()
            Assert.Equal(1.0, f.Opacity, 2)
        End Using
    End Sub

    <Fact>
    Public Sub AlwaysOnTopMenuSetsTopMost()
        Using f As New Form1
            f.Show()
            f.常に手前に表示するToolStripMenuItem.PerformClick()
            Assert.True(f.TopMost)
        End Using
    End Sub
End Class
