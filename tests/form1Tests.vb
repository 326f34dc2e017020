Public Class form1Tests
    Implements IDisposable

    Private ReadOnly NL As String = Environment.NewLine
    Private ReadOnly f As form1

    ' Starts form1 as the program does: My.Application's OnCreateMainForm picks the main form, then it is shown.
    Public Sub New()
        Dim app = _0増やす.My.MyProject.Application
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        f = GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app)
        f.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Start_LoadListsCountsAndChecksCopy()
        Assert.Equal(Enumerable.Range(0, 7).Cast(Of Object)(), f.cmbQty.Items.Cast(Of Object)())
        Assert.Equal(-1, f.cmbQty.SelectedIndex)
        Assert.True(f.cbCopy.Checked)
        Assert.Equal("", f.txtBefore.Text)
        Assert.Equal("", f.txtAfter.Text)
    End Sub
End Class
