' These tests need the printer stand-in, stubs/printer.sh, to be running.
Public Class PrintTests
    ' Where the stand-in puts each print.
    Private Const PrintedPdf As String = "/tmp/sakkaku-print/print.pdf"

    ' Prints through Form1's 印刷 button and Form3's 印刷 button, and returns the PDF's text,
    ' with a form feed after each page.
    Private Function PrintThroughForm3(f As Form1) As String
        ' Removing any earlier PDF keeps the wait below from succeeding on a previous print's
        ' file.
        IO.File.Delete(PrintedPdf)
        f.Button2.PerformClick()
        DirectCast(Assert.Single(f.OwnedForms), Form3).Button1.PerformClick()
        ' Form3's closing has enabled the editor again, even though the print job may still be
        ' running.
        Assert.True(f.Enabled)
        Dim deadline = Date.Now.AddSeconds(60)
        ' AndAlso binds tighter than OrElse, so the loop ends once the PDF exists and lpstat -o
        ' lists no queued jobs, or after 60 seconds, whichever comes first.
        Do Until IO.File.Exists(PrintedPdf) AndAlso Run("lpstat", "-o") = "" OrElse Date.Now > deadline
            Threading.Thread.Sleep(200)
        Loop
        Return Run("pdftotext", PrintedPdf & " -")
    End Function

    ''' <summary>
    ''' Runs the program without the shell and returns its whole standard output decoded as UTF-8;
    ''' reading to the end before WaitForExit stops a full pipe from stalling the child.
    ''' </summary>
    Private Function Run(command As String, arguments As String) As String
        Dim start As New ProcessStartInfo(command, arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using p = Process.Start(start)
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    <Fact>
    Public Sub PrintingPutsTheTextInThePdf()
        Using f As New Form1
            f.Show()
            f.RichTextBox1.Text = "作覚で印刷する文章" & vbLf & "second line"
            Dim printed = PrintThroughForm3(f)
            Assert.Contains("作覚で印刷する文章", printed)
            Assert.Contains("second line", printed)
        End Using
    End Sub

    <Fact>
    Public Sub LongTextWrapsOverPagesAndEachPrintHoldsAllOfIt()
        Using f As New Form1
            f.Show()
            f.RichTextBox1.Text = String.Join(vbLf, Enumerable.Range(1, 60).Select(
                Function(i) String.Join(" ", Enumerable.Repeat("行" & i & "番目", 12))))
            ' A second print checks that printing starts again from the first character instead of
            ' where the last print stopped.
            For Each attempt In {1, 2}
                Dim printed = PrintThroughForm3(f)
                ' More than one form feed means the text ran onto at least two pages.
                Assert.True(printed.Count(Function(c) c = vbFormFeed) > 1)
                ' Whitespace is stripped from both sides because wrapping and pdftotext change
                ' line breaks and spaces.
                Assert.Equal(Regex.Replace(f.RichTextBox1.Text, "\s", ""), Regex.Replace(printed, "\s", ""))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CancelPrintsNothingAndEnablesTheEditor()
        Using f As New Form1
            f.Show()
            Dim printStarted = False
            ' BeginPrint would fire if any print began, so the flag shows that cancelling started
            ' nothing.
            AddHandler f.PrintDocument1.BeginPrint, Sub() printStarted = True
            f.Button2.PerformClick()
            Assert.False(f.Enabled)
            DirectCast(Assert.Single(f.OwnedForms), Form3).Button2.PerformClick()
            Assert.True(f.Enabled)
            Assert.False(printStarted)
        End Using
    End Sub
End Class
