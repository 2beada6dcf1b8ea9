''' <summary>
''' Shows the shared default Form3 instance when its menu item is clicked.
''' </summary>
Public Class Form1

    Private Sub 查找替换ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 查找替换ToolStripMenuItem.Click
        Form3.Show()
    End Sub
End Class
