''' <summary>
''' xUnit tests that drive form1 through its buttons and check its text boxes and the system
''' clipboard. Each test gets a new instance, so the constructor starts a fresh form the way the
''' application does and Dispose closes it. Dialogs are handled by ClickForMessage, which closes any
''' other open form while the click is still running. Several tests write to the shared clipboard
''' first, so their asserts depend on nothing else changing it meanwhile.
''' </summary>
Public Class form1Tests
    Implements IDisposable

    Private ReadOnly NL As String = Environment.NewLine
    Private ReadOnly f As form1
    ''' <summary>
    ''' Lets reflection reach the non-public instance members used by the constructor and by
    ''' ClickForMessage.
    ''' </summary>
    Private Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ' Starts form1 as the program does: My.Application's OnCreateMainForm picks the main form, then it is shown.
    Public Sub New()
        Dim app = _0増やす.My.MyProject.Application
        ' This call fills MainForm, so it must run before the property is read on the next line.
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        f = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Hidden).GetValue(app)
        f.Show()
        ' Handles pending window messages so the form has finished starting before any test reads
        ' or clicks its controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
        f.Dispose()
    End Sub

    ' Clicks the button; any message box it opens is closed and the message it showed is returned.
    Private Function ClickForMessage(button As Button) As String
        Dim shown As String = Nothing
        ' The timer ticks while PerformClick is still blocked, so it can close the window the
        ' click opened; if no window opens, shown stays Nothing.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot f).ToList()
                    ' Takes the first non-public string field that ends in 。 as the shown message.
                    shown = box.GetType().GetFields(Hidden).
                        Select(Function(fi) TryCast(fi.GetValue(box), String)).FirstOrDefault(Function(s) s IsNot Nothing AndAlso s.EndsWith("。"))
                    box.Close()
                Next
            End Sub
        closer.Start()
        button.PerformClick()
        closer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub Start_LoadListsCountsAndChecksCopy()
        ' The count list holds 0 through 6 with nothing selected, which the no-count test relies
        ' on.
        Assert.Equal(Enumerable.Range(0, 7).Cast(Of Object)(), f.cmbQty.Items.Cast(Of Object)())
        Assert.Equal(-1, f.cmbQty.SelectedIndex)
        Assert.True(f.cbCopy.Checked)
        Assert.Equal("", f.txtBefore.Text)
        Assert.Equal("", f.txtAfter.Text)
    End Sub

    <Fact>
    Public Sub Paste_PutsClipboardTextInBefore()
        Clipboard.SetText("12" & NL & "3")
        f.btnPaste.PerformClick()
        Assert.Equal("12" & NL & "3", f.txtBefore.Text)
    End Sub

    <Fact>
    Public Sub Clear_EmptiesBefore()
        f.txtBefore.Text = "12"
        f.btnClear.PerformClick()
        Assert.Equal("", f.txtBefore.Text)
    End Sub

    <Fact>
    Public Sub Change_AddsZerosAfterEachDigitOfDigitLinesOnly()
        Clipboard.SetText("untouched")
        f.cbCopy.Checked = False
        f.cmbQty.SelectedIndex = 2
        ' With count 2, "12a3" becomes "100200a300" and "  4" becomes "  400", while " // 5" and
        ' "x6" pass through unchanged; the result also ends with a newline.
        f.txtBefore.Text = Join({"12a3", "  4", "", " // 5", "x6"}, NL)
        f.btnChange.PerformClick()
        Assert.Equal(Join({"100200a300", "  400", "", " // 5", "x6", ""}, NL), f.txtAfter.Text)
        ' With copy unchecked, the clipboard keeps its earlier text.
        Assert.Equal("untouched", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Change_WithBreaksAndCopy_WrapsResultAndCopiesItAsShown()
        f.cmbQty.SelectedIndex = 1
        f.txtBefore.Text = "7"
        f.cbBgn.Checked = True
        f.cbEnd.Checked = True
        f.btnChange.PerformClick()
        ' Count 1 turns "7" into "70" plus a newline, and the begin and end options wrap it in
        ' CRLFs.
        Assert.Equal(vbCrLf & "70" & NL & vbCrLf, f.txtAfter.Text)
        Assert.Equal(f.txtAfter.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Change_WithNoCount_AsksForOneAndLeavesAfter()
        f.txtBefore.Text = "1"
        f.txtAfter.Text = "before"
        Assert.Equal("0の数を選択してください。", ClickForMessage(f.btnChange))
        Assert.Equal("before", f.txtAfter.Text)
    End Sub

    <Fact>
    Public Sub Select_SelectsAllOfAfterAndFocusesIt()
        f.txtAfter.Text = "100" & NL & "200"
        f.txtAfter.Focus()
        f.txtAfter.Select(0, 0)
        f.btnSelect.PerformClick()
        Assert.Equal(f.txtAfter.Text, f.txtAfter.SelectedText)
        f.txtBefore.Focus()
        f.btnSelect.PerformClick()
        ' The second click is made with focus elsewhere, to show the button moves focus back.
        Assert.Same(f.txtAfter, f.ActiveControl)
    End Sub

    <Fact>
    Public Sub Copy_PutsAfterOnClipboardWithChosenBreaks()
        f.txtAfter.Text = "100"
        f.cbBgn.Checked = True
        f.btnCopy.PerformClick()
        Assert.Equal(vbCrLf & "100", Clipboard.GetText())
        f.cbBgn.Checked = False
        f.cbEnd.Checked = True
        f.btnCopy.PerformClick()
        Assert.Equal("100" & vbCrLf, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Copy_WithEmptyAfter_SaysSoAndLeavesClipboard()
        Clipboard.SetText("kept")
        ' The after box starts empty, so copying only shows a message.
        Assert.Equal("コピーするテキストがありません。", ClickForMessage(f.btnCopy))
        Assert.Equal("kept", Clipboard.GetText())
    End Sub
End Class
