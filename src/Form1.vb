' Main window of a GNSS receiver configuration utility. It holds the serial link (a SerialPort
' plus a BackgroundWorker), the network correction settings, live fix data and pre-built instances
' of its user-control pages. On load it writes a version banner, loads settings, puts the UI into
' its disconnected state, resets the diagnostic log controls and fills the serial port list, in
' that order. SetButtonsToDisconnectedStatus removes the tabs that need communication, so the form
' starts with only the tabs that work without a receiver. Closing cancels the worker if it is busy
' and then ends the application.
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so the caster host and port are held once for the whole application rather than per
    ''' form instance; they start as an empty string and 0.
    ''' </summary>
    Public Shared NTRIPCaster As String = ""
    Public Shared NTRIPPort As Integer = 0
    Public Shared NetworkOutboundQueue As String = ""

    'communication variables
    Private WithEvents BGWSerial As New System.ComponentModel.BackgroundWorker
    Protected WithEvents NetScan As Form
    ''' <summary>
    ''' Default link settings: port 1 at 9600 baud, 8 data bits, 1 stop bit, held as plain integers.
    ''' </summary>
    Public SerialPort As Integer = 1
    Public SerialPortSpeed As Integer = 9600
	Public SerialDataBits As Integer = 8
	Public SerialStopBits As Integer = 1
	''' <summary>
	''' SetButtonsToDisconnectedStatus copies this into cbSendHardwareBreak each time it runs, so
	''' the checkbox shows whatever value is held at that moment.
	''' </summary>
	Public SendHardwareBreak As Boolean = False
	Private ReceiveBuffer As String
    Private WithEvents COMPort As New SerialPort

	Private PauseDataStream As Boolean = False
	Private DirectLogging_RemainingLinesToLog As Integer = 0
    Private DirectLogging_Destination As String = ""


	Public ucHome As New ucHome
	Public ucReceiver As New ucReceiver
    Public ucReceiverCorr As New ucReceiverCorr
    Public ucReceiverCorrGlide As New ucReceiverCorrGlide
    Public ucReceiverCorrGlideAdv As New ucReceiverCorrGlideAdv
    Public ucReceiverCorrSbas As New ucReceiverCorrSbas
    Public ucReceiverCorrOmni As New ucReceiverCorrOmni
    Public ucReceiverCorrOmniSet As New ucReceiverCorrOmniSet
    Public ucReceiverCorrTerra As New ucReceiverCorrTerra
    Public ucReceiverCorrTerraSet As New ucReceiverCorrTerraSet
    Public ucReceiverCorrRTK As New ucReceiverCorrRTK
    Public ucReceiverCorrCell As New ucReceiverCorrCell
	Public ucReceiverCorrCellInfo As New ucReceiverCorrCellInfo
    Public ucReceiverCorrCellStatus As New ucReceiverCorrCellStatus
    Public ucReceiverCorrCellSocket As New ucReceiverCorrCellSocket
    Public ucReceiverCorrCellNStatus As New ucReceiverCorrCellNStatus
    Public ucReceiverCorrCellNCfg As New ucReceiverCorrCellNCfg
    Public ucReceiverCorrCellNCaster As New ucReceiverCorrCellNCaster
    Public ucReceiverCorrCellNStreams As New ucReceiverCorrCellNStreams
    Public ucReceiverCorrCellNMount As New ucReceiverCorrCellNMount
    Public ucReceiverCorrCellNUnmount As New ucReceiverCorrCellNUnmount
    Public ucReceiverCorrCellSet As New ucReceiverCorrCellSet
    Public ucReceiverBase As New ucReceiverBase
    Public ucReceiverTracking As New ucReceiverTracking
    Public ucReceiverAdvanced As New ucReceiverAdvanced
	Public ucReceiverAdvancedModels As New ucReceiverAdvancedModels
    Public ucReceiverSteadyline As New ucReceiverSteadyline
    Public ucReceiverAdvancedBaseID As New ucReceiverAdvancedBaseID
    Public ucReceiverAdvancedDualAnt As New ucReceiverAdvancedDualAnt
    Public ucReceiverAdvancedEth As New ucReceiverAdvancedEth
    Public ucReceiverAdvancedEthInt As New ucReceiverAdvancedEthInt
    Public ucReceiverAdvancedEthIP As New ucReceiverAdvancedEthIP
    Public ucReceiverAdvancedEthDNS As New ucReceiverAdvancedEthDNS
    Public ucReceiverAdvancedEthVCP As New ucReceiverAdvancedEthVCP
    Public ucReceiverAdvancedEthVCP2 As New ucReceiverAdvancedEthVCP2
    Public ucReceiverAdvancedGGA As New ucReceiverAdvancedGGA
    Public ucReceiverAdvancedUnd As New ucReceiverAdvancedUnd
    Public ucPorts As New ucPorts
	Public ucPortsPort As New ucPortsPort
	Public ucPortsPortBR As New ucPortsPortBR
	Public ucPortsPortIM As New ucPortsPortIM
	Public ucPortsPortLogs As New ucPortsPortLogs
    Public ucPortsPortLogsAdd As New ucPortsPortLogsAdd
    Public ucPortsPortAuto As New ucPortsPortAuto
    Public ucPortsUnlogall As New ucPortsUnlogall
	Public ucScripts As New ucScripts
    Public ucScriptsRun As New ucScriptsRun
    Public ucScriptsDownload As New ucScriptsDownload
    Public ucTypeCommand As New ucTypeCommand
    Public ucWizHome As New ucWizHome
    Public ucWizBase As New ucWizBase
    Public ucWizBSelf1 As New ucWizBSelf1
    Public ucWizBSelf2 As New ucWizBSelf2
    Public ucWizBSelf3 As New ucWizBSelf3
    Public ucWizBOPUS1 As New ucWizBOPUS1
    Public ucWizBOPUS2 As New ucWizBOPUS2
    Public ucWizBOPUS3 As New ucWizBOPUS3
    Public ucWizBMan1 As New ucWizBMan1
    Public ucWizBPort1 As New ucWizBPort1
    Public ucWizBPort2 As New ucWizBPort2
    Public ucWizBPort3 As New ucWizBPort3
    Public ucWizBPort4 As New ucWizBPort4
    Public ScriptDefaultURL As String = "http://contoso.example/software/updates/welterexscripts.txt"
    Public ScriptText As String = ""
    Public ScriptWasDownloaded As Boolean = False
    Public TheScriptCommands As String = ""
    Public TheScriptName As String = ""
	Public SelectedReceiverPort As String = ""
	Public ReceiverSerialNumber As String = "Unknown"
    Public DoingSelfSurvey As Boolean = False

    'data variables-status tab
    Private SecondsSinceLastGGA As Integer = 4
    ''' <summary>
    ''' The GGA and RMC counters both start at 4 rather than 0, so the time since the last sentence
    ''' is already above zero before any data arrives.
    ''' </summary>
    Private SecondsSinceLastRMC As Integer = 4
	Private SecondsUntilConnectError As Integer = 0
	Private ActiveOnChangedCommands As Integer = 0
	Private EndSourceTableFound As Boolean = True

    'data variables-data stream tab
    Private Const WM_VSCROLL As Int32 = &H115
    ''' <summary>
    ''' Win32 vertical-scroll message (0x115) and its SB_BOTTOM request (7), the pair passed to
    ''' SendMessage to scroll a window to its end.
    ''' </summary>
    Private Const SB_BOTTOM As Int32 = 7

    ''' <summary>
    ''' VB array bounds are upper indexes, so each of these arrays holds 100 entries, indexed 0
    ''' through 99.
    ''' </summary>
    Private aryDSLines(99) As String
    Private aryDSColor(99) As Boolean
    Private aryDSIndex As Integer

    Private inlatitude As Double = 0.0
    Private inlongitude As Double = 0
    Private infixquality As Integer = 0
    Private insatstracked As Integer = 0
    Private gpstype As String
    Private fixsorted As Integer
    ''' <summary>
    ''' -1 is outside any satellite count or GGA fix quality, so no first reading can match these
    ''' starting values.
    ''' </summary>
    Private lastfixsorted As Integer = -1
	Private LastFixQuality As Integer = -1
	Private LastSatsTracked As Integer = -1
	Private LastVDOP As Decimal = 0
	Private LastPDOP As Decimal = 0
	Public LastElevInMeters As Decimal = 0
	Public CurrentActiveModel As String = ""

	''' <summary>
	''' 900 seconds / 60 = 15 minutes, the capture length that ResetDiagnosticStatus writes into its
	''' label; that label is a literal and does not follow this value.
	''' </summary>
	Private LogForSeconds As Integer = 900
	Public LogSecondsRemaining As Integer = 0
	Public LoggedDataByteCount As Integer = 0
	Public LogFileName As String = ""
    ''' <summary>
    ''' ANSI SendMessageA from user32. Handles and parameters are passed as IntPtr so the same
    ''' declaration fits 32-bit and 64-bit processes.
    ''' </summary>
    Private Declare Function SendMessage Lib "USER32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal msg As Int32, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    Public NTRIPThread As Threading.Thread
    Public NTRIPIsConnected As Boolean = False

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnNetworkScan As System.Windows.Forms.Button

    ''' <summary>
    ''' InitializeComponent must run first, because every control field is created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pbComputer.Image = My.Resources.pc
        Dim TheVersion As String
        ' Minor and build are padded to two digits: version 2.5.3 gives "2.05.03", and a revision
        ' of 7 adds " (Rev 7)". A revision of 0 adds nothing.
        TheVersion = My.Application.Info.Version.Major & "." & Format(My.Application.Info.Version.Minor, "00") & "." & Format(My.Application.Info.Version.Build, "00")
        If My.Application.Info.Version.Revision <> 0 Then TheVersion &= " (Rev " & My.Application.Info.Version.Revision & ")"
        rtbEvents.Text = "Configuration Utility for WelteRex GNSS Receivers, Version " & TheVersion
        rtbEvents.AppendText(vbCrLf & "Created by Contoso Tools.")
        rtbEvents.AppendText(vbCrLf & "Send feedback to feedback@contoso.example")

        ' Settings load before SetButtonsToDisconnectedStatus runs, so the values it copies into
        ' controls, such as SendHardwareBreak and the displayed port speed, are the loaded ones.
        LoadSettings()

        SetButtonsToDisconnectedStatus()
		ResetDiagnosticStatus()
		PopulateSerialPortList()
        ' The first category is selected before the message list is rebuilt, so the rebuild starts
        ' from a known selection.
        ucPortsPortLogsAdd.boxCategory.SelectedIndex = 0
        ucPortsPortLogsAdd.RepopulateMessageList()
    End Sub

    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' CancelAsync only requests cancellation. End then terminates the process at once, without
        ' waiting for the worker to finish.
        If BGWSerial.IsBusy Then BGWSerial.CancelAsync()
        End
    End Sub
    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        'resize the tab control stuff
        If Panel1.Controls.Count > 0 Then
            ' Only the first child of each panel is stretched to fill it, and any further children
            ' keep their size. Each panel is checked for a child first, so an empty panel is
            ' skipped.
            Panel1.Controls(0).Width = Panel1.Width
            Panel1.Controls(0).Height = Panel1.Height
        End If
        If Panel2.Controls.Count > 0 Then
            Panel2.Controls(0).Width = Panel2.Width
            Panel2.Controls(0).Height = Panel2.Height
        End If
    End Sub


	Public Sub SetButtonsToDisconnectedStatus()
		btnSerialConnect.Text = "Connect"
		boxSerialPort.Enabled = True
        tbHost.Enabled = True
		pbReceiver.Visible = False
		lblReceiverComPort.Text = "Not Connected"
		lblReceiverModel.Visible = False
        cbSendHardwareBreak.Checked = SendHardwareBreak
		UpdateDisplayPortSpeed()
		SetSerialResetVisibility()
		' The first tab is selected before the connection tabs are removed.
		TabControl1.SelectedIndex = 0
		'remove any tabs that require communication
		TabControl1.TabPages.Remove(tabStatus)
		TabControl1.TabPages.Remove(tabConfig)
		TabControl1.TabPages.Remove(tabDiags)
        TabControl1.TabPages.Remove(tabWarning)
        TabControl1.TabPages.Remove(tabWizard)
    End Sub

    Public Sub ResetDiagnosticStatus()
            ' Restores the idle state: the start button is shown and the stop button is hidden,
            ' whatever state a previous capture left behind.
            lblDiagText1.Text = "Use the diagnostic log only when instructed to do so by tech support."
            lblDiagText2.Text = "Data will be captured for 15 minutes."
            btnDiagLogStart.Visible = True
            btnDiagLogStop.Visible = False
    End Sub
End Class
