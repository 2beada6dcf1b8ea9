' Drives the Find/Replace dialog through the default instances, as the program joins them.
Public Class Form3Tests
    Implements IDisposable

    ''' <summary>
    ''' Captions of the boxes Click closed, in order; xUnit builds a new test-class instance per
    ''' test, so each test starts with this empty.
    ''' </summary>
    Private ReadOnly boxes As New List(Of String)

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the shown default instances disposes them, so the next test's MyProject.Forms
        ' access gets fresh forms instead of leftover text and labels.
        MyProject.Forms.Form3.Close()
        MyProject.Forms.Form1.Close()
    End Sub

    ' Clicks a button, closing (and recording the caption of) any message box that it shows.
    Private Sub Click(ByVal button As Button)
        ' A Windows Forms timer ticks on the UI thread, so the tick can still fire while the
        ' click's handler runs a modal loop, and the handler can then close the box.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If f IsNot MyProject.Forms.Form1 AndAlso f IsNot MyProject.Forms.Form3 Then
                                            boxes.Add(f.Text)
                                            ' Exit For stops after one close, because closing
                                            ' changes OpenForms while it is being enumerated.
                                            f.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        ' Disposing stops the timer, so a late tick cannot close forms opened by later steps.
        closer.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the dialog through the menu, then overwrites both boxes, so whatever the menu copied
    ''' from a selection is discarded.
    ''' </summary>
    Private Function OpenDialog(ByVal text As String, ByVal find As String, ByVal replace As String) As Form3
        Dim main = MyProject.Forms.Form1
        main.Show()
        main.TextBox1.Text = text
        main.查找替换ToolStripMenuItem.PerformClick()
        Dim dialog = MyProject.Forms.Form3
        dialog.TextBox1.Text = find
        dialog.TextBox2.Text = replace
        Return dialog
    End Function

    <Fact>
    Public Sub MenuOpensDialogWithSelectedWord()
        Dim main = MyProject.Forms.Form1
        main.Show()
        main.TextBox1.Text = "hello world"
        ' Selects characters 6 to 10, which spell world.
        main.TextBox1.Select(6, 5)
        main.查找替换ToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.Form3.Visible)
        Assert.Equal("world", MyProject.Forms.Form3.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub FindNextSelectsEachMatchThenWraps()
        Dim dialog = OpenDialog("foo bar foo", "foo", "")
        Dim text = MyProject.Forms.Form1.TextBox1
        Click(dialog.Button2)
        Assert.Equal(0, text.SelectionStart)
        Assert.Equal(3, text.SelectionLength)
        Click(dialog.Button2)
        Assert.Equal(8, text.SelectionStart)
        Assert.Equal(3, text.SelectionLength)
        Assert.Empty(boxes)
        ' There is no match after index 8, so one box captioned 提示 appears, and the next click
        ' wraps back to index 0.
        Click(dialog.Button2)
        Assert.Equal({"提示"}, boxes)
        Click(dialog.Button2)
        Assert.Equal(0, text.SelectionStart)
        Assert.Equal(3, text.SelectionLength)
    End Sub

    <Fact>
    Public Sub ReplaceChangesOnlyTheNextMatchAndCounts()
        Dim dialog = OpenDialog("foo bar foo", "foo", "x")
        Dim text = MyProject.Forms.Form1.TextBox1
        Click(dialog.Button3)
        Assert.Equal("x bar foo", text.Text)
        Assert.Equal("x", text.SelectedText)
        Assert.Equal("已替换1处", dialog.Labelcount.Text)
        Click(dialog.Button3)
        Assert.Equal("x bar x", text.Text)
        ' The second foo was at 8, and replacing three characters with one at index 0 shifts it to
        ' 6.
        Assert.Equal(6, text.SelectionStart)
        Assert.Equal("x", text.SelectedText)
        Assert.Equal("已替换2处", dialog.Labelcount.Text)
        Assert.Empty(boxes)
    End Sub

    <Fact>
    Public Sub ReplaceAllReplacesEveryMatchOnce()
        Dim dialog = OpenDialog("a b a", "a", "aa")
        Dim text = MyProject.Forms.Form1.TextBox1
        ' A find before it leaves the search past the first match; replace all still starts at the top.
        Click(dialog.Button2)
        ' If aa were rescanned, a would match inside it again; the count of 2 shows that each
        ' original match is replaced once. The single 提示 box comes from this click.
        Click(dialog.Button1)
        Assert.Equal("aa b aa", text.Text)
        Assert.Equal("已替换2处", dialog.Labelcount.Text)
        Assert.Equal({"提示"}, boxes)

        ' An empty search string changes nothing and shows no box.
        dialog.TextBox1.Text = ""
        Click(dialog.Button1)
        Assert.Equal("aa b aa", text.Text)
        Assert.Equal({"提示"}, boxes)
    End Sub

    <Fact>
    Public Sub NewSearchStringResetsTheCount()
        Dim dialog = OpenDialog("foo bar", "foo", "x")
        Click(dialog.Button3)
        dialog.TextBox1.Text = "bar"
        ' Changing the search string before this replace restarts the count, so the label reads 1,
        ' not 2.
        Click(dialog.Button3)
        Assert.Equal("x x", MyProject.Forms.Form1.TextBox1.Text)
        Assert.Equal("已替换1处", dialog.Labelcount.Text)
    End Sub
End Class
