Imports System.Linq

''' <summary>
''' The jobs that write frames to the amplifier, through the real form's buttons, read back from
''' the amplifier's stand-in (stubs/amplifier.sh), whose path is typed into COM PORT.
''' </summary>
Public Class SerialTests
    ''' <summary>
    ''' Cancels the startup prompt and names the amplifier port in COM PORT. The port is only opened
    ''' by the first send.
    ''' </summary>
    Private Shared Function Connected() As WindowsApplication1.proAmpComm
        Dim form = Start("Cancel")
        form.comboPort.Text = AmpPort
        Return form
    End Function

    <Fact>
    Sub SendWritesTheChannelFrame()
        Using form = Connected()
            SetChannel(form, 3, 4, 1, 0, 9, 2, 0)
            Assert.Equal({"P,3,05,1,0,10,2#"}, Received(AddressOf form.btnSend3.PerformClick))
        End Using
    End Sub

    <Fact>
    Sub SendAllWritesEveryChannelInOrder()
        Using form = Connected()
            SetChannel(form, 8, 13, 8, 0, 0, 3, 0)
            ' Channels 1 to 7 keep the defaults, gain index 6 and low-pass 9, which are sent as 07
            ' and 10. Channel 8's gain 13 and low-pass 0 become 14 and 01.
            Assert.Equal({"P,1,07,2,2,10,0#", "P,2,07,2,2,10,0#", "P,3,07,2,2,10,0#", "P,4,07,2,2,10,0#",
                          "P,5,07,2,2,10,0#", "P,6,07,2,2,10,0#", "P,7,07,2,2,10,0#", "P,8,14,8,0,01,3#"},
                         Received(AddressOf form.btnSendAll.PerformClick, 8))
        End Using
    End Sub

    <Fact>
    Sub OffsetSendsTheValuePlus10000()
        Using form = Connected()
            SetChannel(form, 2, 0, 0, 0, 0, 0, -200)
            ' Gain index 0 is code 1, whose window of 5000 to 15000 leaves 9800 unclamped. The
            ' five-digit format adds the leading zero.
            Assert.Equal({"O,2,09800#"}, Received(AddressOf form.btnOffset2.PerformClick))
        End Using
    End Sub

    <Fact>
    Sub OffsetIsClampedToTheWindowOfTheGainCode()
        Using form = Connected()
            SetChannel(form, 3, 2, 0, 0, 0, 0, 1500)
            Assert.Equal({"O,3,11000#"}, Received(AddressOf form.btnOffset3.PerformClick))
            form.upDnOffset3.Value = -1500
            ' A value of -1500 gives 8500, which is raised to the window's minimum of 9000.
            Assert.Equal({"O,3,09000#"}, Received(AddressOf form.btnOffset3.PerformClick))
            form.ComboGain3.SelectedIndex = -1
            form.upDnOffset3.Value = 100
            ' With no gain selected, 10100 is cut to the narrowest window's 10025.
            Assert.Equal({"O,3,10025#"}, Received(AddressOf form.btnOffset3.PerformClick))
        End Using
    End Sub

    <Fact>
    Sub ZeroAndZeroAllWriteTheZeroFrames()
        Using form = Connected()
            Assert.Equal({"Z,4#"}, Received(AddressOf form.btnZero4.PerformClick))
            ' Zero All sends one frame per channel, in ascending order.
            Assert.Equal(Enumerable.Range(1, 8).Select(Function(n) $"Z,{n}#"), Received(AddressOf form.btnZeroAll.PerformClick, 8))
        End Using
    End Sub

    <Fact>
    Sub UpdateAudioWritesBothRoutes()
        Using form = Connected()
            form.radio1Audio2.Checked = True
            form.radio2Audio5.Checked = True
            ' Route 1 takes channel 2 and route 2 takes channel 5.
            Assert.Equal({"A,2,5#"}, Received(AddressOf form.btnUpdateAudio.PerformClick))
        End Using
    End Sub

    <Fact>
    Sub UpdateAudioRefusesTheSameChannelForBothRoutes()
        Using form = Connected()
            form.radio1Audio3.Checked = True
            form.radio2Audio3.Checked = True
            ' Answers the error box that rejects the same channel for both routes. No frame
            ' follows.
            Answer("OK")
            Assert.Empty(Received(AddressOf form.btnUpdateAudio.PerformClick, 0))
            Assert.Equal("MessageBoxForm: ", Answered.Last())
        End Using
    End Sub

    <Fact>
    Sub APortThatCannotBeOpenedShowsTheMessageAndSendsNothing()
        Using form = Start("Cancel")
            form.comboPort.Text = "/dev/no-such-port"
            Answer("OK")
            Assert.Empty(Received(AddressOf form.btnSend1.PerformClick, 0))
            Assert.Equal("MessageBoxForm: ", Answered.Last())
            ' The failed open leaves the port closed, so the next send reads COM PORT again and
            ' opens the amplifier.
            form.comboPort.Text = AmpPort
            Assert.Equal({"Z,1#"}, Received(AddressOf form.btnZero1.PerformClick))
        End Using
    End Sub
End Class
