' Drives each job of the form as the program joins it: the form is shown, so Load runs, and each
' job starts from its button or menu item.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own instance, so xUnit builds and shows a fresh form for every test and
    ''' disposes it afterwards through Dispose.
    ''' </summary>
    Private ReadOnly form As SqlSk.frmSqlSk

    Public Sub New()
        form = New SqlSk.frmSqlSk
        form.Show()
        ' Pumps pending window messages so the form finishes showing before any test reads sizes
        ' or clicks buttons.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Formatting runs on BackgroundWorker1, so the loop keeps pumping messages until the worker is
    ''' idle; reading txtOutSql sooner could return text from before the format. The loop body runs
    ''' at least once, even if the worker has already stopped.
    ''' </summary>
    Private Function Format(ByVal sql As String) As String
        form.txtInSql.Text = sql
        form.cmdGo.PerformClick()
        Do
            Application.DoEvents()
        Loop While form.BackgroundWorker1.IsBusy
        Return form.txtOutSql.Text
    End Function

    ''' <summary>
    ''' The indent and line-break buttons tested below act on the selected text of the output pane,
    ''' so this puts the text there, focuses that pane and selects all of it.
    ''' </summary>
    Private Sub SelectOutput(ByVal text As String)
        form.txtOutSql.Text = text
        form.txtOutSql.Focus()
        form.txtOutSql.SelectAll()
    End Sub

    <Fact>
    Public Sub StartOpensTheWindow()
        Assert.Equal(640, form.Width)
        Assert.Equal(480, form.Height)
        Assert.Equal({"ファイル(&F)", "編集(&E)", "オプション(&O)", "ヘルプ(&C)"}, form.mnuMain.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
        Assert.Equal("", form.stsLabel.Text)
    End Sub

    <Fact>
    Public Sub FormatLaysOutTheExample()
        ' The second press, in Format, comes while the first format still runs.
        form.txtInSql.Text = "select a,b from t where x=1 and y<=2 order by a"
        ' The expected lines below show that this overlapping press still yields a single laid-out
        ' result.
        form.mnuFileGo.PerformClick()
        Dim lines = Format(form.txtInSql.Text).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal({"select a,", "       b", "  from t", " where x = 1", "   and y <= 2", " order by a"}, lines.Select(Function(l) l.TrimEnd()).ToArray())
    End Sub

    <Fact>
    Public Sub FormatIndentsInsideBracketsDropsLineBreaksAndKeepsWordsWhole()
        ' Three cases: a space goes before the opening bracket and the value after the comma moves
        ' to its own indented line; the tab and line break in the input become single spaces and
        ' "!=" gains spaces; "color" holds "or" but is not split at it.
        Assert.Equal("INSERT INTO t " & vbCrLf & "VALUES (1," & vbCrLf & Space(14) & "2)", Format("INSERT INTO t VALUES(1,2)"))
        Assert.Equal("select a" & vbCrLf & "  from t " & vbCrLf & " where a != b", Format("select" & vbTab & "a" & vbCrLf & "from   t where a!=b"))
        Assert.Equal("select color " & vbCrLf & "  from t", Format("select color from t"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesBothPanes()
        form.txtInSql.Text = "select a"
        form.txtOutSql.Text = "select a"
        form.cmdClear.PerformClick()
        ' Joining the two texts checks that both panes are empty with one assertion.
        Assert.Equal("", form.txtInSql.Text & form.txtOutSql.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        form.cmdClose.PerformClick()
        ' Clicking the exit button closes the shown form, which disposes it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub IndentLeftRemovesOneIndentFromIndentedLinesOnly()
        ' One indent is seven spaces, as the indent-right test shows, so the two seven-space lines
        ' lose it and "  from t", with only two spaces, is left unchanged.
        SelectOutput(Space(7) & "a," & vbCrLf & Space(7) & "b" & vbCrLf & "  from t")
        form.btnIndentToLeft.PerformClick()
        Assert.Equal("a," & vbCrLf & "b" & vbCrLf & "  from t", form.txtOutSql.Text)
    End Sub

    <Fact>
    Public Sub IndentRightIndentsEachLineAndKeepsTheSelection()
        SelectOutput("a," & vbCrLf & "b")
        form.btnIndentToRight.PerformClick()
        Assert.Equal(Space(7) & "a," & vbCrLf & Space(7) & "b", form.txtOutSql.Text)
        ' The selection grows to cover the newly indented text, so another press would indent the
        ' same lines again.
        Assert.Equal(form.txtOutSql.Text, form.txtOutSql.SelectedText)
    End Sub

    <Fact>
    Public Sub ResetLineBreaksJoinsTheCommaLines()
        ' The formatted text has a line break after "a,", and the reset puts "b" back on the same
        ' line without touching the break before "from".
        SelectOutput(Format("select a,b from t"))
        form.cmdResetCRLF.PerformClick()
        Assert.Equal("select a,b " & vbCrLf & "  from t", form.txtOutSql.Text)
    End Sub

    <Fact>
    Public Sub SetLineBreaksBreaksAfterEachComma()
        SelectOutput("select a,b,c")
        form.btnSetCRLF.PerformClick()
        Assert.Equal("select a," & vbCrLf & "b," & vbCrLf & "c", form.txtOutSql.Text)
    End Sub

    <Fact>
    Public Sub UndoRestoresTheTextBeforeAnIndent()
        ' Clearing gives the test a known clipboard state before the menu items run.
        Clipboard.Clear()
        SelectOutput("a," & vbCrLf & "b")
        form.mnuEditIndentToRight.PerformClick()
        form.mnuEditUndo.PerformClick()
        Assert.Equal("a," & vbCrLf & "b", form.txtOutSql.Text)
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        form.txtInSql.Text = "select a"
        form.txtInSql.Select(0, 6)
        form.mnuEditCopy.PerformClick()
        form.txtOutSql.Focus()
        form.mnuEditPaste.PerformClick()
        Assert.Equal("select", form.txtOutSql.Text)
        form.txtInSql.Select(6, 2)
        form.mnuEditCut.PerformClick()
        Assert.Equal("select", form.txtInSql.Text)
        ' The cut replaces "select", which the copy put on the clipboard, with the two removed
        ' characters.
        Assert.Equal(" a", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub PasteFromAnEmptyClipboardDoesNothing()
        Clipboard.Clear()
        form.txtOutSql.Focus()
        form.mnuEditPaste.PerformClick()
        Assert.Equal("", form.txtOutSql.Text)
    End Sub

    <Fact>
    Public Sub SelectAllSelectsTheFocusedPane()
        Clipboard.Clear()
        form.txtOutSql.Text = "select a"
        form.txtOutSql.Focus()
        form.mnuEditSelectedAll.PerformClick()
        Assert.Equal("select a", form.txtOutSql.SelectedText)
    End Sub

    <Fact>
    Public Sub FontSizeSetsBothPanesAndChecksOneItem()
        ' Each pair holds a menu item and the point size it should set. Because of the order, each
        ' click follows a different checked item.
        For Each pick In {(form.mnuOptionFontBig, 12.0!), (form.mnuOptionFontSmall, 8.0!), (form.mnuOptionFontNormal, 10.0!)}
            pick.Item1.PerformClick()
            Assert.Equal({pick.Item2, pick.Item2}, {form.txtInSql.Font.Size, form.txtOutSql.Font.Size})
            ' Exactly the clicked item must be checked, and the other two must be unchecked.
            Assert.Equal({pick.Item1}, {form.mnuOptionFontNormal, form.mnuOptionFontBig, form.mnuOptionFontSmall}.Where(Function(i) i.Checked))
        Next
    End Sub

    <Fact>
    Public Sub StatusHintShowsOnEnterAndClearsOnLeave()
        ' The button's protected OnMouseEnter and OnMouseLeave are called by reflection, which
        ' raises the mouse events without moving a real pointer.
        Dim raise = Sub(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.cmdClose, {EventArgs.Empty})
        Dim top = form.pnlBottom.Top
        raise("OnMouseEnter")
        Assert.Equal("SqlSk 終了", form.stsLabel.Text)
        ' The status bar keeps its height, so the button does not move away from the pointer.
        Assert.Equal(top, form.pnlBottom.Top)
        raise("OnMouseLeave")
        Assert.Equal("", form.stsLabel.Text)
    End Sub

    <Fact>
    Public Sub ResizeKeepsTheExitButtonAtTheRight()
        form.Width = 800
        ' At a width of 800 the exit button's left edge is 740, which is 60 pixels in from the
        ' form's right edge.
        Assert.Equal(740, form.cmdClose.Left)
    End Sub
End Class
