' Drives the Find/Replace dialog through the default instances, as the program joins them.
Public Class Form3Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Form3.Close()
        MyProject.Forms.Form1.Close()
    End Sub

    <Fact>
    Public Sub MenuOpensDialogWithSelectedWord()
        Dim main = MyProject.Forms.Form1
        main.Show()
        main.TextBox1.Text = "hello world"
        main.TextBox1.Select(6, 5)
        main.查找替换ToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.Form3.Visible)
        Assert.Equal("world", MyProject.Forms.Form3.TextBox1.Text)
    End Sub
End Class
