' Drives a USB I/O device through a native library: one button opens and closes a handle, and the
' others read an input byte, toggle bits of an output byte and sample eight analog channels. All
' device calls share the handle in hDevice, which holds -1 while no device is open, so Button1
' must open a device before any other handler talks to the hardware. Each result is shown as text
' in a row of labels through the P0D, ADC and P1D helpers, with status and errors going to Text1.
Imports System.Runtime.InteropServices

Public Class Form1
    '************************************************************************************************************
    'HID device driver API
    '************************************************************************************************************
    Private Declare Ansi Function hid_OpenDevice Lib "USBDII" Alias "_hid_OpenDevice@8" (ByVal card_type As Integer, ByVal card_id As Integer) As Integer
    '/* DO from HID deivce */
    Private Declare Ansi Function hid_SetDigitalByte Lib "USBDII" Alias "_hid_SetDigitalByte@12" (ByVal hUSB As Integer, ByVal address As Integer, ByVal data As Byte) As Boolean
    Private Declare Ansi Function hid_GetDigitalByte Lib "USBDII" Alias "_hid_GetDigitalByte@12" (ByVal hUSB As Integer, ByVal address As Integer, ByRef data As Integer) As Boolean
    '/* close handle */
    Private Declare Ansi Function hid_CloseDevice Lib "USBDII" Alias "_hid_CloseDevice@4" (ByVal hUSB As Integer) As Boolean
    '/* Get AD value from HID device */
    Private Declare Ansi Function hid_GetAnalogChannel Lib "USBDII" Alias "_hid_GetAnalogChannel@12" (ByVal hUSB As Integer, ByVal address As Integer, ByRef data As Integer) As Boolean

    ''' <summary>
    ''' Device handle from hid_OpenDevice. The value -1 means both "closed" and "open failed", and
    ''' every hardware handler checks for it before calling the library.
    ''' </summary>
    Private hDevice As Integer = -1
    Private DevType As Integer
    Private DevId As Integer
    Private TypeNum(12) As Integer
    ''' <summary>
    ''' Filled by reference by hid_GetDigitalByte, so it keeps the last byte read until the next
    ''' successful read.
    ''' </summary>
    Private inData As Integer
    ''' <summary>
    ''' Local copy of the byte last written to the output port. P1D changes one bit of it and writes
    ''' the whole byte again.
    ''' </summary>
    Private outData As Byte
    ''' <summary>
    ''' Success flag from the most recent digital read or write.
    ''' </summary>
    Private lResult As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The selected list position is passed as the device id. The device type is fixed at 2 for
        ' every open call.
        DevId = DeviceNum.SelectedIndex
        DevType = 2

        ' The button caption doubles as the open/closed state: "Open" means no handle is held, and
        ' "Close" means one is.
        If Button1.Text = "Open" Then
            hDevice = hid_OpenDevice(DevType, DevId)
            ' On failure hDevice stays -1, so the caption stays "Open" and the other handlers keep
            ' exiting early.
            If hDevice = -1 Then
                Text1.Text = "Fail to get device base address"
            Else
                Text1.Text = "Open Success"
                Button1.Text = "Close"
            End If
        Else
            If hDevice = -1 Then
                Exit Sub
            End If

            ' The return value is not checked, so the handle is dropped and the form goes back to
            ' the closed state even if the close call reports failure.
            hid_CloseDevice(hDevice)

            ' The read, ADC and output handlers test for -1 and exit early.
            hDevice = -1
            Text1.Text = "Device Close"
            Button1.Text = "Open"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '/*****************************************************************************************
        '*	Step 4. Read digital input of Port 0 (012B Read + 2B+Addr)
        '*****************************************************************************************/
        If hDevice = -1 Then
            Exit Sub
        End If

        Dim i As Integer

        ' Reads one byte from device address &H2 into inData. The output handler writes to &H3
        ' instead.
        lResult = hid_GetDigitalByte(hDevice, &H2, inData)

        If lResult = True Then
            ' Str adds a leading space before non-negative numbers, so the text reads like "Port0
            ' = 5".
            Text1.Text = "Port0 =" & Str(inData)
        Else
            Text1.Text = "Port0 Read Error"
            Exit Sub
        End If

        ' Tests each of the eight bits with the mask 2^i. For example, inData = 5 (binary 101)
        ' sets labels 0 and 2 to "1" and the other six to "0".
        For i = 0 To 7
            If inData And (2 ^ i) Then
                P0D(i, "1")
            Else
                P0D(i, "0")
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Maps a bit number from 0 to 7 onto its input label. Any other number writes an error to
    ''' Text1 instead.
    ''' </summary>
    Sub P0D(ByVal port As Integer, ByVal txt As String)
        Select Case port
            Case 0
                P0D0.Text = txt
            Case 1
                P0D1.Text = txt
            Case 2
                P0D2.Text = txt
            Case 3
                P0D3.Text = txt
            Case 4
                P0D4.Text = txt
            Case 5
                P0D5.Text = txt
            Case 6
                P0D6.Text = txt
            Case 7
                P0D7.Text = txt
            Case Else
                Text1.Text = "P0D input port Error"
        End Select
    End Sub

    Private Sub P1D0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D0.Click
        P1D(0)
    End Sub
    Private Sub P1D1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D1.Click
        P1D(1)
    End Sub
    Private Sub P1D2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D2.Click
        P1D(2)
    End Sub
    Private Sub P1D3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D3.Click
        P1D(3)
    End Sub
    Private Sub P1D4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D4.Click
        P1D(4)
    End Sub
    Private Sub P1D5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D5.Click
        P1D(5)
    End Sub
    Private Sub P1D6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D6.Click
        P1D(6)
    End Sub
    Private Sub P1D7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1D7.Click
        P1D(7)
    End Sub
    Sub P1D(ByVal port As Integer)
        '/*****************************************************************************************
        '*	Step 3. set digital output byte of Port 1(015B Out + Addr + Data)
        '*****************************************************************************************/
        Dim i As Integer
        ' Snapshot taken before any change, so a failed write can restore the previous byte.
        Dim lastData As Byte = outData

        If hDevice = -1 Then
            Exit Sub
        End If

        ' Flips one bit by subtracting its mask if it is set and adding it if it is clear, so the
        ' byte stays within 0 to 255. For example, with outData = 5, port 2 (mask 4) gives 1, and
        ' then port 1 (mask 2) gives 3.
        If outData And (2 ^ port) Then
            outData = outData - (2 ^ port)
        Else
            outData = outData + (2 ^ port)
        End If
        ' The whole byte is written, so all eight output pins are set from outData at once.
        ' outData is the only record of the output state, and its starting value of 0 matches the
        ' "0" captions on the buttons. A failed write puts the last byte back.
        lResult = hid_SetDigitalByte(hDevice, &H3, outData)

        If lResult = True Then
            ' On success, every caption is redrawn from outData, so all eight buttons show the
            ' byte that was just written, not only the one clicked.
            For i = 0 To 7
                Select Case i
                    Case 0
                        If outData And (2 ^ i) Then
                            P1D0.Text = "1"
                        Else
                            P1D0.Text = "0"
                        End If
                    Case 1
                        If outData And (2 ^ i) Then
                            P1D1.Text = "1"
                        Else
                            P1D1.Text = "0"
                        End If
                    Case 2
                        If outData And (2 ^ i) Then
                            P1D2.Text = "1"
                        Else
                            P1D2.Text = "0"
                        End If
                    Case 3
                        If outData And (2 ^ i) Then
                            P1D3.Text = "1"
                        Else
                            P1D3.Text = "0"
                        End If
                    Case 4
                        If outData And (2 ^ i) Then
                            P1D4.Text = "1"
                        Else
                            P1D4.Text = "0"
                        End If
                    Case 5
                        If outData And (2 ^ i) Then
                            P1D5.Text = "1"
                        Else
                            P1D5.Text = "0"
                        End If
                    Case 6
                        If outData And (2 ^ i) Then
                            P1D6.Text = "1"
                        Else
                            P1D6.Text = "0"
                        End If
                    Case 7
                        If outData And (2 ^ i) Then
                            P1D7.Text = "1"
                        Else
                            P1D7.Text = "0"
                        End If
                    Case Else
                        Text1.Text = "P1D input port Error"
                End Select
            Next i
        Else
            outData = lastData
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        '******************************************************************************************
        '*	Step 7.get ad 0~10V value from ADC0~ADC7
        '*****************************************************************************************/

        Dim Ain As Integer
        Dim i As Integer

        If hDevice = -1 Then
            Exit Sub
        End If

        ' The loop counter is passed as the channel address, so channels 0 to 7 are read in order
        ' in a single click.
        For i = 0 To 7
            ' A failed channel is skipped without a message, and its label keeps its previous
            ' value. Ain is only displayed after a successful read.
            If hid_GetAnalogChannel(hDevice, i, Ain) = True Then
                ADC(i, Str(Ain))
                ' The text is appended to whatever Text1 already shows, so repeated clicks add
                ' eight more entries each time instead of replacing them.
                Text1.Text = Text1.Text & "  AD#" & i & " =" & Str(Ain)
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Routes a channel number from 0 to 7 to its matching label. Numbers outside that range only
    ''' write to Text1.
    ''' </summary>
    Sub ADC(ByVal port As Integer, ByVal txt As String)
        Select Case port
            Case 0
                ADC0.Text = txt
            Case 1
                ADC1.Text = txt
            Case 2
                ADC2.Text = txt
            Case 3
                ADC3.Text = txt
            Case 4
                ADC4.Text = txt
            Case 5
                ADC5.Text = txt
            Case 6
                ADC6.Text = txt
            Case 7
                ADC7.Text = txt
            Case Else
                Text1.Text = "P0D input port Error"
        End Select
    End Sub

End Class
