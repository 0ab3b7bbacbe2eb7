' Drives an eight-channel amplifier over a serial port from a Windows form. At load, each
' channel's combo boxes, offset spinner and audio radio buttons are gathered into per-channel
' control arrays. The send, zero, offset and audio buttons turn those selections into short
' comma-separated ASCII frames ending in '#'. Each sender opens MSComm1 on demand from the port
' chosen in comboPort, lights ledComm red, writes the frame and then waits in delay before
' restoring the colour. Configuration files hold one line per channel and are read back through
' settingArray, while save writes straight from the controls.
Imports System.IO
Imports System.IO.Ports

Partial Public Class proAmpComm

    ''' <summary>
    ''' Sizes settingArray and bounds every per-channel loop. The control arrays built in
    ''' proAmpComm_Load always hold exactly eight entries, so a different count needs matching
    ''' controls there too.
    ''' </summary>
    Dim chanCount As Integer = 8
    ''' <summary>
    ''' Number of comma-separated fields per configuration line; Load reads exactly this many fields
    ''' from each line into settingArray.
    ''' </summary>
    Dim settingCount As Integer = 8
    ''' <summary>
    ''' One row per channel and one column per stored field, in the order Save writes them: 0
    ''' channel number, 1 gain index, 2 positive input index, 3 negative input index, 4 low-pass
    ''' index, 5 notch index, 6 offset plus 10000, 7 audio route (0 none, 1 Audio 1, 2 Audio 2).
    ''' Being Object(,), each cell can hold any type. Reads come back late-bound and need CInt or a
    ''' similar conversion before arithmetic, and a cell that is still Nothing converts to 0.
    ''' </summary>
    Dim settingArray(chanCount - 1, settingCount - 1)

    ''' <summary>
    ''' Second exit condition for the wait loop in delay: while True, delay returns without waiting
    ''' for msTimer.
    ''' </summary>
    Dim killTimer As Boolean = False

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub proAmpComm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With Resume Next, a failure in any statement below is skipped silently and the rest of
        ' the handler still runs.
        On Error Resume Next
        Call GetSerialPortNames()
        ' Index 0 of each control array is channel 1. The arrays must exist before the
        ' configuration load below, because that load indexes them by channel.
        GainCombos = New ComboBox() {ComboGain1, ComboGain2, ComboGain3, ComboGain4, ComboGain5, ComboGain6, ComboGain7, ComboGain8}
        LPCombos = New ComboBox() {ComboLP1, ComboLP2, ComboLP3, ComboLP4, ComboLP5, ComboLP6, ComboLP7, ComboLP8}
        InPosCombos = New ComboBox() {ComboPos1, ComboPos2, ComboPos3, ComboPos4, ComboPos5, ComboPos6, ComboPos7, ComboPos8}
        InNegCombos = New ComboBox() {ComboNeg1, ComboNeg2, ComboNeg3, ComboNeg4, ComboNeg5, ComboNeg6, ComboNeg7, ComboNeg8}
        NotchCombos = New ComboBox() {ComboNotch1, ComboNotch2, ComboNotch3, ComboNotch4, ComboNotch5, ComboNotch6, ComboNotch7, ComboNotch8}
        OffsetUpDns = New NumericUpDown() {upDnOffset1, upDnOffset2, upDnOffset3, upDnOffset4, upDnOffset5, upDnOffset6, upDnOffset7, upDnOffset8}
        PasteCheckBoxes = New CheckBox() {chkBxPaste1, chkBxPaste2, chkBxPaste3, chkBxPaste4, chkBxPaste5, chkBxPaste6, chkBxPaste7, chkBxPaste8}
        ZeroButtons = New Button() {btnZero1, btnZero2, btnZero3, btnZero4, btnZero5, btnZero6, btnZero7, btnZero8}
        CopyRadioBtns = New RadioButton() {radioCopy1, radioCopy2, radioCopy3, radioCopy4, radioCopy5, radioCopy6, radioCopy7, radioCopy8}
        Audio1RadioBtns = New RadioButton() {radio1Audio1, radio1Audio2, radio1Audio3, radio1Audio4, radio1Audio5, radio1Audio6, radio1Audio7, radio1Audio8}
        Audio2RadioBtns = New RadioButton() {radio2Audio1, radio2Audio2, radio2Audio3, radio2Audio4, radio2Audio5, radio2Audio6, radio2Audio7, radio2Audio8}
        ' Loading at startup shows the open-file dialog immediately; cancelling it leaves the
        ' designer defaults in place.
        Call LoadConfigurationToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Waits about msdelay milliseconds without blocking the UI by pumping messages until
    ''' msTimer_Tick sets end_milliseconds. Because DoEvents lets other handlers run during the
    ''' wait, a click that starts another delay resets the same flag and restarts the same timer.
    ''' </summary>
    Public Sub delay(ByVal msdelay As Long)
        msTimer.Interval = msdelay
        msTimer.Start()
        end_milliseconds = False
        While end_milliseconds = False And killTimer = False
            Application.DoEvents()
            btnExit.Focus()
        End While
        msTimer.Enabled = False
        msTimer.Stop()
    End Sub

    Private Sub msTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msTimer.Tick
        ' Releases the wait loop in delay. Disabling the timer makes each started delay fire at
        ' most once.
        end_milliseconds = True
        msTimer.Enabled = False
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        For i = 0 To chanCount - 1
            PasteCheckBoxes(i).Checked = True
        Next

    End Sub

    Private Sub btnClearAll_Click(sender As Object, e As EventArgs) Handles btnClearAll.Click
        For i = 0 To chanCount - 1
            PasteCheckBoxes(i).Checked = False
        Next
    End Sub

    Sub GetSerialPortNames()
        ' Every port name is added to the list and the first one is selected. With no ports, the
        ' list stays empty and nothing is selected.
        For Each sp As String In My.Computer.Ports.SerialPortNames
            comboPort.Items.Add(sp)
            comboPort.SelectedIndex = 0
            comboPort.GetItemText(0)
        Next sp
    End Sub

    ''' <summary>
    ''' Each send button passes its 1-based channel number; Send_Channel converts it to an array
    ''' index itself.
    ''' </summary>
    Private Sub btnSend1_Click(sender As Object, e As EventArgs) Handles btnSend1.Click
        Call Send_Channel(1)
    End Sub

    Private Sub btnSend2_Click(sender As Object, e As EventArgs) Handles btnSend2.Click
        Call Send_Channel(2)
    End Sub

    Private Sub btnSend3_Click(sender As Object, e As EventArgs) Handles btnSend3.Click
        Call Send_Channel(3)
    End Sub

    Private Sub btnSend4_Click(sender As Object, e As EventArgs) Handles btnSend4.Click
        Call Send_Channel(4)
    End Sub

    Private Sub btnSend5_Click(sender As Object, e As EventArgs) Handles btnSend5.Click
        Call Send_Channel(5)
    End Sub

    Private Sub btnSend6_Click(sender As Object, e As EventArgs) Handles btnSend6.Click
        Call Send_Channel(6)
    End Sub

    Private Sub btnSend7_Click(sender As Object, e As EventArgs) Handles btnSend7.Click
        Call Send_Channel(7)
    End Sub

    Private Sub btnSend8_Click(sender As Object, e As EventArgs) Handles btnSend8.Click
        Call Send_Channel(8)
    End Sub

    Private Sub btnSendAll_Click(sender As Object, e As EventArgs) Handles btnSendAll.Click
        ' Sends channels 1 to 8 in order, adding 100 ms between frames on top of the 60 ms wait
        ' inside Send_Channel.
        For i = 1 To chanCount
            Call Send_Channel(i)
            Call delay(100)
        Next i
    End Sub

    Private Sub Send_Channel(ByVal chan As Integer)
        ' From here on, chan is the 0-based control index; the frame adds 1 back when writing it.
        chan = chan - 1
        ' Gain and low-pass are sent as SelectedIndex plus 1, while both inputs and the notch are
        ' sent as the raw index. With no item selected, the raw index is -1, so those fields are
        ' written as "-1".
        gain = GainCombos(chan).SelectedIndex + 1
        hp_pos = InPosCombos(chan).SelectedIndex
        hp_neg = InNegCombos(chan).SelectedIndex
        lo_pass = LPCombos(chan).SelectedIndex + 1
        notch = NotchCombos(chan).SelectedIndex

        Dim gainStr$ = Format(gain, "00")
        Dim hpPosStr$ = Format(hp_pos, "0")
        Dim hpNegStr$ = Format(hp_neg, "0")
        Dim loPassStr$ = Format(lo_pass, "00")
        Dim notchStr$ = Format(notch, "0")

        Debug.Print("P," & chan + 1 & "," & gainStr & "," & hpPosStr & "," & hpNegStr & "," & loPassStr & "," & notchStr & "#")

        ' The port is opened lazily with the name shown in comboPort. If Open throws, the message
        ' is shown and nothing is written.
        If Not (MSComm1.IsOpen) Then
            Try
                MSComm1.PortName = comboPort.Text
                MSComm1.Open()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        End If
        ledComm.BackColor = Color.Red
        ' Builds the frame "P,chan,gain,pos,neg,lowpass,notch#". For example, channel 3 with gain
        ' index 4, positive input 1, negative input 0, low-pass index 2 and notch 0 gives
        ' "P,3,05,1,0,03,0#".
        MSComm1.Write("P" & ",")
        MSComm1.Write(Format(chan + 1, "0") & ",")
        MSComm1.Write(Format(gain, "00") & ",")
        MSComm1.Write(Format(hp_pos, "0") & ",")
        MSComm1.Write(Format(hp_neg, "0") & ",")
        MSComm1.Write(Format(lo_pass, "00") & ",")
        MSComm1.Write(Format(notch, "0") & "#")
        Call delay(60)
        ledComm.BackColor = Color.RosyBrown
    End Sub

    Private Sub btnUpdateAudio_Click(sender As Object, e As EventArgs) Handles btnUpdateAudio.Click
        Dim chan1%
        Dim chan2%
        chan1 = 0
        chan2 = 0

        ' Takes the first checked button in each audio group. A group with nothing checked leaves
        ' its channel at 0.
        For i = 0 To chanCount - 1
            If Audio1RadioBtns(i).Checked Then
                chan1 = i + 1
                Exit For
            End If
        Next i
        For i = 0 To chanCount - 1
            If Audio2RadioBtns(i).Checked Then
                chan2 = i + 1
                Exit For
            End If
        Next i

        ' Also catches both groups being empty, since both channels are then 0.
        If chan1 = chan2 Then
            MessageBox.Show("ERROR: Please select different AUDIO 1 & 2 Channels.")
            Exit Sub
        End If
        If Not (MSComm1.IsOpen) Then
            Try
                MSComm1.PortName = comboPort.Text
                MSComm1.Open()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        End If
        ledComm.BackColor = Color.Red
        ' Frame is "A,chan1,chan2#"; for example, Audio 1 on channel 2 and Audio 2 on channel 5
        ' gives "A,2,5#".
        MSComm1.Write("A" & ",")
        MSComm1.Write(Format(chan1, "0") & ",")
        MSComm1.Write(Format(chan2, "0") & "#")
        Call delay(100)
        ledComm.BackColor = Color.RosyBrown
    End Sub

    Private Sub btnZero1_Click(sender As Object, e As EventArgs) Handles btnZero1.Click
        Call Zero_a_channel(1)
    End Sub

    Private Sub btnZero2_Click(sender As Object, e As EventArgs) Handles btnZero2.Click
        Call Zero_a_channel(2)
    End Sub

    Private Sub btnZero3_Click(sender As Object, e As EventArgs) Handles btnZero3.Click
        Call Zero_a_channel(3)
    End Sub

    Private Sub btnZero4_Click(sender As Object, e As EventArgs) Handles btnZero4.Click
        Call Zero_a_channel(4)
    End Sub

    Private Sub btnZero5_Click(sender As Object, e As EventArgs) Handles btnZero5.Click
        Call Zero_a_channel(5)
    End Sub

    Private Sub btnZero6_Click(sender As Object, e As EventArgs) Handles btnZero6.Click
        Call Zero_a_channel(6)
    End Sub

    Private Sub btnZero7_Click(sender As Object, e As EventArgs) Handles btnZero7.Click
        Call Zero_a_channel(7)
    End Sub

    Private Sub btnZero8_Click(sender As Object, e As EventArgs) Handles btnZero8.Click
        Call Zero_a_channel(8)
    End Sub

    Private Sub btnZeroAll_Click(sender As Object, e As EventArgs) Handles btnZeroAll.Click
        For i = 1 To chanCount
            Call Zero_a_channel(i)
            Call delay(100)
        Next i
    End Sub

    ''' <summary>
    ''' chan arrives 1-based and is written unchanged in the frame "Z,chan#".
    ''' </summary>
    Private Sub Zero_a_channel(ByVal chan As Integer)
        If Not (MSComm1.IsOpen) Then
            Try
                MSComm1.PortName = comboPort.Text
                MSComm1.Open()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        End If
        ledComm.BackColor = Color.Red
        MSComm1.Write("Z" & ",")
        MSComm1.Write(Format(chan, "0") & "#")
        Call delay(60)
        ledComm.BackColor = Color.RosyBrown
    End Sub

    Private Sub Offset_a_channel(ByVal chan As Integer, ByVal offset As Integer)
        ' The allowed offset window (about 10000 as centre) narrows as the 1-based gain rises.
        ' Gain 14 and any unlisted value, including 0 when nothing is selected, share the tightest
        ' window of 9975 to 10025.
        Select Case GainCombos(chan - 1).SelectedIndex + 1
            Case 1
                max_mV_offset = 15000
                min_mV_offset = 5000
            Case 2, 5
                max_mV_offset = 12000
                min_mV_offset = 8000
            Case 3, 6, 9
                max_mV_offset = 11000
                min_mV_offset = 9000
            Case 4, 7, 10
                max_mV_offset = 10500
                min_mV_offset = 9500
            Case 8, 11
                max_mV_offset = 10200
                min_mV_offset = 9800
            Case 12
                max_mV_offset = 10100
                min_mV_offset = 9900
            Case 13
                max_mV_offset = 10050
                min_mV_offset = 9950
            Case 14
                max_mV_offset = 10025
                min_mV_offset = 9975
            Case Else
                max_mV_offset = 10025
                min_mV_offset = 9975
        End Select

        ' Clamps offset into the window for that gain. For example, gain 3 with a spinner value of
        ' 1500 gives 11500, min(11000, 11500) = 11000, and max(9000, 11000) = 11000, so channel 4
        ' sends "O,4,11000#".
        offset = Math.Min(max_mV_offset, offset)
        offset = Math.Max(min_mV_offset, offset)
        ' Five-digit zero padding keeps the field width fixed: the lowest window bound, 5000, is
        ' written as "05000".
        Dim offsetStr$ = Format(offset, "00000")

        If Not (MSComm1.IsOpen) Then
            Try
                MSComm1.PortName = comboPort.Text
                MSComm1.Open()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
        End If
        ledComm.BackColor = Color.Red
        MSComm1.Write("O" & ",")
        MSComm1.Write(Format(chan, "0") & ",")
        MSComm1.Write(offsetStr & "#")
        Call delay(60)
        ledComm.BackColor = Color.RosyBrown
    End Sub

    Private Sub btnOffset1_Click(sender As Object, e As EventArgs) Handles btnOffset1.Click
        ' The spinner holds a signed offset; adding 10000 shifts it into the unsigned form that
        ' Offset_a_channel clamps and sends. CInt rounds any fractional Decimal value.
        offset = CInt(upDnOffset1.Value + 10000)
        Call Offset_a_channel(1, offset)
    End Sub

    Private Sub btnOffset2_Click(sender As Object, e As EventArgs) Handles btnOffset2.Click
        offset = CInt(upDnOffset2.Value + 10000)
        Call Offset_a_channel(2, offset)
    End Sub

    Private Sub btnOffset3_Click(sender As Object, e As EventArgs) Handles btnOffset3.Click
        offset = CInt(upDnOffset3.Value + 10000)
        Call Offset_a_channel(3, offset)
    End Sub

    Private Sub btnOffset4_Click(sender As Object, e As EventArgs) Handles btnOffset4.Click
        offset = CInt(upDnOffset4.Value + 10000)
        Call Offset_a_channel(4, offset)
    End Sub

    Private Sub btnOffset5_Click(sender As Object, e As EventArgs) Handles btnOffset5.Click
        offset = CInt(upDnOffset5.Value + 10000)
        Call Offset_a_channel(5, offset)
    End Sub

    Private Sub btnOffset6_Click(sender As Object, e As EventArgs) Handles btnOffset6.Click
        offset = CInt(upDnOffset6.Value + 10000)
        Call Offset_a_channel(6, offset)
    End Sub

    Private Sub btnOffset7_Click(sender As Object, e As EventArgs) Handles btnOffset7.Click
        offset = CInt(upDnOffset7.Value + 10000)
        Call Offset_a_channel(7, offset)
    End Sub

    Private Sub btnOffset8_Click(sender As Object, e As EventArgs) Handles btnOffset8.Click
        offset = CInt(upDnOffset8.Value + 10000)
        Call Offset_a_channel(8, offset)
    End Sub

    Private Sub btnCopySelected_Click(sender As Object, e As EventArgs) Handles btnCopySelected.Click
        ' The loop does not stop at the first match, so the last checked copy button wins. If none
        ' is checked, channel_to_copy keeps its previous value.
        For i = 0 To chanCount - 1
            If CopyRadioBtns(i).Checked Then
                channel_to_copy = i
            End If
        Next
        ' The panel colour marks that a source is held; a paste restores Gainsboro.
        Panel1.BackColor = Color.MistyRose
    End Sub

    Private Sub btnPasteSelected_Click(sender As Object, e As EventArgs) Handles btnPasteSelected.Click
        ' Raw SelectedIndex values are copied without the +1 used in Send_Channel, because they
        ' are written back into the same kind of combo box.
        gain = GainCombos(channel_to_copy).SelectedIndex
        hp_pos = InPosCombos(channel_to_copy).SelectedIndex
        hp_neg = InNegCombos(channel_to_copy).SelectedIndex
        lo_pass = LPCombos(channel_to_copy).SelectedIndex
        notch = NotchCombos(channel_to_copy).SelectedIndex
        offset = OffsetUpDns(channel_to_copy).Value
        For i = 0 To chanCount - 1
            If PasteCheckBoxes(i).Checked Then
                ' The source channel is skipped even when its paste box is checked.
                If i <> channel_to_copy Then
                    GainCombos(i).SelectedIndex = gain
                    InPosCombos(i).SelectedIndex = hp_pos
                    InNegCombos(i).SelectedIndex = hp_neg
                    LPCombos(i).SelectedIndex = lo_pass
                    NotchCombos(i).SelectedIndex = notch
                    OffsetUpDns(i).Value = offset
                End If
            End If
        Next
        Panel1.BackColor = Color.Gainsboro
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' The port is closed and progTimer stopped before the save dialog. Cancelling that dialog
        ' only skips the save, and the form still closes.
        MSComm1.Close()
        progTimer.Enabled = False
        Call SaveConfigurationToolStripMenuItem_Click(sender, e)

        Me.Close()
    End Sub

    Private Sub LoadConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadConfigurationToolStripMenuItem.Click
        On Error Resume Next
        Dim i%, j%
        Dim strBuff$, path$

        Dim dialog = New OpenFileDialog With {
             .Filter = "Text Files (*.cfg)|*.cfg|All Files (*.*)|*.*",
             .Title = "Load Configuration File"
         }

        If dialog.ShowDialog() = DialogResult.OK Then
            path = dialog.FileName

            ' The second argument lets StreamReader detect the file's encoding from a byte-order
            ' mark.
            Dim configFile As New StreamReader(path, True)

            ' Rows are filled by line order, not by the channel number in field 0, which the
            ' controls never use.
            For i = 0 To chanCount - 1
                Dim strArray() As String
                strBuff = configFile.ReadLine
                Debug.Print(strBuff)
                strArray = strBuff.Split(","c)
                For j = 0 To settingCount - 1
                    ' Val reads the leading number of each field and stops at the first character
                    ' that is not part of a number. Short lines or missing lines raise errors that
                    ' Resume Next skips.
                    settingArray(i, j) = Val(strArray(j))
                Next j
            Next i

            configFile.Close()

            For i = 0 To chanCount - 1
                GainCombos(i).SelectedIndex = settingArray(i, 1)
            Next
            For i = 0 To chanCount - 1
                InPosCombos(i).SelectedIndex = settingArray(i, 2)
            Next
            For i = 0 To chanCount - 1
                InNegCombos(i).SelectedIndex = settingArray(i, 3)
            Next
            For i = 0 To chanCount - 1
                LPCombos(i).SelectedIndex = settingArray(i, 4)
            Next
            For i = 0 To chanCount - 1
                NotchCombos(i).SelectedIndex = settingArray(i, 5)
            Next
            For i = 0 To chanCount - 1
                ' Undoes the +10000 added by Save; for example, a stored 09750 becomes a spinner
                ' value of -250.
                OffsetUpDns(i).Value = settingArray(i, 6) - 10000
            Next
            For i = 0 To chanCount - 1
                ' Audio route 0 clears both buttons, 1 checks only Audio 1, and 2 checks only
                ' Audio 2. Any other value leaves the buttons as they were.
                If settingArray(i, 7) = 0 Then
                    Audio1RadioBtns(i).Checked = False
                    Audio2RadioBtns(i).Checked = False
                End If
                If settingArray(i, 7) = 1 Then
                    Audio1RadioBtns(i).Checked = True
                    Audio2RadioBtns(i).Checked = False
                End If
                If settingArray(i, 7) = 2 Then
                    Audio1RadioBtns(i).Checked = False
                    Audio2RadioBtns(i).Checked = True
                End If
            Next
            Dim FileName = System.IO.Path.GetFileName(path)
            lblConfigStrip.Text = "Configuration file:  " & FileName
        End If

    End Sub

    Private Sub SaveConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveConfigurationToolStripMenuItem.Click
        On Error Resume Next
        Dim strBuff$ = ""
        Dim audioJumper% = 0
        Dim g$, hp1$, hp2$, lo$, ntch$, off$
        ' The text "Save as..." is the default file name shown in the dialog. CreatePrompt asks
        ' before creating a new file, and OverwritePrompt asks before replacing an existing one.
        sFile.FileName = "Save as..."
        sFile.Filter = "(*cfg) | *.cfg"
        sFile.OverwritePrompt = True
        sFile.CreatePrompt = True
        If sFile.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim configFile As New StreamWriter(sFile.FileName)
        ' Under Resume Next, Err is the only sign that the writer could not be created; without
        ' this check, the writes below would be skipped one by one.
        If Err.Number <> 0 Then MessageBox.Show(Err.Description) : Exit Sub

        For B = 0 To chanCount - 1
            ' If both audio buttons of a channel are checked, route 2 wins because it is assigned
            ' last.
            If Audio1RadioBtns(B).Checked Then
                audioJumper = 1
            End If
            If Audio2RadioBtns(B).Checked Then
                audioJumper = 2
            End If
            If Audio1RadioBtns(B).Checked = False And Audio2RadioBtns(B).Checked = False Then
                audioJumper = 0
            End If
            ' The offset is stored with 10000 added and padded to five digits, so a spinner value
            ' of -250 becomes "09750".
            off = Format(OffsetUpDns(B).Value + 10000, "00000")
            g = Format(GainCombos(B).SelectedIndex, "00")
            hp1 = InPosCombos(B).SelectedIndex
            hp2 = InNegCombos(B).SelectedIndex
            lo = Format(LPCombos(B).SelectedIndex, "00")
            ntch = NotchCombos(B).SelectedIndex
            ' Each line reads "n,gain,pos,neg,lowpass,notch,offset,audio". For example,
            ' "1,04,1,0,02,0,09750,1". Gain and low-pass are raw indexes here, which matches how
            ' Load assigns them back to SelectedIndex.
            strBuff = B + 1 & "," & g & "," & hp1 & "," & hp2 & "," & lo & "," & ntch & "," & off & "," & audioJumper & vbCrLf
            Debug.Print(B + 1 & "," & g & "," & hp1 & "," & hp2 & "," & lo & "," & ntch & "," & off & "," & audioJumper & vbCrLf)
            configFile.Write(strBuff)
        Next B
        configFile.Close()
        ' Reports an error raised while writing or closing, and then skips the label update.
        If Err.Number <> 0 Then MessageBox.Show(Err.Description) : Exit Sub
        Dim FileName = System.IO.Path.GetFileName(sFile.FileName)
        lblConfigStrip.Text = "Configuration file:  " & FileName
    End Sub

    Private Sub LoadTimedSequenceToolStripMenuItem_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        Dim strBuff$, path$

        Dim dialog = New OpenFileDialog With {
             .Filter = "Exp Files (*.exp)|*.exp",
             .Title = "Load Sequencer File"
         }

        If dialog.ShowDialog() = DialogResult.OK Then
            path = dialog.FileName

            Dim sequenceFile As New System.IO.StreamReader(path, True)

            ' Each line is read and split, but the fields are not stored anywhere.
            While sequenceFile.Peek() <> -1
                strBuff = sequenceFile.ReadLine()
                Dim strArray() As String = strBuff.Split(","c)
            End While

            sequenceFile.Close()
            Dim FileName = System.IO.Path.GetFileName(path)
        End If

    End Sub

    Public Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only on an explicit dispose. The base Dispose runs
            ' in Finally, so it still happens if releasing them throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
