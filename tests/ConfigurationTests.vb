Imports System.Drawing
Imports System.IO
Imports System.IO.Ports
Imports System.Linq

''' <summary>Start, Configuration > Load and Save, COPY/PASTE SELECTED and EXIT, through the real form.</summary>
Public Class ConfigurationTests
    ''' <summary>
    ''' Eight rows, channel 1 first, each as gain, positive, negative, low-pass and notch indices,
    ''' offset control value and audio route, so one assertion checks every channel in place.
    ''' </summary>
    Private Shared Function Rows(form As Form) As String()
        Return Enumerable.Range(1, 8).Select(Function(n) Settings(form, n)).ToArray()
    End Function

    <Fact>
    Sub StartListsPortsAndPromptsAndCancelKeepsTheDesignerDefaults()
        ' Cancelling the Load prompt that the form raises at startup leaves every control at its
        ' designer value.
        Using form = Start("Cancel")
            Assert.True(form.Visible)
            Assert.Equal({"DialogForm: Load Configuration File"}, Answered)
            ' FirstOrDefault gives Nothing when there are no ports, which matches an empty combo
            ' with no selection.
            Assert.Equal(SerialPort.GetPortNames(), form.comboPort.Items.Cast(Of String)())
            Assert.Equal(SerialPort.GetPortNames().FirstOrDefault(), form.comboPort.SelectedItem)
            Assert.Equal("6,2,2,9,0,0,1", Settings(form, 1))
            Assert.Equal("6,2,2,9,0,0,2", Settings(form, 2))
            Assert.Equal("6,2,2,9,0,0,0", Settings(form, 8))
            Assert.Equal("Configuration file:", form.lblConfigStrip.Text)
        End Using
    End Sub

    <Fact>
    Sub LoadSetsEveryChannelFromTheFile()
        Dim audio = {0, 1, 0, 0, 2, 0, 0, 0}
        ' Channel n gets gain n + 2, positive n, negative 8 - n, low-pass n + 1, notch n Mod 4 and
        ' offset 100n - 450, so channel 1 reads "1,03,1,7,02,1,9650,0" and shows an offset of
        ' -350.
        Dim path = TempFile(Enumerable.Range(1, 8).Select(Function(n) $"{n},{n + 2:00},{n},{8 - n},{n + 1:00},{n Mod 4},{10000 + 100 * n - 450},{audio(n - 1)}").ToArray())
        Using form = Start("Cancel")
            Answer("Open", path)
            form.LoadConfigurationToolStripMenuItem.PerformClick()
            Assert.Equal(Enumerable.Range(1, 8).Select(Function(n) $"{n + 2},{n},{8 - n},{n + 1},{n Mod 4},{100 * n - 450},{audio(n - 1)}"), Rows(form))
            Assert.Equal("Configuration file:  " & System.IO.Path.GetFileName(path), form.lblConfigStrip.Text)
        End Using
    End Sub

    <Fact>
    Sub LoadOfAShortFileWithABadFieldLoadsWhatItCan()
        ' The second line has gain 99, a non-numeric positive input and nothing after the negative
        ' input, and channels 3 to 8 have no line.
        Dim path = TempFile("1,03,4,5,06,1,10200,0", "2,99,x,1")
        Using form = Start("Open", path)
            Assert.Equal("3,4,5,6,1,200,0", Settings(form, 1))
            ' Gain 99 is out of range, so the default 6 stays, and Val turns "x" into 0.
            Assert.StartsWith("6,0,1,", Settings(form, 2))
            Assert.Equal("Configuration file:  " & System.IO.Path.GetFileName(path), form.lblConfigStrip.Text)
        End Using
    End Sub

    <Fact>
    Sub SaveWritesTheFormatThatLoadReadsBack()
        Dim path = TempPath()
        Dim saved As String()
        Using form = Start("Cancel")
            ' The arguments after the channel are the gain, positive, negative, low-pass and notch
            ' indices, then the offset control value.
            SetChannel(form, 1, 3, 1, 0, 8, 2, 500)
            SetChannel(form, 7, 13, 8, 0, 11, 3, -9999)
            Answer("Save", path)
            Answer("OK")
            form.SaveConfigurationToolStripMenuItem.PerformClick()
            saved = Rows(form)
            Assert.Equal("Configuration file:  " & System.IO.Path.GetFileName(path), form.lblConfigStrip.Text)
            ' A folder that isn't there can't be opened, and the full device can't be written: each
            ' shows the error after the Save prompt, and the label keeps the file last saved.
            For Each unwritable In {System.IO.Path.Combine(System.IO.Path.GetTempPath(), "missing", "x.cfg"), "/dev/full"}
                Answer("Save", unwritable)
                Answer("OK")
                Answer("OK")
                form.SaveConfigurationToolStripMenuItem.PerformClick()
                ' The three answers are the file dialog, the confirmation prompt and the error
                ' message, in that order.
                Assert.Equal({"DialogForm: Save As", "MessageBoxForm: Save", "MessageBoxForm: "}, Answered.Skip(Answered.Count - 3))
                Assert.Equal("Configuration file:  " & System.IO.Path.GetFileName(path), form.lblConfigStrip.Text)
            Next
        End Using
        Dim lines = File.ReadAllLines(path)
        Assert.Equal(8, lines.Length)
        ' Channel 1's offset of 500 is stored as 10500, and its default audio route 1 is kept.
        Assert.Equal("1,03,1,0,08,2,10500,1", lines(0))
        Assert.Equal("2,06,2,2,09,0,10000,2", lines(1))
        Assert.Equal("7,13,8,0,11,3,00001,0", lines(6))
        ' Answering the startup prompt with the saved file must bring back the rows captured
        ' before saving.
        Using form = Start("Open", path)
            Assert.Equal(saved, Rows(form))
        End Using
    End Sub

    <Fact>
    Sub PasteGivesTheCheckedChannelsTheCopiedSettingsButNotAudio()
        Using form = Start("Cancel")
            SetChannel(form, 3, 11, 0, 8, 0, 3, -250)
            form.radioCopy3.Checked = True
            form.btnCopySelected.PerformClick()
            Assert.Equal(Color.MistyRose, form.Panel1.BackColor)
            form.btnSelectAll.PerformClick()
            ' Channel 3, the source, stays checked and the paste skips it, while channel 5 keeps
            ' its defaults.
            form.chkBxPaste5.Checked = False
            form.btnPasteSelected.PerformClick()
            ' Audio routes are not pasted, so each row keeps its own last field.
            Assert.Equal({"11,0,8,0,3,-250,1", "11,0,8,0,3,-250,2", "11,0,8,0,3,-250,0", "11,0,8,0,3,-250,0",
                          "6,2,2,9,0,0,0", "11,0,8,0,3,-250,0", "11,0,8,0,3,-250,0", "11,0,8,0,3,-250,0"}, Rows(form))
            Assert.Equal(Color.Gainsboro, form.Panel1.BackColor)
            Assert.False(form.MSComm1.IsOpen)
            form.btnClearAll.PerformClick()
            Assert.DoesNotContain(Enumerable.Range(1, 8), Function(n) CBool(Ctl(form, "chkBxPaste" & n).Checked))
        End Using
    End Sub

    <Fact>
    Sub ExitOffersTheSaveAndClosesTheWindow()
        ' There is no Using block, because EXIT closes and disposes the form itself.
        Dim form = Start("Cancel")
        Answer("Cancel")
        form.btnExit.PerformClick()
        ' One answer is for the startup Load prompt and one is for the Save prompt on exit.
        Assert.Equal(2, Answered.Count)
        Assert.StartsWith("DialogForm: Save", Answered(1))
        Assert.True(form.IsDisposed)
    End Sub
End Class
