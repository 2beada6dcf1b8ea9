''' <summary>
''' Find-and-replace dialog for Form1.TextBox1, with TextBox1 holding the search text and TextBox2
''' the replacement, both matched case-sensitively. Button2 finds the next match and Button3
''' replaces the next match; both share the 1-based InStr position start, which moves past each
''' match and goes back to 1 when nothing more is found. Button1 replaces every match in one loop.
''' count totals replacements from Button1 and Button3 until the search text is edited.
''' </summary>
Public Class Form3
    Dim start As Integer = 1
    Dim count As Integer = 0

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty search string would make InStr return the start position every time, so the
        ' loop would never end.
        If TextBox1.Text = "" Then Exit Sub
        Dim position As Integer = InStr(1, Form1.TextBox1.Text, TextBox1.Text, CompareMethod.Binary)
        While Not position = 0
            Form1.TextBox1.SelectionStart = position - 1
            Form1.TextBox1.SelectionLength = Len(TextBox1.Text)
            Form1.TextBox1.SelectedText = TextBox2.Text
            ' Setting SelectedText leaves the caret just after the inserted text, so matches
            ' inside the replacement are not searched again.
            start = Form1.TextBox1.SelectionStart + 1
            count = count + 1
            position = InStr(start, Form1.TextBox1.Text, TextBox1.Text, CompareMethod.Binary)
        End While
        start = 1
        Labelcount.Text = "已替换" & count & "处"
        MessageBox.Show("全部替换完毕！", "提示")
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The current selection in Form1 fills in the search text.
        If Form1.TextBox1.SelectionLength > 0 Then
            TextBox1.Text = Form1.TextBox1.SelectedText
        End If
        TextBox1.Focus()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.TextBox1.Focus()

        Dim position As Integer = InStr(start, Form1.TextBox1.Text, TextBox1.Text, CompareMethod.Binary)
        If Not position = 0 Then
            Form1.TextBox1.SelectionStart = position - 1
            Form1.TextBox1.SelectionLength = Len(TextBox1.Text)
            Form1.TextBox1.ScrollToCaret()
            ' For example, "ab" selected at SelectionStart 4 gives start 4+2+1 = 7, the 1-based
            ' position just past the match.
            start = Form1.TextBox1.SelectionStart + Len(TextBox1.Text) + 1

        Else
            MessageBox.Show("未查找'" & TextBox1.Text & "'是否继续从开始处查找", "提示")
            start = 1
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.TextBox1.Focus()

        Dim position As Integer = InStr(start, Form1.TextBox1.Text, TextBox1.Text, CompareMethod.Binary)
        If Not position = 0 Then
            Form1.TextBox1.SelectionStart = position - 1
            Form1.TextBox1.SelectionLength = Len(TextBox1.Text)
            Form1.TextBox1.ScrollToCaret()
            Form1.TextBox1.SelectedText = TextBox2.Text
            ' The inserted replacement is selected so it stays highlighted, and the next search
            ' starts after it.
            Form1.TextBox1.SelectionStart = position - 1
            Form1.TextBox1.SelectionLength = Len(TextBox2.Text)
            start = Form1.TextBox1.SelectionStart + Len(TextBox2.Text) + 1
            count = count + 1
            Labelcount.Text = "已替换" & count & "处"

        Else
            MessageBox.Show("未查找'" & TextBox1.Text & "'是否继续从开始处查找", "提示")
            start = 1
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        count = 0
    End Sub
End Class
