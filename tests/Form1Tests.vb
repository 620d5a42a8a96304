Namespace Panel

    ''' <summary>
    ''' Drives the USB LAB KIT panel by clicking its buttons, against the USBDII stand-in in stubs/.
    ''' </summary>
    Public Class Form1Tests
        Implements IDisposable

        Private ReadOnly panel As New Global.FunctionTest.Form1()

        Public Sub New()
            ' Both variables are process-wide and other tests set them, so they are cleared here
            ' and each test that needs input sets them before opening the board.
            Environment.SetEnvironmentVariable("USBDII_IN", Nothing)
            Environment.SetEnvironmentVariable("USBDII_ADC", Nothing)
            ' The form must be shown because PerformClick does nothing on a button that is not
            ' visible.
            panel.Show()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' If Button1 still reads "Close", the board is still open, so it is closed before the
            ' form goes away.
            If Control("Button1").Text = "Close" Then Click("Button1")
            panel.Close()
        End Sub

        Private Function Control(ByVal name As String) As Control
            ' The search goes through nested containers and takes the first match, so an unknown
            ' name throws instead of returning Nothing.
            Return panel.Controls.Find(name, True)(0)
        End Function

        Private Sub Click(ByVal name As String)
            CType(Control(name), Button).PerformClick()
        End Sub

        Private Function Texts(ByVal prefix As String) As String()
            ' Reads the eight controls named prefix plus 0 to 7, trimmed; for example, "P0D" reads
            ' P0D0 through P0D7.
            Return Enumerable.Range(0, 8).Select(Function(i) Control(prefix & i).Text.Trim()).ToArray()
        End Function

        <Fact>
        Public Sub OpenThenCloseTheBoard()
            ' The same button opens and closes the board, and its caption flips between "Open" and
            ' "Close".
            Click("Button1")
            Assert.Equal("Open Success", Control("Text1").Text)
            Assert.Equal("Close", Control("Button1").Text)

            Click("Button1")
            Assert.Equal("Device Close", Control("Text1").Text)
            Assert.Equal("Open", Control("Button1").Text)
        End Sub

        <Fact>
        Public Sub OpenAtAnS2PositionWithNoBoardFails()
            CType(Control("DeviceNum"), ComboBox).SelectedIndex = 1
            Click("Button1")
            Assert.Equal("Fail to get device base address", Control("Text1").Text)
            Assert.Equal("Open", Control("Button1").Text)
        End Sub

        <Fact>
        Public Sub ReadsTheInputByteOntoTheEightPins()
            Environment.SetEnvironmentVariable("USBDII_IN", "6")
            Click("Button1")
            Click("Button2")
            ' 6 is binary 00000110, so bits 1 and 2 are set, and P0D0..P0D7 read 0,1,1,0,0,0,0,0.
            Assert.Equal("Port0 = 6", Control("Text1").Text)
            Assert.Equal({"0", "1", "1", "0", "0", "0", "0", "0"}, Texts("P0D"))
        End Sub

        <Fact>
        Public Sub TogglesOutputBitsAndBackToZero()
            ' Opening and closing again leaves the board closed, so clicking P1D0 must not change
            ' its text.
            Click("Button1")
            Click("Button1")
            Click("P1D0")
            Assert.Equal("0", Control("P1D0").Text)

            Click("Button1")
            ' After reopening, P1D0 and P1D2 each toggle from 0 to 1, which sets bits 0 and 2.
            Click("P1D0")
            Click("P1D2")
            Assert.Equal({"1", "0", "1", "0", "0", "0", "0", "0"}, Texts("P1D"))

            ' A second click on the same pin toggles it back, leaving only bit 2 set.
            Click("P1D0")
            Assert.Equal({"0", "0", "1", "0", "0", "0", "0", "0"}, Texts("P1D"))
        End Sub

        <Fact>
        Public Sub ReadsTheEightAdcChannelsAndLogsEachByItsNumber()
            Environment.SetEnvironmentVariable("USBDII_ADC", "100 200 300 400 500 600 700 800")
            Click("Button1")
            Click("Button7")
            Assert.Equal({"100", "200", "300", "400", "500", "600", "700", "800"}, Texts("ADC"))
            ' The log keeps the open message and appends each channel as "AD#n = value", separated
            ' by two spaces.
            Assert.Equal("Open Success  AD#0 = 100  AD#1 = 200  AD#2 = 300  AD#3 = 400  AD#4 = 500  AD#5 = 600  AD#6 = 700  AD#7 = 800", Control("Text1").Text)
        End Sub

        <Fact>
        Public Sub AfterCloseNothingReachesTheBoard()
            Environment.SetEnvironmentVariable("USBDII_IN", "255")
            Environment.SetEnvironmentVariable("USBDII_ADC", "1 2 3 4 5 6 7 8")
            Click("Button1")
            Click("Button1")
            ' This snapshot of the pin and ADC boxes taken after closing must be unchanged after
            ' reading input and ADC.
            Dim before = Texts("P0D").Concat(Texts("ADC")).ToArray()

            Click("Button2")
            Click("Button7")
            Assert.Equal("Device Close", Control("Text1").Text)
            Assert.Equal(before, Texts("P0D").Concat(Texts("ADC")).ToArray())
        End Sub

    End Class

End Namespace
