' Turns text replies from a connected receiver into log entries and on-screen state. Each handler
' acts only on lines containing the "*" that ends a complete message, then splits the data on
' commas and reads fields by fixed position. The version handler resets the connection-error
' counter, restores the tab pages, records the serial number and active model, decodes the model
' string into a readable feature list, and picks a picture and label for the hardware. The
' model-list handler compares each entry with CurrentActiveModel, so the version reply must be
' handled first for the active row to be marked. The Ethernet and IP handlers fill labels on
' ucReceiverAdvancedEth.
Imports GalnoTra.Enums
Imports System.Net.NetworkInformation

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Special Receiver-Specific Parsing"
    ''' <summary>
    ''' Handles the version reply. It reads field 1 as the port, 11 as the model, 12 as the serial
    ''' number, 13 as the hardware version and 14 as the firmware version. The counter reset and tab
    ''' restore run before the line is validated, so any version reply, complete or not, triggers
    ''' them.
    ''' </summary>
    Private Sub ParseVERSIONA(ByVal line As String)
        ' Restarts the counter on every version reply, even one rejected by the checks below.
        SecondsUntilConnectError = 0
        ' Each Contains check stops a page from being added twice when further version replies
        ' arrive. Missing pages are appended after the existing tabs, in this order.
        If Not TabControl1.TabPages.Contains(tabStatus) Then
            Me.TabControl1.TabPages.Add(tabStatus)
        End If
        If Not TabControl1.TabPages.Contains(tabConfig) Then
            Me.TabControl1.TabPages.Add(tabConfig)
        End If
        If Not TabControl1.TabPages.Contains(tabDiags) Then
            Me.TabControl1.TabPages.Add(tabDiags)
        End If
        If Not TabControl1.TabPages.Contains(tabWizard) Then
            Me.TabControl1.TabPages.Add(tabWizard)
        End If
        ' Lines without the "*" terminator stop here, after the tab and counter steps above.
        If line.IndexOf("*") <> -1 Then
            Dim parts As String() = line.Split(CChar(","))
            ' Index 14 is the highest field read, so at least 15 fields are needed. Shorter
            ' replies leave the serial number, model, log and labels unchanged.
            If UBound(parts) >= 14 Then
                ' The stored serial number has its quotes removed, but the log lines below print
                ' the fields exactly as received.
                ReceiverSerialNumber = Replace(parts(12), """", "")
                LogEvent("Connected to port " & parts(1) & " on the receiver")
                LogEvent("Hardware Version: " + parts(13))
                LogEvent("Receiver Serial # " + parts(12))
                LogEvent("Firmware Version: " + parts(14))
                ' ModelName is stored as CurrentActiveModel before any decoding. The later
                ' trimming in the fallback branch reassigns only the local variable, so
                ' ParseVALIDMODELSA still compares against the full quote-free name.
                Dim ModelName As String = parts(11)
                ModelName = ModelName.Replace("""", "")
                Me.CurrentActiveModel = ModelName
                Dim hwver As String = "unknown"
                ' An empty hardware field becomes "unknown", which reaches Case Else in the
                ' picture selection below.
                If parts(13).Length > 0 Then hwver = parts(13)
                ' hv is a lowercase, quote-free key used only for branching and choosing the
                ' picture. hwver keeps the original text for the label.
                Dim hv As String = Replace(LCase(hwver), """", "")
                Dim splitstartstring As String = ""
                ' Both prefixes collapse to "oem7700" so the picture Select further down shows the
                ' same image for either. The model is then decoded by character position.
                If hv.StartsWith("oem7") Or hv.StartsWith("oem2500") Then
                    hv = "oem7700"
                    ' Characters up to index 8 are read, so names shorter than 9 characters are
                    ' reported as an unknown format. Example: "DDNLNNTMN" decodes to "GPS+GLONASS,
                    ' Dual Frequency, Single Antenna, Pseudorange positioning, 20 Hz Positions,
                    ' Measurements".
                    If ModelName.Length >= 9 Then
                        Dim letter As String = ModelName.Substring(0, 1)
                        ' Position 0 selects the constellation set. Letter matches are
                        ' case-sensitive.
                        Select Case letter
                            Case "G"
                                splitstartstring = "GPS"
                            Case "D"
                                splitstartstring = "GPS+GLONASS"
                            Case "W"
                                splitstartstring = "GPS+GALILEO"
                            Case "P"
                                splitstartstring = "GPS+BEIDOU"
                            Case "J"
                                splitstartstring = "GPS+NavIC"
                            Case "T"
                                splitstartstring = "GPS+GLONASS+GALILEO"
                            Case "C"
                                splitstartstring = "GPS+GLONASS+BEIDOU"
                            Case "M"
                                splitstartstring = "GPS+GALILEO+BEIDOU"
                            Case "F"
                                splitstartstring = "GPS+GLONASS+GALILEO+BEIDOU+NavIC"
                            Case Else
                                splitstartstring = "Unknown Constellation"
                        End Select
                        ' Positions 0 through 3 always add text, joined with ", ". An unmatched
                        ' letter adds an "Unknown" phrase rather than nothing.
                        splitstartstring += ", "
                        letter = ModelName.Substring(1, 1)
                        Select Case letter
                            Case "S"
                                splitstartstring += "Single Frequency"
                            Case "D"
                                splitstartstring += "Dual Frequency"
                            Case "F"
                                splitstartstring += "All Frequencies"
                            Case Else
                                splitstartstring += "Unknown Frequencies"
                        End Select
                        splitstartstring += ", "
                        letter = ModelName.Substring(2, 1)
                        Select Case letter
                            Case "N"
                                splitstartstring += "Single Antenna"
                            Case "D"
                                splitstartstring += "Dual Antenna"
                            Case Else
                                splitstartstring += "Unknown Antenna Activation"
                        End Select
                        splitstartstring += ", "
                        letter = ModelName.Substring(3, 1)
                        Select Case letter
                            Case "L"
                                splitstartstring += "Pseudorange positioning"
                            Case "P"
                                splitstartstring += "Pseudorange + TerraStar C/Pro"
                            Case "R"
                                splitstartstring += "Pseudorange + TerraStar C/Pro/X + RTK"
                            Case "N"
                                splitstartstring += "No Positioning"
                            Case Else
                                splitstartstring += "Unknown Positioning"
                        End Select
                        ' From position 4 onward, text is added only for recognized letters, each
                        ' bringing its own leading ", ". Position 5 is never read in this branch.
                        letter = ModelName.Substring(4, 1)
                        Select Case letter
                            Case "Z"
                                splitstartstring += ", ALIGN Heading"
                            Case "Y"
                                splitstartstring += ", ALIGN Heading/Distance"
                        End Select
                        letter = ModelName.Substring(6, 1)
                        Select Case letter
                            Case "T"
                                splitstartstring += ", 20 Hz Positions"
                            Case "C"
                                splitstartstring += ", 100 Hz Positions"
                            Case "N"
                                splitstartstring += ", No Positions"
                        End Select
                        letter = ModelName.Substring(7, 1)
                        Select Case letter
                            Case "M"
                                splitstartstring += ", Measurements"
                            Case "B"
                                splitstartstring += ", Measurements + Corrections"
                            Case "N"
                                splitstartstring += ", No Measurements/Corrections"
                        End Select
                        letter = ModelName.Substring(8, 1)
                        Select Case letter
                            Case "E"
                                splitstartstring += ", Interference Toolkit Enabled"
                        End Select
                    Else
                        splitstartstring = "Unknown model format"
                    End If

                ElseIf hv.StartsWith("oem6") Then
                    If ModelName.Length >= 9 Then
                        Dim letter As String = ModelName.Substring(0, 1)
                        Select Case letter
                            Case "G"
                                splitstartstring = "GPS"
                            Case "D"
                                splitstartstring = "GPS+GLONASS"
                            Case "W"
                                splitstartstring = "GPS+GALILEO"
                            Case "P"
                                splitstartstring = "GPS+BEIDOU"
                            Case "T"
                                splitstartstring = "GPS+GLONASS+GALILEO"
                            Case "C"
                                splitstartstring = "GPS+GALILEO+BEIDOU"
                            Case "F"
                                splitstartstring = "GPS+GLONASS+GALILEO+BEIDOU"
                            Case Else
                                splitstartstring = "Unknown Constellation"
                        End Select
                        splitstartstring += ", "
                        letter = ModelName.Substring(1, 1)
                        Select Case letter
                            Case "1"
                                splitstartstring += "L1"
                            Case "2"
                                splitstartstring += "L1/L2"
                            Case "5"
                                splitstartstring += "L1/L2/L5"
                            Case "D"
                                splitstartstring += "L1/L2/E1/E5b/B1/B2"
                            Case "A"
                                splitstartstring += "L1/L2/L5/E1/E5a/E5b/AltBOC/B1/B2"
                            Case Else
                                splitstartstring += "Unknown Frequencies"
                        End Select
                        splitstartstring += ", "
                        letter = ModelName.Substring(2, 1)
                        Select Case letter
                            Case "J"
                                splitstartstring += "L-Band/QZSS/SBAS"
                            Case "Q"
                                splitstartstring += "QZSS/SBAS"
                            Case "L"
                                splitstartstring += "L-Band/SBAS"
                            Case "S"
                                splitstartstring += "SBAS"
                            Case "0"

                            Case Else
                                splitstartstring += "Unknown SBAS"
                        End Select
                        splitstartstring += ", "
                        letter = ModelName.Substring(3, 1)
                        Select Case letter
                            Case "R"
                                splitstartstring += "RTK Fixed Rover/Base"
                            Case "Z"
                                splitstartstring += "ALIGN Heading"
                            Case "Y"
                                splitstartstring += "ALIGN Heading/Distance"
                            Case "B"
                                splitstartstring += "RTK Base Station"
                            Case "T"
                                splitstartstring += "DGPS Rover/Base"
                            Case "X"
                                splitstartstring += "RTK Fixed Rover/Base + ALIGN Heading"
                            Case "W"
                                splitstartstring += "RTK Fixed Rover/Base + ALIGN Heading/Distance"
                            Case "0"
                                splitstartstring += "Code Positions"
                            Case "F"
                                splitstartstring += "RTK Float Rover/Base"
                            Case Else
                                splitstartstring += "Unknown Function"
                        End Select

                        ' The positions from here on are optional features. A letter with no
                        ' matching case contributes nothing.
                        letter = ModelName.Substring(4, 1)
                        Select Case letter
                            Case "P"
                                splitstartstring += ", PPP"
                        End Select

                        ' A "0" here matches but adds no text, the same as any unlisted letter.
                        letter = ModelName.Substring(5, 1)
                        Select Case letter
                            Case "R"
                                splitstartstring += ", RAIM"
                            Case "G"
                                splitstartstring += ", GL1DE"
                            Case "0"

                        End Select
                        'Optimization Letter - not bothering to retrieve it
                        letter = ModelName.Substring(6, 1)
                        Select Case letter
                            Case "T"
                                splitstartstring += ", 20 Hz Measurements"
                            Case "F"
                                splitstartstring += ", 50 Hz Measurements"
                            Case "C"
                                splitstartstring += ", 100 Hz Measurements"
                            Case "0"
                                splitstartstring += ", 1 Hz Measurements"
                            Case "1"
                                splitstartstring += ", 1 Hz Measurements"
                        End Select
                        letter = ModelName.Substring(7, 1)
                        Select Case letter
                            Case "0"
                                splitstartstring += ", No Position Data"
                            Case "1"
                                splitstartstring += ", 1 Hz Positions"
                            Case "5"
                                splitstartstring += ", 5 Hz Positions"
                            Case "T"
                                splitstartstring += ", 20 Hz Positions"
                            Case "F"
                                splitstartstring += ", 50 Hz Positions"
                            Case "C"
                                splitstartstring += ", 100 Hz Positions"
                        End Select
                        ' Position 8 is the last character read. Anything after it in the model
                        ' name is ignored.
                        letter = ModelName.Substring(8, 1)
                        Select Case letter
                            Case "M"
                                splitstartstring += ", OmniStar"
                            Case "R"
                                splitstartstring += ", OmniStar/NTRIP"
                            Case "N"
                                splitstartstring += ", NTRIP"
                            Case "S"
                                splitstartstring += ", Scintillation Monitor"
                            Case "0"

                        End Select
                    Else
                        splitstartstring = "Unknown model format"
                    End If
                Else
                    ' For any other hardware, the model is an optional prefix followed by feature
                    ' letters. L12 is tested before L1, and N12 before N1, because the longer
                    ' prefix also starts with the shorter one. Removing the prefix keeps its
                    ' letters from matching the checks below.
                    If ModelName.StartsWith("L12") Then
                        splitstartstring = "20 Hz Positions & Measurements, L1+L2"
                        ModelName = ModelName.Remove(0, 3)
                    ElseIf ModelName.StartsWith("L1") Then
                        splitstartstring = "20 Hz Positions & Measurements, L1"
                        ModelName = ModelName.Remove(0, 2)
                    ElseIf ModelName.StartsWith("N12") Then
                        splitstartstring = "20 Hz Positions, No measurements, L1+L2"
                        ModelName = ModelName.Remove(0, 3)
                    ElseIf ModelName.StartsWith("N1") Then
                        splitstartstring = "20 Hz Positions, No measurements, L1"
                        ModelName = ModelName.Remove(0, 2)
                    End If
                    ' Removes further occurrences of these three-character groups anywhere in the
                    ' rest of the name, so their letters do not count as features.
                    ModelName = ModelName.Replace("L12", "")
                    ModelName = ModelName.Replace("N12", "")
                    ' Each letter test is independent and case-sensitive, and a separator is added
                    ' only when text already exists. Example: "L12RG" gives the prefix text,
                    ' leaves "RG", and appends "L1/L2 RTK" and "Glonass".
                    If ModelName.Contains("R") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "L1/L2 RTK"
                    End If
                    If ModelName.Contains("K") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "L1-only RTK"
                    End If
                    If ModelName.Contains("G") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "Glonass"
                    End If
                    If ModelName.Contains("I") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "SPAN"
                    End If
                    If ModelName.Contains("J") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "SPAN@200Hz"
                    End If
                    If ModelName.Contains("S") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "Limited to 5Hz"
                    End If
                    If ModelName.Contains("B") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "OmniStar VBS"
                    End If
                    If ModelName.Contains("L") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "OmniStar XP/HP"
                    End If
                    If ModelName.Contains("F") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "50Hz Output"
                    End If
                    If ModelName.Contains("Z") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "ALIGN"
                    End If
                    If ModelName.Contains("A") Then
                        If splitstartstring.Length > 0 Then splitstartstring += ", "
                        splitstartstring += "API"
                    End If
                    ' Placed after every letter test, so the letters of an "invalid authcode"
                    ' reply, compared without regard to case, are all discarded together.
                    If LCase(ModelName) = "invalid authcode" Then splitstartstring = ""
                End If
                ' Logs the quote-free field 11 as received, not the trimmed ModelName, with the
                ' decoded text in parentheses.
                LogEvent("Feature Set: " + parts(11).Replace("""", "") + " (" + splitstartstring + ")")
                ' Reduces longer hardware strings to the keys used by the Select. The oem7 and
                ' oem2500 prefixes were already collapsed earlier.
                If hv.StartsWith("oemv3") Then hv = "oemv3"
                If hv.StartsWith("oem628") Then hv = "oem628"
                ' Unmatched hardware changes only the label. pbReceiver keeps whatever image and
                ' visibility it had before.
                Select Case hv
                    Case "smartag"
                        pbReceiver.Image = My.Resources.mr10
                        pbReceiver.Visible = True
                        lblReceiverModel.Text = "SmartAg-MR Series"
                    Case "dfsa"
                        pbReceiver.Image = My.Resources.mr10
                        pbReceiver.Visible = True
                        lblReceiverModel.Text = "Pre-production DFSA"
                    Case "oemv3"
                        pbReceiver.Image = My.Resources.oemv3
                        pbReceiver.Visible = True
                        lblReceiverModel.Text = hwver
                    Case "oem628"
                        pbReceiver.Image = My.Resources.oem628
                        pbReceiver.Visible = True
                        lblReceiverModel.Text = hwver
                    Case "oem7700"
                        pbReceiver.Image = My.Resources.oem7700
                        pbReceiver.Visible = True
                        lblReceiverModel.Text = hwver
                    Case "simulation"
                        lblReceiverModel.Text = "Simulation"
                        pbReceiver.Image = My.Resources.sim
                        pbReceiver.Visible = True
                    Case Else
                        lblReceiverModel.Text = hwver
                End Select
                lblReceiverModel.Visible = True
                ' The port label shows field 1 as received, including any quotes.
                lblReceiverComPort.Text = parts(1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the model grid from the model-list reply. Each entry takes four fields, a name
    ''' followed by three numbers, and the row matching CurrentActiveModel is marked as active.
    ''' </summary>
    Private Sub ParseVALIDMODELSA(ByVal line As String)
        If line.IndexOf("*") <> -1 Then
            ' Cutting at the last "*" drops the terminator and anything after it. The data fields
            ' then begin after the first ";".
            line = line.Remove(line.LastIndexOf("*"))
            Dim ind As Integer = line.IndexOf(";")
            ' A line with no ";" adds no rows.
            If ind <> -1 Then
                line = line.Substring(ind + 1)
                Dim parts As String() = line.Split(CChar(","))
                ' Field 0 is skipped, and the four-field records start at index 1.
                Dim idx As Integer = 1
                ' The loop runs only while all four fields of the next record exist, so a trailing
                ' partial record is ignored. Example: with 9 fields (UBound 8), records at indices
                ' 1 and 5 are read, and idx 9 ends the loop.
                Do While UBound(parts) >= (idx + 3)
                    Dim modelName As String = parts(idx).Replace("""", "")
                    Dim expires As String
                    ' All three numbers equal to the string "0" means "Never". Any other values
                    ' are joined with hyphens in field order. The comparison is textual, so "00"
                    ' would not count as zero.
                    If parts(idx + 1) = "0" And parts(idx + 2) = "0" And parts(idx + 3) = "0" Then
                        expires = "Never"
                    Else
                        expires = parts(idx + 1) + "-" + parts(idx + 2) + "-" + parts(idx + 3)
                    End If
                    ' Both names are quote-free, so an exact match marks the row as the active
                    ' model. Rows are appended and never cleared here, so each call adds to any
                    ' rows already in the grid.
                    If modelName = CurrentActiveModel Then
                        ucReceiverAdvancedModels.dgvModels.Rows.Add(New String() {modelName, expires, "Currently Active"})
                    Else
                        ucReceiverAdvancedModels.dgvModels.Rows.Add(New String() {modelName, expires, "Activate"})
                    End If
                    idx += 4
                Loop
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows the MAC address and link status from the Ethernet status reply.
    ''' </summary>
    Private Sub ParseETHSTATUSA(ByVal line As String)
        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))
            ' If there is no ";", IndexOf returns -1, so the substring starts at 0 and the whole
            ' line is kept. ParseVALIDMODELSA skips such lines instead.
            line = line.Substring(line.IndexOf(";") + 1)
            Dim parts As String() = line.Split(CChar(","))
            ' Fields 2 and 3 are read, so at least four fields are needed. Otherwise the labels
            ' keep their previous text.
            If UBound(parts) >= 3 Then
                Dim mac As String = Replace(parts(2), """", "")
                ' Underscores become spaces for display. Quotes are removed from the MAC field but
                ' not from the status field.
                Dim statstr As String = Replace(parts(3), "_", " ")
                ucReceiverAdvancedEth.lblMAC.Text = "MAC: " & mac
                ucReceiverAdvancedEth.lblStatus.Text = "Status: " & statstr
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows the IP address, subnet mask, gateway and DNS servers from the IP status reply.
    ''' </summary>
    Private Sub ParseIPSTATUSA(ByVal line As String)
        If line.IndexOf("*") <> -1 Then
            line = line.Remove(line.LastIndexOf("*"))
            line = line.Substring(line.IndexOf(";") + 1)
            Dim parts As String() = line.Split(CChar(","))
            ' Index 6 is the highest required field, so at least seven fields are needed. Field 5
            ' is not read.
            If UBound(parts) >= 6 Then
                Dim ip As String = Replace(parts(2), """", "")
                Dim sm As String = Replace(parts(3), """", "")
                Dim gw As String = Replace(parts(4), """", "")
                Dim dns As String = Replace(parts(6), """", "")
                ' A field 7 is optional and treated as a second DNS server, appended after a
                ' comma.
                If UBound(parts) >= 7 Then
                    dns = dns + ", " + Replace(parts(7), """", "")
                End If
                ucReceiverAdvancedEth.lblIP.Text = "IP Address: " & ip
                ucReceiverAdvancedEth.lblSM.Text = "Subnet Mask: " & sm
                ucReceiverAdvancedEth.lblGW.Text = "Default Gateway: " & gw
                ucReceiverAdvancedEth.lblDNS.Text = "DNS: " & dns
            End If
        End If
    End Sub

#End Region


End Class
