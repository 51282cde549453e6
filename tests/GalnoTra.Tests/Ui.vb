Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's own Form1 default instance on one UI thread with its message loop, as the
''' program does, and lets each test act on it there as a user would.
''' </summary>
Public Module Ui
    Private ReadOnly Shown As New ManualResetEvent(False)
    Private TheForm As Form1
    ''' <summary>An exception that a handler threw on the UI thread, raised again in the test.</summary>
    Private UiError As Exception
    ''' <summary>The event log, the speed box and the host box as the window opened.</summary>
    Public StartState As String()

    ''' <summary>The one Form1, created and run on its own thread on first use.</summary>
    Public Function Main() As Form1
        SyncLock Shown
            If TheForm Is Nothing Then
                ' Settings a user saved in an earlier session, which the form loads as it opens.
                My.Settings.SavedSerialBaudRate = "57600"
                My.Settings.SavedHostname = "127.0.0.1:3001"
                My.Settings.Save()
                Dim t As New Thread(Sub()
                                        AddHandler Application.ThreadException, Sub(s, e) UiError = e.Exception
                                        TheForm = Global.GalnoTra.My.MyProject.Forms.Form1
                                        AddHandler TheForm.Shown, Sub()
                                                                      StartState = {TheForm.rtbEvents.Text, TheForm.boxSerialPortSpeed.Text, TheForm.tbHost.Text}
                                                                      Shown.Set()
                                                                  End Sub
                                        Application.Run(TheForm)
                                    End Sub)
                t.IsBackground = True
                t.SetApartmentState(ApartmentState.STA)
                t.Start()
                Shown.WaitOne()
            End If
        End SyncLock
        Return TheForm
    End Function

    Public Function Run(Of T)(f As Func(Of Form1, T)) As T
        Dim result = DirectCast(Main.Invoke(New Func(Of T)(Function() f(TheForm))), T)
        Dim e = Interlocked.Exchange(UiError, Nothing)
        If e IsNot Nothing Then Throw New Exception("The program threw on its UI thread", e)
        Return result
    End Function

    Public Sub Run(a As Action(Of Form1))
        Run(Function(f)
                a(f)
                Return True
            End Function)
    End Sub

    ''' <summary>Clicks a button or a link label, raising its Click as a mouse click does.</summary>
    Public Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Chooses an item in a combo box with the mouse, which commits the selection.</summary>
    Public Sub Pick(box As ComboBox, item As String)
        box.SelectedIndex = box.Items.IndexOf(item)
        If box.SelectedIndex = -1 Then Throw New ArgumentException(item & " is not in " & box.Name)
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    Public Sub Pick(box As ComboBox, index As Integer)
        Pick(box, CStr(box.Items(index)))
    End Sub

    ''' <summary>Clicks a cell of a grid, such as its Change, Activate or Mount button.</summary>
    Public Sub ClickCell(grid As DataGridView, column As Integer, row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>Waits up to the given seconds for a condition read on the UI thread.</summary>
    Public Function WaitFor(cond As Func(Of Form1, Boolean), Optional seconds As Double = 10) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        Do
            If Run(cond) Then Return True
            If Now > until Then Return False
            Thread.Sleep(50)
        Loop
    End Function

    ''' <summary>
    ''' Starts an action that opens dialogs, and answers each one in turn by pressing the named
    ''' button, as a user would. Returns the text of each dialog answered.
    ''' </summary>
    Public Function Answer(a As Action(Of Form1), ParamArray buttons() As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim done As IAsyncResult = Main.BeginInvoke(New Action(Sub() a(TheForm)))
        For Each b In buttons
            Dim dialog As Form = Nothing
            If Not WaitFor(Function(f)
                               dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x IsNot f AndAlso x.Modal)
                               Return dialog IsNot Nothing
                           End Function) Then Throw New TimeoutException("No dialog for " & b)
            ' The dialog is answered on its own thread, which may be a worker's.
            dialog.Invoke(New Action(Sub()
                                         texts.Add(DialogText(dialog))
                                         ' "Save|name" types the name into the file dialog's name box before pressing Save.
                                         Dim parts = b.Split("|"c)
                                         If parts.Length > 1 Then AllControls(dialog).OfType(Of ComboBox).First(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown).Text = parts(1)
                                         AllControls(dialog).OfType(Of Button).First(Function(x) x.Text.Replace("&", "") = parts(0)).PerformClick()
                                     End Sub))
            WaitFor(Function(f) Not Application.OpenForms.Cast(Of Form).Contains(dialog))
        Next
        Main.EndInvoke(done)
        Return texts
    End Function

    Private Function DialogText(dialog As Form) As String
        Dim field = dialog.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If field Is Nothing Then Return dialog.Text
        Return CStr(field.GetValue(dialog))
    End Function

    ''' <summary>
    ''' Runs the action in the culture named, as a user's regional settings set it. The culture is
    ''' set on the test's thread, and each Run carries it to the UI thread.
    ''' </summary>
    Public Sub InCulture(name As String, a As Action)
        Dim before = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo(name)
        Try
            a()
        Finally
            Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    ''' <summary>Presses Disconnect if the form is connected.</summary>
    Public Sub Disconnect(f As Form1)
        If f.btnSerialConnect.Text <> "Connect" Then Click(f.btnSerialConnect)
    End Sub

    ''' <summary>Connects to the built-in Simulator from a disconnected state, as a user does.</summary>
    Public Sub ConnectSimulator()
        Run(Sub(f)
                Disconnect(f)
                Pick(f.boxSerialPort, "Simulator")
                Click(f.btnSerialConnect)
                f.TabControl1.SelectedTab = f.tabConfig
            End Sub)
    End Sub

    ''' <summary>Connects in Network mode to the host given, as a user does.</summary>
    Public Sub ConnectNetwork(host As String)
        Run(Sub(f)
                Disconnect(f)
                Pick(f.boxSerialPort, "Network")
                f.tbHost.Text = host
                Click(f.btnSerialConnect)
            End Sub)
    End Sub

    ''' <summary>The lines shown in the data stream box since the last clear.</summary>
    Public Function Stream() As String()
        Return Run(Function(f) f.rtbDataStream.Lines)
    End Function

    ''' <summary>Clears the data stream box, so a test reads only what it sends next.</summary>
    Public Sub ClearStream()
        Run(Sub(f) f.rtbDataStream.Clear())
    End Sub

    ''' <summary>Shows a page in the Configuration tab, follows one of its links and names the page then shown.</summary>
    Public Function Follow(page As Func(Of Form1, UserControl), link As String) As String
        Return Run(Function(f)
                       f.GoToUC(page(f))
                       Click(page(f).Controls(link))
                       Return f.Panel1.Controls(0).Name
                   End Function)
    End Function

    ''' <summary>Clicks as the action says and returns the commands it sent.</summary>
    Public Function Sent(a As Action(Of Form1)) As String()
        ClearStream()
        Run(a)
        Return CommandsInStream()
    End Function

    ''' <summary>Like Sent, for an action that opens dialogs, answered with the buttons given.</summary>
    Public Function SentAnswering(a As Action(Of Form1), ParamArray buttons() As String) As String()
        ClearStream()
        Answer(a, buttons)
        Return CommandsInStream()
    End Function

    ''' <summary>The commands the data stream box shows as sent, without their prefix.</summary>
    Private Function CommandsInStream() As String()
        Return Stream().Where(Function(l) l.StartsWith("pc>rcvr: ")).Select(Function(l) l.Substring(9)).ToArray
    End Function

    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function
End Module
