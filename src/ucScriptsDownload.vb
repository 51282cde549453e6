' Downloads a text file from a user-supplied URL on a BackgroundWorker thread, shows progress and
' status, and lets the user save the result to disk. The download button starts the worker and
' then becomes a cancel button. The worker sends every UI update through Me.Invoke to
' ReportDownloadStatus, using the percent argument as a code. That code path hands the finished
' text to Form1.ScriptText, which the save button writes out. The navigation labels and the mouse
' back button return to other pages through Form1.GoToUC.
Imports System.Net
Imports System.IO
Imports System.Text


Public Class ucScriptsDownload
    ''' <summary>
    ''' Font0 is applied while the pointer is over a label and Font1 when it leaves, so the
    ''' navigation labels show underlined except while hovered.
    ''' </summary>
    Private Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    Private Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged fires on removal as well as insertion, so the view is reset only when the
        ' control is actually placed in Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            tbURL.Text = Form1.ScriptDefaultURL
            pb1.Visible = False
            lblStatus.Visible = False
            btnSave.Visible = False
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse back button, which returns to the scripts page.
        If e.Button = Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucScripts)
        End If
    End Sub

    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub
    Private Sub lblScripts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScripts.Click
        Form1.GoToUC(Form1.ucScripts)
    End Sub
    Private Sub lblScripts_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScripts.MouseEnter
        lblScripts.Font = Font0
    End Sub
    Private Sub lblScripts_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScripts.MouseLeave
        lblScripts.Font = Font1
    End Sub

    Private Sub btnDownload_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        ' The button text doubles as the state flag, and "Cancel" means a worker run was started.
        If btnDownload.Text = "Download" Then
            btnSave.Visible = False
            lblStatus.Visible = True
            If tbURL.Text.Length < 5 Then
                MsgBox("Please enter a URL to download from.")
                Exit Sub
            End If
            BackGroundWorkerDownloadScript.Dispose()
            BackGroundWorkerDownloadScript.WorkerReportsProgress = True
            BackGroundWorkerDownloadScript.WorkerSupportsCancellation = True
            ' Only element 0 is filled, and DoWork reads the URL back by casting e.Argument to
            ' Object().
            Dim WorkArguments(2) As Object
            WorkArguments(0) = tbURL.Text
            Try
                ' RunWorkerAsync throws while the worker is still busy, for example after a cancel
                ' before DoWork has exited, and the catch below handles that case.
                BackGroundWorkerDownloadScript.RunWorkerAsync(WorkArguments)
                btnDownload.Text = "Cancel"
            Catch ex As Exception
                MsgBox("The previous download is still finishing. Please try again in a moment.")
            End Try
        Else
            ' CancelAsync only sets CancellationPending, so the worker stops at its next check,
            ' which happens before the request or before the next 4096-byte read.
            BackGroundWorkerDownloadScript.CancelAsync()
            btnDownload.Text = "Download"
        End If
    End Sub
    Private WithEvents BackGroundWorkerDownloadScript As New System.ComponentModel.BackgroundWorker
    Private Sub BackGroundWorkerCheckForUpdates_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackGroundWorkerDownloadScript.DoWork
        Dim ScriptDownloadURL As String
        ScriptDownloadURL = CStr(CType(e.Argument, Object())(0))
        Dim ScriptReceiveStream As System.Net.WebResponse
        Dim ScriptText As String = ""


        ' DoWork runs off the UI thread, so every control update goes through Invoke with this
        ' delegate.
        Dim status As New ReportDownloadStatusSafe(AddressOf ReportDownloadStatus)
        If BackGroundWorkerDownloadScript.CancellationPending Then
            Me.Invoke(status, "Download aborted by user", 1000)
            Exit Sub
        End If
        Me.Invoke(status, "Downloading script file", -1)
        Try
            ScriptReceiveStream = System.Net.WebRequest.Create(ScriptDownloadURL).GetResponse
        Catch ex As Exception
            Me.Invoke(status, "Script file download failed: " & ex.Message, 1000)
            Exit Sub
        End Try
        ' ContentLength is -1 when the server sends no length, and then no progress is reported.
        Dim ScriptLength As Long = ScriptReceiveStream.ContentLength
        Dim BytesReceived As Integer = 0

        Do
            If BackGroundWorkerDownloadScript.CancellationPending Then
                ScriptReceiveStream.Close()
                Me.Invoke(status, "Download aborted by user", 1000)
                Exit Sub
            End If
            Dim ScriptDownloadBuffer(4095) As Byte 'BufferSize
            Dim count As Integer
            Try
                count = ScriptReceiveStream.GetResponseStream.Read(ScriptDownloadBuffer, 0, 4096)
            Catch ex As Exception
                ScriptReceiveStream.Close()
                Me.Invoke(status, "Script file download failed: " & ex.Message, 1000)
                Exit Sub
            End Try
            BytesReceived += count
            If ScriptLength > 0 Then
                ' For 8192 of 20000 bytes, 819200 / 20000 = 40.96, which CShort rounds to 41.
                Dim ProgressPercent As Integer = CShort((BytesReceived * 100) / ScriptLength)
                Me.Invoke(status, ProgressPercent.ToString(), ProgressPercent) 'This will call a Sub on the main thread based on the 'status' value passed in
            End If
            ' A read of 0 marks the end of the stream, and the progress line above has already run
            ' once more for that empty read.
            If count = 0 Then
                Exit Do
            End If
            ' Each chunk is decoded as ASCII separately, so any non-ASCII byte becomes '?'.
            ScriptText = ScriptText & Encoding.ASCII.GetString(ScriptDownloadBuffer, 0, count)

        Loop
        ScriptReceiveStream.GetResponseStream.Close() 'Close stream to save memory
        ' Code 999 carries the whole downloaded text instead of a status message.
        Me.Invoke(status, ScriptText, 999) 'This will call a Sub on the main thread based on the 'status' value passed in
        Me.Invoke(status, "Script file download complete, (" & BytesReceived & " bytes)", 1000)
    End Sub
    Public Delegate Sub ReportDownloadStatusSafe(ByVal status As String, ByVal percent As Integer)
    ''' <summary>
    ''' The percent values are codes: -1 sets the status text and hides the bar, 999 stores the
    ''' text, 1000 posts a final message and re-arms the button, and any other value moves the
    ''' progress bar.
    ''' </summary>
    Private Sub ReportDownloadStatus(ByVal status As String, ByVal percent As Integer)
        If percent = -1 Then
            pb1.Visible = False
            lblStatus.Text = status
            Exit Sub
        End If
        If percent = 999 Then
            ' An empty download leaves Save hidden and Form1.ScriptText unchanged.
            If status.Length > 0 Then
                btnSave.Visible = True
                Form1.ScriptText = status
            End If
        ElseIf percent = 1000 Then
            pb1.Visible = False
            lblStatus.Text = status
            btnDownload.Text = "Download"
        Else
            pb1.Visible = True
            pb1.Value = percent
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Save As New SaveFileDialog
        Save.InitialDirectory = Environment.CurrentDirectory
        Save.FileName = "welterexscripts.txt"
        Save.Filter = "txt files (*.txt)|*.txt"
        Save.FilterIndex = 2

        If Save.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites an existing file instead of appending to it.
            Dim sw As New StreamWriter(Save.FileName, False)
            sw.Write(Form1.ScriptText)
            sw.Close()
        End If
    End Sub
End Class
