''' <summary>
''' Checks that the About menu opens exactly one owned Form2 showing the name and this assembly's
''' version, that Form1 stays disabled while it is open, and that its button enables Form1 again.
''' </summary>
Public Class Form2Tests
    <Fact>
    Public Sub AboutShowsNameAndVersionAndClosingEnablesTheEditor()
        Using f As New Form1
            f.Show()
            f.AboutToolStripMenuItem.PerformClick()
            Dim about = Assert.IsType(Of Form2)(Assert.Single(f.OwnedForms))
            Assert.Equal("作覚", about.Label1.Text)
            Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), about.Label2.Text)
            Assert.False(f.Enabled)
            about.Button1.PerformClick()
            Assert.True(f.Enabled)
        End Using
    End Sub
End Class
