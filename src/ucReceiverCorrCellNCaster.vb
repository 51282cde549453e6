''' <summary>
''' A user control for the receiver's NTRIP caster settings: the user enters a caster address and
''' port, and a button turns them into an "ntripcaster &lt;address&gt; &lt;port&gt;" command for the
''' receiver. The address and port are checked first, and the command is built only if both pass. It
''' is sent through Form1.SendCommandToReceiver, and the values are then saved to My.Settings.
''' Breadcrumb labels and the mouse back button move to other pages through Form1.GoToUC. Hovered
''' labels switch between two shared fonts.
''' </summary>
Public Class ucReceiverCorrCellNCaster
    ''' <summary>
    ''' Set on a label while the pointer is over it.
    ''' </summary>
    Dim Font0 As New Font("Sans Serif", 12, FontStyle.Regular)
    ''' <summary>
    ''' Set when the pointer leaves, so a label looks underlined while it is not hovered.
    ''' </summary>
    Dim Font1 As New Font("Sans Serif", 12, FontStyle.Underline)

    Private Sub WhenParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ParentChanged
        If (Form1.Panel1.Controls.Contains(Me)) Then
        End If
    End Sub

    Private Sub BackMouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' XButton1 is the mouse's back side button, so releasing it returns to the caster's parent
        ' configuration page.
        If e.Button = System.Windows.Forms.MouseButtons.XButton1 Then
            Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)

        End If
    End Sub

    Private Sub lblHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHome.Click
        Form1.GoToUC(Form1.ucHome)
    End Sub
    Private Sub lblHome_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseEnter
        lblHome.Font = Font0
    End Sub
    Private Sub lblHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHome.MouseLeave
        lblHome.Font = Font1
    End Sub

    Private Sub lblReceiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiver.Click
        Form1.GoToUC(Form1.ucReceiver)
    End Sub
    Private Sub lblReceiver_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseEnter
        lblReceiver.Font = Font0
    End Sub
    Private Sub lblReceiver_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiver.MouseLeave
        lblReceiver.Font = Font1
    End Sub

    Private Sub lblCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorr.Click
        Form1.GoToUC(Form1.ucReceiverCorr)
    End Sub
    Private Sub lblCorr_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseEnter
        lblCorr.Font = Font0
    End Sub
    Private Sub lblCorr_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCorr.MouseLeave
        lblCorr.Font = Font1
    End Sub

    Private Sub lblReceiverCell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverCell.Click
        Form1.GoToUC(Form1.ucReceiverCorrCell)
    End Sub
    Private Sub lblReceiverCell_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseEnter
        lblReceiverCell.Font = Font0
    End Sub
    Private Sub lblReceiverCell_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCell.MouseLeave
        lblReceiverCell.Font = Font1
    End Sub

    Private Sub lblReceiverCellNCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReceiverCellNCfg.Click
        Form1.GoToUC(Form1.ucReceiverCorrCellNCfg)
    End Sub
    Private Sub lblReceiverCellNCfg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCellNCfg.MouseEnter
        lblReceiverCellNCfg.Font = Font0
    End Sub
    Private Sub lblReceiverCellNCfg_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblReceiverCellNCfg.MouseLeave
        lblReceiverCellNCfg.Font = Font1
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Dim Command As String
        Dim TempNum As Integer

        ' The trailing space separates the keyword from the address appended next.
        Command = "ntripcaster "

        If tbC1.Text.Length = 0 Then
            MsgBox("Caster address is required.")
            Exit Sub
        ElseIf tbC1.Text.IndexOfAny(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            MsgBox("The caster address must not contain spaces or line breaks.")
            Exit Sub
        Else
            Command = Command & tbC1.Text
        End If

        If tbC2.Text.Length = 0 Then
            MsgBox("Port number is required.")
            Exit Sub
        Else
            If IsNumeric(tbC2.Text) Then
                ' The value is clamped to 0..65536 before CInt, so inputs like "1e12" cannot
                ' overflow Integer. They become 65536 and fail the range check, and "-5" becomes 0
                ' and fails too. Fractions are rounded, so "443.5" gives 444.
                TempNum = CInt(Math.Max(0.0, Math.Min(65536.0, CDbl(tbC2.Text))))

                If (TempNum < 1 Or TempNum > 65535) Then
                    MsgBox("The port number needs to be between 1 and 65535.")
                    Exit Sub
                Else
                    ' The normalized integer is appended rather than the raw text, so "0080" is
                    ' sent as "80".
                    Command = Command & " " & CStr(TempNum)
                End If
            Else
                MsgBox("The port needs to be numeric.")
                Exit Sub
            End If
        End If

        ' This is reached only after both fields are valid, so the receiver never gets a partial
        ' command.
        Form1.SendCommandToReceiver(Command)

        ' Settings are saved after the command is sent, and any save exception is swallowed. The
        ' stored port is the normalized number, not the typed text.
        Try
            My.Settings.SavedNTRIPCasterIP = tbC1.Text
            My.Settings.SavedNTRIPCasterPort = TempNum.ToString
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub
End Class
