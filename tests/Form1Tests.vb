''' <summary>
''' Tests NordeTec's Form1 through its real controls: startup through the program's MyApplication,
''' the help labels, the five update buttons and both ways of leaving. Protected members are reached
''' through a subclass or by reflection. Confirm boxes are answered by Answer, whose timer must
''' start before the action that opens the box.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Reaches the main form that the program's own MyApplication creates on start.
    ''' </summary>
    Private Class StartProbe
        Inherits NordeTec.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected in the application base class; calling it fills MainForm
        ''' without running the application.
        ''' </summary>
        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Clicks the named button of the Confirm box once it opens; the timer stops when it has.
    ''' </summary>
    Private Shared Function Answer(button As String) As Timer
        ' Polls every 50 ms through the message loop, so it can click while the caller is still
        ' waiting inside the Confirm box.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim confirm = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Confirm")
                If confirm IsNot Nothing Then
                    ' Stopping first prevents a second click; callers take Enabled = False as
                    ' proof that the box appeared and was answered.
                    timer.Stop()
                    confirm.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                End If
            End Sub
        timer.Start()
        Return timer
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsResources()
        Dim form = New StartProbe().CreateMainForm()
        Assert.IsType(Of NordeTec.Form1)(form)
        form.Show()
        Assert.NotNull(form.Icon)
        Assert.Equal(New Drawing.Size(628, 458), form.BackgroundImage.Size)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub EachHelpLinkHasItsPageAsHtml()
        Dim form As New NordeTec.Form1()
        form.Show()
        ' OnClick is protected, so reflection raises each label's Click as a user would; the
        ' handlers need only not throw.
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each link As Label In {form.HowTo, form.Troubleshooting, form.UpdateLog}
            onClick.Invoke(link, {EventArgs.Empty})
        Next
        Assert.StartsWith("<html>", NordeTec.My.Resources.HowToUpdate)
        Assert.Contains("<h2>How To Update</h2>", NordeTec.My.Resources.HowToUpdate)
        Assert.Contains("<h2>Troubleshooting</h2>", NordeTec.My.Resources.Troubleshooting)
        Assert.Contains("<h2>Firmware revisions</h2>", NordeTec.My.Resources.UpdateLog)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub EachUpdateButtonRunsItsModelsScriptInTheProgramFolderAndWaits()
        ' Removing the old log lets the expected list start empty, one line per click.
        File.Delete("/NordeTec/update.log")
        Dim form As New NordeTec.Form1()
        form.Show()
        Dim expected As New List(Of String)
        For Each run In {(form.Update150, "classic150upALL.bat"), (form.Update200, "classic200upALL.bat"),
                         (form.Update250, "classic250upALL.bat"), (form.Update250KS, "classic250KSupALL.bat"),
                         (form.UpdateMNGP, "MNGPupdateALL.bat")}
            run.Item1.PerformClick()
            expected.Add(run.Item2 & " ran in /NordeTec")
            ' Checked right after each click, so the script must have written its line before
            ' PerformClick returns.
            Assert.Equal(expected, File.ReadAllLines("/NordeTec/update.log"))
        Next
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ExitButtonAndClosingTheWindowAskAndOnlyYesEnds()
        For Each leave As Action(Of NordeTec.Form1) In {Sub(f As NordeTec.Form1) f.ExitBtn.PerformClick(), Sub(f As NordeTec.Form1) f.Close()}
            Dim form As New NordeTec.Form1()
            form.Show()
            Dim no = Answer("No")
            leave(form)
            Assert.False(no.Enabled)
            Assert.False(form.IsDisposed)
            Assert.True(form.Visible)
            ' Yes must dispose the form, not merely hide it.
            Dim yes = Answer("Yes")
            leave(form)
            Assert.False(yes.Enabled)
            Assert.True(form.IsDisposed)
        Next
    End Sub

End Class
