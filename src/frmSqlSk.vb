''' <summary>
''' Windows form that reformats SQL text: the input box's text is copied into wInSql, a
''' BackgroundWorker rebuilds it into wOutSql with one clause keyword per line, spaced operators and
''' comma-separated items on their own indented lines, and the completion handler copies wOutSql
''' into the output box. The keyword list KW and the indent width INDENT are filled in at load and
''' read by the worker, so Load must run before any format. Edit commands then reshape a selection
''' in the output box by shifting it INDENT columns or by adding or removing line breaks after
''' commas. Each of those saves the whole prior output in wUndo, which the Undo command restores
''' once and which any other change of the output text clears.
''' </summary>
Public Class frmSqlSk

    ''' <summary>
    ''' Width of one indent step, set to 7 at load: a six-column right-aligned keyword plus its
    ''' trailing space, so list items after a comma line up with the text after the keyword.
    ''' </summary>
    Dim INDENT As Long
    ''' <summary>
    ''' Clause keywords in upper case, matched by the worker in array order; the first entry equal
    ''' to "[end]" ends every scan, and the slots after it stay unused.
    ''' </summary>
    Dim KW(100) As String
    ''' <summary>
    ''' wInSql is the worker's input copy and is rewritten by its pre-passes, wOutSql is built by
    ''' the worker and read on completion, and wUndo holds the output text from before the last
    ''' selection edit, empty when there is nothing to restore.
    ''' </summary>
    Dim wInSql, wOutSql, wUndo As String

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        Dim wVer = "1.00"
        MsgBox("SQL整形ソフト   SqlSk ver. " & wVer & vbCrLf & vbCrLf & "Copyright (C) zenderix 2006 ")
    End Sub

    ''' <summary>
    ''' Fills KW before any format can run and fixes the starting layout; the splitter is set only
    ''' here, so later resizes keep the current split.
    ''' </summary>
    Private Sub frmSqlSk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        KW(0) = "SELECT"
        KW(1) = "INSERT"
        KW(2) = "UPDATE"
        KW(3) = "DELETE"
        KW(4) = "WHERE"
        KW(5) = "FROM"
        KW(6) = "AND"
        KW(7) = "OR"
        KW(8) = "GROUP"
        KW(9) = "ORDER"
        KW(10) = "UNION"
        KW(11) = "INTERSECT"
        KW(12) = "MINUS"
        KW(13) = "SET"
        KW(14) = "VALUES"
        KW(15) = "HAVING"
        ' ";" is matched like a keyword, so "; " starts a new line; it is not a letter, so it
        ' needs no word start.
        KW(16) = ";"
        KW(17) = "[end]"

        INDENT = 7

        Me.Width = 640
        Me.Height = 480

        pnlMain.Top = 25
        pnlMain.Width = Me.Width - 10
        pnlMain.Height = Me.Height - 90
        pnlMain.SplitterDistance = pnlMain.Height / 2

        cmdClose.Left = Me.Width - 60

        ' Applying the normal size through the same routine as the menu also sets the menu checks
        ' to match.
        subOptionFontNormal()
        stsLabel.Text = ""

    End Sub

    ''' <summary>
    ''' Repeats the sizing from Load with the same margins so the panel and close button follow the
    ''' window.
    ''' </summary>
    Private Sub frmSqlSk_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        pnlMain.Top = 25
        pnlMain.Width = Me.Width - 10
        pnlMain.Height = Me.Height - 90

        cmdClose.Left = Me.Width - 60

    End Sub

    ''' <summary>
    ''' Menu and button both start a format through subGo.
    ''' </summary>
    Private Sub mnuFileGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileGo.Click
        subGo()

    End Sub

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        subGo()

    End Sub

    Private Sub subGo()

        ' BackgroundWorker allows no overlapping runs, so a press while a format is still running
        ' is let go, before wInSql can change under the running one.
        If BackgroundWorker1.IsBusy Then Exit Sub

        ' If the box held text, clearing it raises TextChanged, which empties wUndo, so an undo
        ' cannot bring back text from before this format.
        txtOutSql.Text = ""
        wInSql = txtInSql.Text

        ' DoWork runs on a worker thread and must not touch controls, so the input text is copied
        ' into wInSql here first.
        BackgroundWorker1.RunWorkerAsync()


    End Sub

 
    ''' <summary>
    ''' Builds wOutSql from wInSql in one left-to-right pass with a 1-based index n. b is 1 while
    ''' the last output ends a token (start of text, a space, an operator, a comma or a keyword),
    ''' and while it is 1 further spaces are dropped, so runs of spaces shrink to one and leading
    ''' spaces vanish; p is the open-parenthesis depth that sets each new line's indent. For example
    ''' "select a from t" gives the lines "select a " and "  from t".
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim n, m, l As Integer
        Dim b As Integer = 1
        Dim p As Long = 0

        wOutSql = ""


        '-- TAB to Space (1)
        wInSql = wInSql.Replace(vbTab, " ")

        '-- ( 前空白設定
        l = 0
        ' Puts a space between an upper-case keyword and a directly following "(", so "VALUES("
        ' becomes "VALUES (" and meets the keyword-then-space match below; Replace is
        ' case-sensitive, so "values(" is left as is.
        Do While KW(l) <> "[end]"
            wInSql = wInSql.Replace(KW(l) & "(", KW(l) & " (")
            l = l + 1
        Loop

        n = 0
        Do While n < Len(wInSql)
            n = n + 1


            '-- 改行無視
            If Mid(wInSql, n, 1) = vbCr Then
                GoTo NEXT_n
            End If
            If Mid(wInSql, n, 1) = vbLf Then
                GoTo NEXT_n
            End If

            ' These three tests keep one space per run: a non-space clears b, the first space sets
            ' it and is copied by the fall-through at the end, and any space while b is 1 is
            ' skipped.
            If Mid(wInSql, n, 1) <> " " And b = 1 Then
                b = 0
            End If

            If Mid(wInSql, n, 1) = " " And b = 1 Then
                GoTo NEXT_n
            End If
            If Mid(wInSql, n, 1) = " " And b = 0 Then
                b = 1
            End If

            '-- 演算子前後空白設定 2文字
            If Mid(wInSql, n, 2) = "!=" Or _
               Mid(wInSql, n, 2) = "^=" Or _
               Mid(wInSql, n, 2) = "<>" Or _
               Mid(wInSql, n, 2) = "<=" Or _
               Mid(wInSql, n, 2) = ">=" Then

                ' Two-character operators are tested before the single ones so "<=" is not split
                ' into "<" and "=". A space is put before the operator only if the input has none
                ' there, and one always after; e.g. "a<=b" becomes "a <= b".
                If n > 1 AndAlso Mid(wInSql, n - 1, 1) <> " " Then wOutSql = wOutSql & Space(1)
                wOutSql = wOutSql & Mid(wInSql, n, 2) & Space(1)
                ' Skips the operator's second character; the loop adds the other 1.
                n = n + 2 - 1
                ' b = 1 drops any spaces after the operator, since one was just written.
                b = 1
                GoTo NEXT_n
            End If

            '-- 演算子前後空白設定 1文字
            If Mid(wInSql, n, 1) = "=" Or _
               Mid(wInSql, n, 1) = "<" Or _
               Mid(wInSql, n, 1) = ">" Then

                ' Same spacing for "=", "<" and ">"; "x=1" becomes "x = 1".
                If n > 1 AndAlso Mid(wInSql, n - 1, 1) <> " " Then wOutSql = wOutSql & Space(1)
                wOutSql = wOutSql & Mid(wInSql, n, 1) & Space(1)
                b = 1
                GoTo NEXT_n
            End If

            '-- (
            If Mid(wInSql, n, 1) = "(" Then p = p + 1
            '-- )
            If Mid(wInSql, n, 1) = ")" And p > 0 Then p = p - 1
            '-- ,
            If Mid(wInSql, n, 1) = "," Then
                ' Parentheses are counted above but copied by the fall-through; an unmatched ")"
                ' leaves p at 0. After a comma the rest goes on a new line indented INDENT plus
                ' INDENT per open parenthesis: 7 spaces at depth 0, 14 at depth 1.
                wOutSql = wOutSql & Mid(wInSql, n, 1) & vbCrLf & Space(INDENT) & Space(INDENT * p)
                b = 1
                GoTo NEXT_n
            End If

 
            '-- キーワード前後設定
            l = 0
            ' The keyword list is scanned until the "[end]" sentinel, so KW must always end with
            ' it. A match needs the keyword followed by a space and ignores case. A word keyword
            ' must also start a word, so "color " holds no "OR ".
            Do While KW(l) <> "[end]"

                m = Len(KW(l))
                ' Char.IsLetterOrDigit(wInSql, n - 2) reads the 0-based index n - 2, which is the
                ' character just before position n.
                If UCase(Mid(wInSql, n, m + 1)) = KW(l) & " " AndAlso _
                   Not (n > 1 AndAlso Char.IsLetter(KW(l), 0) AndAlso _
                        (Char.IsLetterOrDigit(wInSql, n - 2) Or Mid(wInSql, n - 1, 1) = "_")) Then
                    ' No line break before the first output, so a statement starting with a
                    ' keyword has no blank first line.
                    If wOutSql <> "" Then
                        wOutSql = wOutSql & vbCrLf
                    End If
                    wOutSql = wOutSql & Space(INDENT * p)
                    ' Keywords shorter than six letters are padded on the left, so "FROM " becomes
                    ' "  FROM " and ends at column 7 like "SELECT "; longer ones such as
                    ' "INTERSECT" are not padded.
                    If 6 > m Then
                        wOutSql = wOutSql & Space(6 - m)
                    End If
                    ' Copies the keyword and its space as typed, keeping the input's letter case.
                    wOutSql = wOutSql & Mid(wInSql, n, m + 1)
                    ' n lands on the space after the keyword and the loop steps past it; b = 1
                    ' then drops any further spaces.
                    n = n + m
                    b = 1
                    ' Jumps straight to the end of the outer loop, leaving the keyword scan
                    ' without the fall-through copy.
                    GoTo NEXT_l
                End If
                l = l + 1
            Loop

            ' Any character not handled above, including the first space of a run and parentheses,
            ' is copied as is.
            wOutSql = wOutSql & Mid(wInSql, n, 1)

NEXT_l:
NEXT_n:


        Loop

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' RunWorkerCompleted is raised on the UI thread, so the result can be written to the
        ' control here. A run that failed shows its error instead of a partial result.
        If e.Error IsNot Nothing Then
            MsgBox(e.Error.Message)
            Exit Sub
        End If
        txtOutSql.Text = wOutSql

    End Sub

    Private Sub mnuOptionFontNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionFontNormal.Click
        subOptionFontNormal()
    End Sub

    ''' <summary>
    ''' The three font routines act as one choice: each sets both boxes to the same size (10, 12 or
    ''' 8 points here) and checks only its own menu item.
    ''' </summary>
    Sub subOptionFontNormal()

        txtInSql.Font = New Font("ＭＳ ゴシック", 10)
        txtOutSql.Font = New Font("ＭＳ ゴシック", 10)

        mnuOptionFontNormal.Checked = True
        mnuOptionFontBig.Checked = False
        mnuOptionFontSmall.Checked = False


    End Sub

    Private Sub mnuOptionFontBig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionFontBig.Click
        subOptionFontBig()
    End Sub

    Sub subOptionFontBig()

        txtInSql.Font = New Font("ＭＳ ゴシック", 12)
        txtOutSql.Font = New Font("ＭＳ ゴシック", 12)

        mnuOptionFontNormal.Checked = False
        mnuOptionFontBig.Checked = True
        mnuOptionFontSmall.Checked = False


    End Sub

    Private Sub mnuOptionFontSmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionFontSmall.Click
        subOptionFontSmall()
    End Sub

    Sub subOptionFontSmall()

        txtInSql.Font = New Font("ＭＳ ゴシック", 8)
        txtOutSql.Font = New Font("ＭＳ ゴシック", 8)


        mnuOptionFontNormal.Checked = False
        mnuOptionFontBig.Checked = False
        mnuOptionFontSmall.Checked = True

    End Sub

    Private Sub mnuEditCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCopy.Click
        subEditCopy()
    End Sub

    ''' <summary>
    ''' Both boxes are checked in turn, so when both hold a selection the output box is copied last
    ''' and its text stays on the clipboard.
    ''' </summary>
    Private Sub subEditCopy()

        If txtInSql.SelectedText <> "" Then
            txtInSql.Copy()
        End If
        If txtOutSql.SelectedText <> "" Then
            txtOutSql.Copy()
        End If

    End Sub

    Private Sub mnuEditCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCut.Click
        subEditCut()
    End Sub

    ''' <summary>
    ''' Same order as copy: with selections in both boxes, both are cut and the clipboard keeps the
    ''' output box's text.
    ''' </summary>
    Private Sub subEditCut()

        If txtInSql.SelectedText <> "" Then
            txtInSql.Cut()
        End If
        If txtOutSql.SelectedText <> "" Then
            txtOutSql.Cut()
        End If

    End Sub

    Private Sub mnuEditPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditPaste.Click
        subEditPaste()
    End Sub

    ''' <summary>
    ''' Pastes only when the clipboard offers text, and only into the box that has focus.
    ''' </summary>
    Private Sub subEditPaste()

        Dim wData = Clipboard.GetDataObject
        If wData IsNot Nothing AndAlso wData.GetDataPresent(DataFormats.Text) Then
            If txtInSql.Focused Then
                txtInSql.Paste()
            End If
            If txtOutSql.Focused Then
                txtOutSql.Paste()
            End If
        End If

    End Sub

    Private Sub mnuEditSelectedAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSelectedAll.Click
        subEditSelectAll()
    End Sub

    Private Sub subEditSelectAll()

        If txtInSql.Focused Then
            txtInSql.SelectAll()
        End If
        If txtOutSql.Focused Then
            txtOutSql.SelectAll()
        End If

    End Sub

    Private Sub mnuEditUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditUndo.Click
        subEditUndo()
    End Sub
    ''' <summary>
    ''' Undo in the output box first restores wUndo, the text from before the last indent or comma
    ''' edit, and only when that is empty falls back to the box's own undo. Assigning Text raises
    ''' TextChanged, which also empties wUndo, so this restore works once.
    ''' </summary>
    Private Sub subEditUndo()

        If txtInSql.Focused Then
            txtInSql.Undo()
        End If
        If txtOutSql.Focused Then
            If wUndo <> "" Then
                txtOutSql.Text = wUndo
                wUndo = ""
            Else
                txtOutSql.Undo()
            End If
        End If

    End Sub

    Private Sub mnuFileClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClear.Click
        subClear()

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        subClear()

    End Sub

    Private Sub subClear()

        txtInSql.Text = ""
        txtOutSql.Text = ""


    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        subClose()

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        subClose()

    End Sub

    Private Sub subClose()

        Me.Close()

    End Sub

    Private Sub mnuEditIndentToLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditIndentToLeft.Click
        subIndentToLeft()
    End Sub

    Private Sub btnIndentToLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndentToLeft.Click
        subIndentToLeft()
    End Sub

    ''' <summary>
    ''' Removes one INDENT of 7 spaces after each line break in the selection and from its start
    ''' when it begins with 7 spaces; lines with fewer leading spaces are left alone. Example: "
    ''' a" + CRLF + "              b" becomes "a" + CRLF + "       b".
    ''' </summary>
    Private Sub subIndentToLeft()

        Dim wBuf As String
        Dim pSelStart As Integer
        Dim wStr As String

        If txtOutSql.SelectedText <> "" Then

            wBuf = txtOutSql.Text

            pSelStart = txtOutSql.SelectionStart

            wStr = txtOutSql.SelectedText.Replace(vbCrLf & Space(INDENT), vbCrLf)
            If Mid(wStr, 1, INDENT) = Space(INDENT) Then
                wStr = Mid(wStr, INDENT + 1, Len(wStr) - INDENT)
            End If

            ' Replacing the selection raises TextChanged, which empties wUndo, so wUndo is saved
            ' only after it; the replaced text is reselected so the command can be repeated.
            txtOutSql.SelectedText = wStr
            txtOutSql.Focus()
            txtOutSql.Select(pSelStart, Len(wStr))
            wUndo = wBuf

        End If

    End Sub

    Private Sub mnuEditIndentToRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditIndentToRight.Click
        subIndentToRight()
    End Sub

    Private Sub btnIndentToRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndentToRight.Click
        subIndentToRight()
    End Sub

    Private Sub subIndentToRight()
        Dim wBuf As String
        Dim pSelStart As Integer
        Dim wStr As String

        If txtOutSql.SelectedText <> "" Then

            wBuf = txtOutSql.Text

            pSelStart = txtOutSql.SelectionStart

            ' Adds 7 spaces at the selection start and after every line break in it; a selection
            ' ending in a line break also puts spaces at the start of the next line.
            wStr = Space(INDENT) & txtOutSql.SelectedText.Replace(vbCrLf, vbCrLf & Space(INDENT))
            txtOutSql.SelectedText = wStr
            txtOutSql.Focus()
            txtOutSql.Select(pSelStart, Len(wStr))
            ' As in the left shift, wUndo is set after the text change so TextChanged does not
            ' clear it.
            wUndo = wBuf

        End If

    End Sub

    Private Sub mnuEditSetCRLF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSetCRLF.Click
        subSetCRLF()

    End Sub

    Private Sub btnSetCRLF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetCRLF.Click
        subSetCRLF()

    End Sub

    ''' <summary>
    ''' Puts a line break after each comma in the selection, without indent. wUndo is saved even
    ''' with no selection, so an undo then restores the same text.
    ''' </summary>
    Private Sub subSetCRLF()

        Dim wBuf As String
        wBuf = txtOutSql.Text

        If txtOutSql.SelectedText <> "" Then
            txtOutSql.SelectedText = txtOutSql.SelectedText.Replace(",", "," & vbCrLf)
        End If
        txtOutSql.Focus()
        wUndo = wBuf

    End Sub

    Private Sub mnuEditReSetCRLF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditReSetCRLF.Click
        subReSetCRLF()

    End Sub

    Private Sub cmdResetCRLF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetCRLF.Click
        subReSetCRLF()
    End Sub

    ''' <summary>
    ''' Joins comma-separated lines: each comma-line-break pair first loses its break, so the indent
    ''' spaces then sit right after the comma and are removed next.
    ''' </summary>
    Private Sub subReSetCRLF()
        Dim wBuf As String
        Dim wStr As String
        Dim n As Integer

        wBuf = txtOutSql.Text

        If txtOutSql.SelectedText <> "" Then
            wStr = txtOutSql.SelectedText
            wStr = wStr.Replace("," & vbCrLf, ",")
            ' The widths run from 1000 down so each run is removed whole at the n equal to its
            ' length; going upward, n = 1 would take one space from a run of 14, and the later
            ' widths would leave 4 behind.
            For n = 1000 To 1 Step -1
                wStr = wStr.Replace("," & Space(n), ",")
            Next
            txtOutSql.SelectedText = wStr
        End If
        txtOutSql.Focus()
        wUndo = wBuf
    End Sub

    ''' <summary>
    ''' Any change to the output text, including the worker's result and the edit commands' own
    ''' replacements, drops the saved undo text.
    ''' </summary>
    Private Sub txtOutSql_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOutSql.TextChanged
        wUndo = ""
    End Sub

    ''' <summary>
    ''' Hover and enter handlers show a hint in the status label and the leave handlers clear it;
    ''' MouseHover fires only after the pointer rests, while MouseEnter fires at once.
    ''' </summary>
    Private Sub txtInSql_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInSql.MouseHover
        stsLabel.Text = "整形前SQL入力領域"
    End Sub

    Private Sub txtInSql_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInSql.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub txtOutSql_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOutSql.MouseHover
        stsLabel.Text = "整形後SQL出力領域"
    End Sub

    Private Sub txtOutSql_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOutSql.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub cmdGo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGo.MouseEnter
        stsLabel.Text = "「整形前SQL入力領域」を整形して「整形後SQL出力領域」へ出力"
    End Sub

    Private Sub cmdGo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGo.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub cmdClear_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.MouseEnter
        stsLabel.Text = "「整形前SQL入力領域」と「整形後SQL出力領域」の消去"
    End Sub

    Private Sub cmdClear_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClear.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub btnIndentToLeft_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIndentToLeft.MouseHover
        stsLabel.Text = "選択範囲を左へインデント"
    End Sub

    Private Sub btnIndentToLeft_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIndentToLeft.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub btnIndentToRight_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIndentToRight.MouseHover
        stsLabel.Text = "選択範囲を右へインデント"
    End Sub

    Private Sub btnIndentToRight_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIndentToRight.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub cmdResetCRLF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdResetCRLF.MouseEnter
        stsLabel.Text = "選択範囲のカンマ("","")後の改行をリセット"
    End Sub

    Private Sub cmdResetCRLF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdResetCRLF.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub btnSetCRLF_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetCRLF.MouseHover
        stsLabel.Text = "選択範囲のカンマ("","")後へ改行をセット"
    End Sub

    Private Sub btnSetCRLF_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetCRLF.MouseLeave
        stsLabel.Text = ""
    End Sub

    Private Sub cmdClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.MouseEnter
        stsLabel.Text = "SqlSk 終了"
    End Sub

    Private Sub cmdClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.MouseLeave
        stsLabel.Text = ""
    End Sub
End Class
