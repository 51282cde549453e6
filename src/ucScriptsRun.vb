''' <summary>
''' Shows the script named by Form1.TheScriptName and sends its commands on demand. Each time the
''' control is placed into Form1.Panel1, LoadScript rebuilds the rich text box from
''' Form1.TheScriptCommands, colouring lines that start with # red and all others black. btnRun
''' splits the same Form1 text again and passes each non-empty line not starting with # to
''' Form1.SendCommandToReceiver. The labels and the XButton1 mouse button navigate through
''' Form1.GoToUC.
''' </summary>
Public Class ucScriptsRun
    Dim Font0, Font1 As System.Drawing.Font
    Public Sub New()
        ' The label handlers below set Font0 on mouse enter and the underlined Font1 on mouse
        ' leave.
        Font0 = New System.Drawing.Font("Sans Serif", 12, FontStyle.Regular)
        Font1 = New System.Drawing.Font("Sans Serif", 12, FontStyle.Underline)

        InitializeComponent()
    End Sub

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        ' ParentChanged also fires on removal, so the script is loaded only when the new parent is
        ' Panel1.
        If Form1.Panel1.Controls.Contains(Me) Then
            LoadScript()
        End If
    End Sub

    Public Sub LoadScript()
        lblScriptName.Text = Form1.TheScriptName
        Me.rtbScript.Clear()
        ' Only CRLF splits lines, so "a" CRLF CRLF "#b" gives three entries and the empty middle
        ' one is skipped below.
        Dim ScriptLines As String() = Split(Form1.TheScriptCommands, vbCrLf)

        For i As Integer = 0 To UBound(ScriptLines)
            Dim x As String = ScriptLines(i)

            If x.Length > 0 Then
                ' The first kept line sets Text directly so the box does not begin with a line
                ' break.
                If Me.rtbScript.TextLength = 0 Then
                    Me.rtbScript.SelectionStart = 0
                    Me.rtbScript.Text = x
                    Me.rtbScript.SelectionLength = x.Length
                    If x.StartsWith("#") Then
                        Me.rtbScript.SelectionColor = Color.Red
                    Else
                        Me.rtbScript.SelectionColor = Color.Black
                    End If
                Else
                    Me.rtbScript.AppendText(vbCrLf & x)
                    ' The appended line is selected from the end, e.g. length 10 after appending
                    ' "ab" gives start 8.
                    Me.rtbScript.SelectionStart = Me.rtbScript.TextLength - x.Length
                    Me.rtbScript.SelectionLength = x.Length
                    If x.StartsWith("#") Then
                        Me.rtbScript.SelectionColor = Color.Red
                    Else
                        Me.rtbScript.SelectionColor = Color.Black
                    End If
                End If
            End If
        Next

    End Sub

    Private Sub BackMouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.XButton1 Then Form1.GoToUC(Form1.ucScripts)
    End Sub

    Private Sub lblHome_Click(sender As Object, e As EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub

    Private Sub lblHome_MouseEnter(sender As Object, e As EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub

    Private Sub lblHome_MouseLeave(sender As Object, e As EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblScripts_Click(sender As Object, e As EventArgs) Handles lblScripts.Click
        Form1.GoToUC(Form1.ucScripts)
    End Sub

    Private Sub lblScripts_MouseEnter(sender As Object, e As EventArgs) Handles lblScripts.MouseEnter
        lblScripts.Font = Font0
    End Sub

    Private Sub lblScripts_MouseLeave(sender As Object, e As EventArgs) Handles lblScripts.MouseLeave
        lblScripts.Font = Font1
    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click

        Dim ScriptCommands As String() = Split(Form1.TheScriptCommands, vbCrLf)

        For Each x As String In ScriptCommands
            ' Uses the same skip rules as LoadScript, so comment lines and blank lines are never
            ' sent.
            If Not x.StartsWith("#") AndAlso Not x.Length = 0 Then
                Form1.SendCommandToReceiver(x)
            End If
        Next

    End Sub

End Class
