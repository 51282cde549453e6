''' <summary>
''' Lists the scripts found in a text file and hands the chosen script's commands to another screen.
''' The script text is shared through Form1.ScriptText. It is loaded from welterexscripts.txt in the
''' current directory when the control is first shown and that text is still empty, or from a file
''' picked with the Browse label. ParseScriptText lists every line starting with "$" as a script
''' name. btnNext_Click scans the same text again to collect the lines under the selected name,
''' stores them and the name on Form1, and switches to ucScriptsRun. The link labels show Font0
''' while hovered and Font1 otherwise.
''' </summary>
Public Class ucScripts

    Dim Font0 As New Drawing.Font("Sans Serif", 12, Drawing.FontStyle.Regular)
    Dim Font1 As New Drawing.Font("Sans Serif", 12, Drawing.FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ParentChanged
        ' ParentChanged also fires when the control is removed, so this check limits the work to
        ' when it has just been placed in Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then 'Now the UC is the parent, not Nothing
            ' The file is only read while no text is held, so text loaded through Browse survives
            ' later visits. A failed read is ignored and leaves the text empty.
            If Form1.ScriptText.Length = 0 Then 'do this if trying to load script file
                Dim ScriptsFileName As String = Environment.CurrentDirectory & "\welterexscripts.txt"
                If My.Computer.FileSystem.FileExists(ScriptsFileName) Then
                    Try
                        Form1.ScriptText = My.Computer.FileSystem.ReadAllText(ScriptsFileName)
                    Catch ex As Exception
                    End Try
                End If
            End If
            ParseScriptText()
        End If
    End Sub

    Private Sub ParseScriptText()

        boxScripts.Items.Clear()
        If Form1.ScriptText.Length > 0 Then
            'parse the file for the scripts
            Dim SL() As String = Split(Replace(Form1.ScriptText, vbCrLf, vbLf), vbLf)
            For i As Integer = 0 To UBound(SL)
                Dim ln As String = SL(i)
                If ln.StartsWith("$") Then
                    ' Replace strips every "$" in the line, not just the leading one.
                    boxScripts.Items.Add(Replace(ln, "$", ""))
                End If
            Next
        End If

        If boxScripts.Items.Count > 0 Then
            boxScripts.SelectedIndex = 0
            boxScripts.Enabled = True
            btnNext.Enabled = True
        Else
            ' The placeholder keeps the box from looking blank, and disabling the box and btnNext
            ' stops it being run as a script.
            boxScripts.Items.Add("No Scripts Available")
            boxScripts.SelectedIndex = 0
            boxScripts.Enabled = False
            btnNext.Enabled = False
        End If

    End Sub

    Private Sub BackMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' XButton1 is the mouse's back side button.
        If e.Button = MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucHome)
        End If
    End Sub

    Private Sub lblHome_Click(sender As System.Object, e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click

        Dim ScriptName As String = boxScripts.SelectedItem
        Dim ScriptCommands As String = ""
        Dim InScript As Boolean = False

        If Form1.ScriptText.Length > 0 Then

            'parse the file for the scripts
            Dim SL() As String = Split(Replace(Form1.ScriptText, vbCrLf, vbLf), vbLf)
            For i As Integer = 0 To UBound(SL)
                Dim ln As String = SL(i)
                If ln.StartsWith("$") Then
                    ' A matching header switches collection on and any other "$" line switches it
                    ' off. With lines "$A", "x", "$B", "y", "$A", "z" and A selected, the result
                    ' is "x" & vbCrLf & "z".
                    If ln = "$" & ScriptName Then
                        InScript = True
                    Else
                        InScript = False
                    End If
                Else
                    If InScript Then
                        ' Lines are joined with CRLF. A blank line met while the result is still
                        ' empty leaves it empty, so leading blank lines are dropped.
                        If ScriptCommands.Length = 0 Then
                            ScriptCommands = ln
                        Else
                            ScriptCommands = ScriptCommands & vbCrLf & ln
                        End If
                    End If
                End If
            Next

        Else
            MsgBox("Error, script cannot be read. Please reload scripts file.")
        End If

        ' This is also reached after the read error above, so empty text shows both messages.
        If ScriptCommands.Length = 0 Then
            MsgBox("Sorry, that script doesn't contain any commands.")
        Else
            Form1.TheScriptCommands = ScriptCommands
            Form1.TheScriptName = ScriptName
            Form1.GoToUC(Form1.ucScriptsRun)
        End If

    End Sub

    Private Sub lblBrowse_Click(sender As System.Object, e As System.EventArgs) Handles lblBrowse.Click

        Dim dlgOpen As New OpenFileDialog
        dlgOpen.Title = "Open Scripts File"
        dlgOpen.InitialDirectory = Environment.CurrentDirectory
        dlgOpen.FileName = "welterexscripts.txt"
        dlgOpen.Filter = "txt files (*.txt)|*.txt"
        dlgOpen.FilterIndex = 2

        If dlgOpen.ShowDialog = Windows.Forms.DialogResult.OK Then
            If My.Computer.FileSystem.FileExists(dlgOpen.FileName) Then
                Try
                    ' If the read fails, the previous text is kept and is still re-parsed below.
                    Form1.ScriptText = My.Computer.FileSystem.ReadAllText(dlgOpen.FileName)
                Catch ex As Exception
                End Try
            End If
            ParseScriptText()
        End If

    End Sub

    Private Sub lblBrowse_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblBrowse.MouseEnter
        lblBrowse.Font = Font0
    End Sub

    Private Sub lblBrowse_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblBrowse.MouseLeave
        lblBrowse.Font = Font1
    End Sub

    Private Sub lblDownload_Click(sender As System.Object, e As System.EventArgs) Handles lblDownload.Click
        Form1.GoToUC(Form1.ucScriptsDownload)
    End Sub

    Private Sub lblDownload_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblDownload.MouseEnter
        lblDownload.Font = Font0
    End Sub

    Private Sub lblDownload_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblDownload.MouseLeave
        lblDownload.Font = Font1
    End Sub

End Class
