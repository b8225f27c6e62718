' Provides an updater window with several parts: menu buttons switch an embedded browser between
' three HTML pages stored as resources, one button opens the local script folder in Explorer, and
' each update button runs one batch script from that folder and waits for it to finish. Closing is
' guarded by a Yes/No question in FormClosing, so a close request can be refused. The handlers
' share no state; each acts on its own.
Imports Microsoft.VisualBasic
Imports System
Imports System.IO.Directory
Imports System.IO.Path

Public Class Form1

    

    Private Sub Form_Shown() Handles MyBase.Shown
        ' Runs each time the form is shown, so the help page is the first thing in the browser;
        ' setting DocumentText replaces whatever page was loaded before.
        WebBrowser1.DocumentText = My.Resources.HowToUpdate
    End Sub

    Private Sub ExitBtn_Click(sender As System.Object, e As System.EventArgs) Handles ExitBtn.Click

        Select Case (MsgBox("Are you sure you want to exit the updater?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm"))

            Case MsgBoxResult.Yes

                ' Disposing tears the form down directly; the No branch only returns and leaves
                ' the window as it was.
                Me.Dispose()


            Case MsgBoxResult.No
                Return

        End Select

    End Sub

    Private Sub Form_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Raised for close requests such as the title bar button, so the same question guards
        ' these ways out too.
        Select Case (MsgBox("Are you sure you want to exit the updater?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm"))

            Case MsgBoxResult.Yes

                ' Answering Yes lets the close go on, which ends the updater.
                e.Cancel = False
            Case MsgBoxResult.No

                ' Cancelling keeps the window open and the updater running.
                e.Cancel = True

        End Select
    End Sub

    Private Sub UpdateLog_Click(sender As System.Object, e As System.EventArgs) Handles UpdateLog.Click
        WebBrowser1.DocumentText = My.Resources.UpdateLog

    End Sub

    Private Sub HowTo_Click(sender As System.Object, e As System.EventArgs) Handles HowTo.Click
        WebBrowser1.DocumentText = My.Resources.HowToUpdate
    End Sub

    Private Sub Troubleshooting_Click(sender As System.Object, e As System.EventArgs) Handles Troubleshooting.Click
        WebBrowser1.DocumentText = My.Resources.Troubleshooting
    End Sub

    Private Sub LocalFolder_Click(sender As System.Object, e As System.EventArgs) Handles LocalFolder.Click
        ' Explorer opens on the same folder the update scripts are run from.
        Process.Start("explorer.exe", "C:\NordeTec\")
    End Sub

#Region "update"

    ''' <summary>
    ''' Each update button runs one fixed script from C:\NordeTec\. If that file is missing, Start
    ''' throws.
    ''' </summary>
    Private Sub Update150_Click(sender As System.Object, e As System.EventArgs) Handles Update150.Click


        Dim updateProcess As New Process()
        updateProcess.StartInfo.FileName = "C:\NordeTec\classic150upALL.bat"
        updateProcess.StartInfo.WorkingDirectory = "C:\NordeTec\"
        updateProcess.Start()
        ' WaitForExit runs on the UI thread, so the window stops responding until the script ends.
        ' The working directory set above makes the script's relative paths resolve inside
        ' C:\NordeTec\.
        updateProcess.WaitForExit()
        updateProcess.Dispose()

    End Sub


    Private Sub Update200_Click(sender As System.Object, e As System.EventArgs) Handles Update200.Click

        Dim updateProcess As New Process()
        ' Same steps as the 150 handler; only the script name differs.
        updateProcess.StartInfo.FileName = "C:\NordeTec\classic200upALL.bat"
        updateProcess.StartInfo.WorkingDirectory = "C:\NordeTec\"
        updateProcess.Start()
        updateProcess.WaitForExit()
        updateProcess.Dispose()

    End Sub

    

   
    Private Sub Update250_Click(sender As System.Object, e As System.EventArgs) Handles Update250.Click

       
        Dim updateProcess As New Process()
        updateProcess.StartInfo.FileName = "C:\NordeTec\classic250upALL.bat"
        updateProcess.StartInfo.WorkingDirectory = "C:\NordeTec\"
        updateProcess.Start()
        updateProcess.WaitForExit()
        updateProcess.Dispose()

    End Sub

    Private Sub Update250KS_Click(sender As System.Object, e As System.EventArgs) Handles Update250KS.Click

        Dim updateProcess As New Process()
        ' Same steps again, with the KS variant's own script.
        updateProcess.StartInfo.FileName = "C:\NordeTec\classic250KSupALL.bat"
        updateProcess.StartInfo.WorkingDirectory = "C:\NordeTec\"
        updateProcess.Start()
        updateProcess.WaitForExit()
        updateProcess.Dispose()

    End Sub

    Private Sub UpdateMNGP_Click(sender As System.Object, e As System.EventArgs) Handles UpdateMNGP.Click

        Dim updateProcess As New Process()
        ' Same steps again; this script name does not follow the classic naming pattern.
        updateProcess.StartInfo.FileName = "C:\NordeTec\MNGPupdateALL.bat"
        updateProcess.StartInfo.WorkingDirectory = "C:\NordeTec\"
        updateProcess.Start()
        updateProcess.WaitForExit()
        updateProcess.Dispose()

    End Sub

#End Region

End Class
