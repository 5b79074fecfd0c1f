' Configures a board over a serial port with a line-based text protocol, in which each command is
' a letter followed by hex ASCII digits and a carriage return. Opening a port sends R, and
' DataReceived fills the DC/DC lists, LDO lists, sequence-order lists and delay scroll bars from
' the reply. The write buttons turn the current selections back into hex digits and send W, O, D
' and F commands through the same serialPort field. The write buttons are only enabled once a port
' has opened and R has been sent. The reply positions match the two-digit codes after W: the byte
' for code n sits at characters 2n and 2n+1, so code 06 is read at 12-13.
Imports System.IO.Ports

Public Class Form1

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private WithEvents serialPort As New SerialPort
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '' get the available COM Ports available and add to the comboBox
        Dim a = 0
        ' Fills the port list from the names the system reports now, so a port plugged in later
        ' appears only after the form is reloaded.
        For a = 0 To My.Computer.Ports.SerialPortNames.Count - 1
            Me.OpenSerialPort_ComboBox.Items.Add(My.Computer.Ports.SerialPortNames(a))
        Next

        ' The write buttons stay off until Open_Port_BT_Click has opened a port, because every one
        ' of them writes to serialPort.
        DCDC1_BUT.Enabled = False
        DCDC2_BUT.Enabled = False
        DCDC3_BUT.Enabled = False
        LDO1_BUT.Enabled = False
        LDO2_BUT.Enabled = False
        LDO3_BUT.Enabled = False
        LDO4_BUT.Enabled = False
        LDO5_BUT.Enabled = False
        FLASH_V_BUT.Enabled = False
        Write_ORDER_FLASH_BUT.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the chosen port at 19200 baud, 8 data bits, no parity and one stop bit, then asks the
    ''' board for its settings with R. If the port is already open, the settings block is skipped
    ''' and R is simply sent again.
    ''' </summary>
    Private Sub Open_Port_BT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open_Port_BT.Click

        If (serialPort.IsOpen = False) Then
            'connect to the selected serial port
            With serialPort
                ' The port name is the combo box text, so a name typed by hand is used as well as
                ' one picked from the list.
                .PortName = OpenSerialPort_ComboBox.Text
                .BaudRate = 19200
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
            End With
            ' A port that is busy or has gone away is reported, and the buttons stay disabled.
            Try
                serialPort.Open()
            Catch ex As Exception
                MsgBox(ex.ToString)
                Exit Sub
            End Try
        End If
        ' Old bytes are dropped before R is sent so that DataReceived parses only the new reply,
        ' starting at position 0.
        serialPort.DiscardInBuffer()
        ' DataReceived is raised once 68 bytes are waiting, as many as the parser reads (positions
        ' 0-67), so a reply that arrives in pieces is read only when it is whole.
        serialPort.ReceivedBytesThreshold = 68
        ' The reply to this command is handled by DataReceived. The reply is not awaited here.
        serialPort.Write("R" & vbCr)

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' Start receiving data
        Try

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        DCDC1_BUT.Enabled = True
        ' These are enabled even before any reply has arrived, so a write can be sent before the
        ' lists hold the board's values.
        DCDC2_BUT.Enabled = True
        DCDC3_BUT.Enabled = True
        LDO1_BUT.Enabled = True
        LDO2_BUT.Enabled = True
        LDO3_BUT.Enabled = True
        LDO4_BUT.Enabled = True
        LDO5_BUT.Enabled = True
        FLASH_V_BUT.Enabled = True
        Write_ORDER_FLASH_BUT.Enabled = True
    End Sub

    Private Sub Send_Test_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Raised on a serial-port thread; it runs itself again on the form's thread, which alone
    ''' changes the controls. It reads each setting from a fixed character position of the reply
    ''' to R, and Substring throws if the reply is shorter than the position it reads.
    ''' </summary>
    Private Sub DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles serialPort.DataReceived

        ' Invoke blocks the serial thread until the form's thread has run the whole parse.
        If Me.InvokeRequired Then
            Me.Invoke(New SerialDataReceivedEventHandler(AddressOf DataReceived), sender, e)
            Exit Sub
        End If

        ' a, b and c are Byte, so each decoded value is kept in 0-255.
        Dim Serial_Data As String
        Dim a As Byte
        Dim b As Byte
        Dim c As Byte

        ' ReadExisting takes every character waiting, which is at least the 68 set as the
        ' threshold.
        Serial_Data = serialPort.ReadExisting()

        '' DC/DC 1
        b = Asc(Serial_Data.Substring(6, 1))
        ' Each hex digit becomes its value. Codes below 58 are '0'-'9', so 48 is subtracted, and
        ' 'A'-'F' (65-70) less 55 give 10-15. Digits are taken as 0-9 or uppercase A-F. The first
        ' digit is weighted by 16.
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(7, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If

        ' This undoes the mapping in DCDC1_BUT_Click. For example, "0A" is 10 and becomes index 9,
        ' and "12" is 18 and becomes index 16.
        If (a < &H10) Then
            a = a - 1
        Else
            a = a - 2
        End If

        ' Setting SelectedIndex raises the list's change event but sends nothing, because only the
        ' buttons write.
        DCDC1_ComboBox.SelectedIndex = a

        '' DC/DC 2
        b = Asc(Serial_Data.Substring(12, 1))
        ' DC/DC 2 is decoded in the same way from positions 12-13, which is code 06.
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(13, 1))

        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If

        If (a < &H10) Then
            a = a - 1
        Else
            a = a - 2
        End If

        DCDC2_ComboBox.SelectedIndex = a

        '' DC/DC 3
        b = Asc(Serial_Data.Substring(18, 1))
        ' DC/DC 3 is decoded from positions 18-19, which is code 09.
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(19, 1))

        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If

        If (a < &H10) Then
            a = a - 1
        Else
            a = a - 2
        End If

        DCDC3_ComboBox.SelectedIndex = a

        '' LDO 1
        c = Asc(Serial_Data.Substring(27, 1))
        ' Only one digit is read for each LDO, and its value is the list index with no offset.
        ' LDO2 (26) and LDO1 (27) share the byte for code 0D, as high and low digit, and LDO4 (28)
        ' and LDO3 (29) share code 0E. This matches the order that LDO1_BUT_Click and
        ' LDO3_BUT_Click send.
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        LDO1_ComboBox.SelectedIndex = a

        '' LDO 2
        c = Asc(Serial_Data.Substring(26, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        LDO2_ComboBox.SelectedIndex = a

        '' LDO 3
        c = Asc(Serial_Data.Substring(29, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        LDO3_ComboBox.SelectedIndex = a

        '' LDO 4
        c = Asc(Serial_Data.Substring(28, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        LDO4_ComboBox.SelectedIndex = a

        '' LDO 5
        c = Asc(Serial_Data.Substring(31, 1))
        ' LDO5 is the low digit of the code 0F byte. LDO5_BUT_Click always sends the high digit as
        ' 0.
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        LDO5_ComboBox.SelectedIndex = a

        ''''''''''''''''''''''''''''''''  POWER UP SEQUENCE
        '' First
        c = Asc(Serial_Data.Substring(39, 1))
        ' Each sequence step is read from the low digit of its own byte (positions 39, 41 ... 53).
        ' The step number starts at 1, so 1 is subtracted to get the list index, and
        ' Write_ORDER_FLASH_BUT_Click adds it back.
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        FIRST_ORDER_ComboBox.SelectedIndex = a - 1

        '' Second 
        c = Asc(Serial_Data.Substring(41, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        SECOND_ORDER_ComboBox.SelectedIndex = a - 1

        '' THIRD
        c = Asc(Serial_Data.Substring(43, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        THIRD_ORDER_ComboBox.SelectedIndex = a - 1

        '' FORTH
        c = Asc(Serial_Data.Substring(45, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        FORTH_ORDER_ComboBox.SelectedIndex = a - 1


        '' FIFTH
        c = Asc(Serial_Data.Substring(47, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        FIFTH_ORDER_ComboBox.SelectedIndex = a - 1


        '' SIXTH
        c = Asc(Serial_Data.Substring(49, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        SIXTH_ORDER_ComboBox.SelectedIndex = a - 1


        '' SEVENTH
        c = Asc(Serial_Data.Substring(51, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        SEVENTH_ORDER_ComboBox.SelectedIndex = a - 1


        '' EIGHTH
        c = Asc(Serial_Data.Substring(53, 1))
        If (c < 58) Then
            a = (c - 48)
        Else
            a = (c - 55)
        End If
        EIGHTH_ORDER_ComboBox.SelectedIndex = a - 1


        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        b = Asc(Serial_Data.Substring(54, 1))
        ' Each of the seven delays is a full byte, read from positions 54-67, and is used directly
        ' as the scroll bar value. Setting Value throws if the byte is outside the bar's
        ' Minimum-Maximum range.
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(55, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If
        Delay_Scroll_1_HScB.Value = a

        ' The label shows value × 0.1 + 0.75 ms, so a byte of "0A" (10) shows 1.75mSec. Setting
        ' Value from code does not raise Scroll, so the label is written here too.
        Delay_Value_1_Lbl.Text = Delay_Scroll_1_HScB.Value * 0.1 + 0.75 & "mSec"

        b = Asc(Serial_Data.Substring(56, 1))
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(57, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If
        Delay_Scroll_2_HScB.Value = a

        Delay_Value_2_Lbl.Text = Delay_Scroll_2_HScB.Value * 0.1 + 0.75 & "mSec"

        b = Asc(Serial_Data.Substring(58, 1))
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(59, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If
        Delay_Scroll_3_HScB.Value = a

        Delay_Value_3_Lbl.Text = Delay_Scroll_3_HScB.Value * 0.1 + 0.75 & "mSec"

        b = Asc(Serial_Data.Substring(60, 1))
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(61, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If
        Delay_Scroll_4_HScB.Value = a

        Delay_Value_4_Lbl.Text = Delay_Scroll_4_HScB.Value * 0.1 + 0.75 & "mSec"

        b = Asc(Serial_Data.Substring(62, 1))
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(63, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If
        Delay_Scroll_5_HScB.Value = a

        Delay_Value_5_Lbl.Text = Delay_Scroll_5_HScB.Value * 0.1 + 0.75 & "mSec"

        b = Asc(Serial_Data.Substring(64, 1))
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(65, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If
        Delay_Scroll_6_HScB.Value = a

        Delay_Value_6_Lbl.Text = Delay_Scroll_6_HScB.Value * 0.1 + 0.75 & "mSec"

        b = Asc(Serial_Data.Substring(66, 1))
        If (b < 58) Then
            a = (b - 48) * 16
        Else
            a = (b - 55) * 16
        End If

        c = Asc(Serial_Data.Substring(67, 1))
        If (c < 58) Then
            a = a + (c - 48)
        Else
            a = a + (c - 55)
        End If
        Delay_Scroll_7_HScB.Value = a

        Delay_Value_7_Lbl.Text = Delay_Scroll_7_HScB.Value * 0.1 + 0.75 & "mSec"

    End Sub

    ''' <summary>
    ''' Same encoding as DCDC1_BUT_Click, sent with code 06.
    ''' </summary>
    Private Sub DCDC2_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DCDC2_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        Dim c3 As Char
        ' With nothing selected, SelectedIndex is -1, which a Byte cannot hold, so the conversion
        ' throws before anything is sent.
        c1 = DCDC2_ComboBox.SelectedIndex
        If (c1 < &HF) Then
            c1 = c1 + 1
        Else
            c1 = c1 + 2
        End If
        ' Hex returns a one-digit string here, because c1 \ 16 and c1 Mod 16 are both 0-15.
        ' Assigning it to a Char keeps that digit.
        c2 = Hex(c1 \ 16)
        c3 = Hex(c1 Mod 16)
        ' send data in the format of W06xx<CR> , 06 is DC/DC 2, and xx is the 1 byte in Hex ASCII form
        serialPort.Write("W06" & c2 & c3 & vbCr)
    End Sub

    ''' <summary>
    ''' Same encoding as DCDC1_BUT_Click, sent with code 09.
    ''' </summary>
    Private Sub DCDC3_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DCDC3_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        Dim c3 As Char
        c1 = DCDC3_ComboBox.SelectedIndex
        If (c1 < &HF) Then
            c1 = c1 + 1
        Else
            c1 = c1 + 2
        End If
        c2 = Hex(c1 \ 16)
        c3 = Hex(c1 Mod 16)
        ' send data in the format of W09xx<CR> , 09 is DC/DC 3, and xx is the 1 byte in Hex ASCII form
        serialPort.Write("W09" & c2 & c3 & vbCr)
    End Sub

    ''' <summary>
    ''' LDO1 and LDO2 share one byte, so both buttons send the same command. The LDO2 index is the
    ''' high digit and the LDO1 index is the low digit. For example, indexes 3 and 5 send "W0D35".
    ''' </summary>
    Private Sub LDO1_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO1_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        Dim c3 As Char
        ' Each index is sent as a single hex digit, so an index above 15 would not fit one
        ' character.
        c1 = LDO2_ComboBox.SelectedIndex
        c2 = Hex(c1)
        c1 = LDO1_ComboBox.SelectedIndex
        c3 = Hex(c1)
        serialPort.Write("W0D" & c2 & c3 & vbCr)
    End Sub

    ''' <summary>
    ''' Identical to LDO1_BUT_Click, so this button also writes LDO1's current selection.
    ''' </summary>
    Private Sub LDO2_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO2_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        Dim c3 As Char
        c1 = LDO2_ComboBox.SelectedIndex
        c2 = Hex(c1)
        c1 = LDO1_ComboBox.SelectedIndex
        c3 = Hex(c1)
        serialPort.Write("W0D" & c2 & c3 & vbCr)
    End Sub

    ''' <summary>
    ''' LDO3 and LDO4 share code 0E. The LDO4 index is the high digit and the LDO3 index is the low
    ''' digit.
    ''' </summary>
    Private Sub LDO3_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO3_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        Dim c3 As Char
        c1 = LDO4_ComboBox.SelectedIndex
        c2 = Hex(c1)
        c1 = LDO3_ComboBox.SelectedIndex
        c3 = Hex(c1)
        serialPort.Write("W0E" & c2 & c3 & vbCr)
    End Sub

    Private Sub LDO4_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO4_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        Dim c3 As Char
        c1 = LDO4_ComboBox.SelectedIndex
        c2 = Hex(c1)
        c1 = LDO3_ComboBox.SelectedIndex
        c3 = Hex(c1)
        serialPort.Write("W0E" & c2 & c3 & vbCr)
    End Sub

    Private Sub LDO5_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO5_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        c1 = LDO5_ComboBox.SelectedIndex
        c2 = Hex(c1)
        ' LDO5 has its own code, 0F, and the fixed "0" fills the high digit.
        serialPort.Write("W0F0" & c2 & vbCr)
    End Sub

    ''' <summary>
    ''' Writes only the DC/DC 1 setting. The board stores it in flash only when F is sent.
    ''' </summary>
    Private Sub DCDC1_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DCDC1_BUT.Click
        Dim c1 As Byte
        Dim c2 As Char
        Dim c3 As Char
        c1 = DCDC1_ComboBox.SelectedIndex
        ' Turns the list index into the board code. Indexes 0-14 go out as 0x01-0x0F and 15-23 as
        ' 0x11-0x19, so 0x00 and 0x10 (1.55V, not in the list) are never sent. Example: 1.65V is
        ' index 16, which becomes 18 and is sent as "W0312".
        If (c1 < &HF) Then
            c1 = c1 + 1
        Else
            c1 = c1 + 2
        End If
        c2 = Hex(c1 \ 16)
        c3 = Hex(c1 Mod 16)
        ' send data in the format of W03xx<CR> , 03 is DC/DC 1, and xx is the 1 byte in Hex ASCII form
        serialPort.Write("W03" & c2 & c3 & vbCr)
    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only if it is wired up elsewhere.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DCDC2_ComboBox.SelectedIndex = 5
    End Sub

    ''' <summary>
    ''' F takes no data. It asks the board to store what it holds now, so the W writes should come
    ''' before it.
    ''' </summary>
    Private Sub FLASH_V_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FLASH_V_BUT.Click
        ' send data int he format of "F<CR>" to write start FLASH
        serialPort.Write("F" & vbCr)
        MsgBox("Write FLASH message was sent")
    End Sub

    ''' <summary>
    ''' Sends three commands in order: O for the sequence table, D for the delay table, then F to
    ''' store both. Each MsgBox blocks until it is dismissed, so the next command waits for the
    ''' user.
    ''' </summary>
    Private Sub Write_ORDER_FLASH_BUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Write_ORDER_FLASH_BUT.Click

        Dim a As Byte
        Dim c1, c2, c3, c4, c5, c6, c7, c8, c9, c10, c11, c12, c13, c14 As Char
        ' Adding 1 undoes the index offset used in DataReceived. Each step is sent as "0" plus its
        ' number, for example "O0102030405060708" when the lists show 1 through 8.
        Dim seqOrder1 As Byte = FIRST_ORDER_ComboBox.SelectedIndex + 1
        Dim seqOrder2 As Byte = SECOND_ORDER_ComboBox.SelectedIndex + 1
        Dim seqOrder3 As Byte = THIRD_ORDER_ComboBox.SelectedIndex + 1
        Dim seqOrder4 As Byte = FORTH_ORDER_ComboBox.SelectedIndex + 1
        Dim seqOrder5 As Byte = FIFTH_ORDER_ComboBox.SelectedIndex + 1
        Dim seqOrder6 As Byte = SIXTH_ORDER_ComboBox.SelectedIndex + 1
        Dim seqOrder7 As Byte = SEVENTH_ORDER_ComboBox.SelectedIndex + 1
        Dim seqOrder8 As Byte = EIGHTH_ORDER_ComboBox.SelectedIndex + 1
        ' send data in the format of "O0102030405060708"<CR> to modify the sequence table
        serialPort.Write("O0" & seqOrder1 & "0" & seqOrder2 & "0" & seqOrder3 & "0" & seqOrder4 & "0" & seqOrder5 & "0" & seqOrder6 & "0" & seqOrder7 & "0" & seqOrder8 & vbCr)
        MsgBox("Modified SEQUENCE table")

        '' Delay 1
        a = Delay_Scroll_1_HScB.Value
        ' Each delay byte is split into two hex digits, high first. For example, scroll value 26
        ' gives "1" and "A", and the seven pairs are sent as 14 characters after D.
        c1 = Hex(a \ 16)
        c2 = Hex(a Mod 16)
        '' Delay 2
        a = Delay_Scroll_2_HScB.Value
        c3 = Hex(a \ 16)
        c4 = Hex(a Mod 16)
        '' Delay 3
        a = Delay_Scroll_3_HScB.Value
        c5 = Hex(a \ 16)
        c6 = Hex(a Mod 16)
        '' Delay 4
        a = Delay_Scroll_4_HScB.Value
        c7 = Hex(a \ 16)
        c8 = Hex(a Mod 16)
        '' Delay 5
        a = Delay_Scroll_5_HScB.Value
        c9 = Hex(a \ 16)
        c10 = Hex(a Mod 16)
        '' Delay 6
        a = Delay_Scroll_6_HScB.Value
        c11 = Hex(a \ 16)
        c12 = Hex(a Mod 16)
        '' Delay 7
        a = Delay_Scroll_7_HScB.Value
        c13 = Hex(a \ 16)
        c14 = Hex(a Mod 16)


        serialPort.Write("D" & c1 & c2 & c3 & c4 & c5 & c6 & c7 & c8 & c9 & c10 & c11 & c12 & c13 & c14 & vbCr)
        MsgBox("Modified DELAY table")
        ' send data in the format of "F<CR>" to write start FLASH
        serialPort.Write("F" & vbCr)
        ' This F also stores any W writes sent earlier in the session, not just the two tables
        ' above.
        MsgBox("Write FLASH message was sent")

    End Sub


    ''' <summary>
    ''' Choosing a port in the list enables the open button.
    ''' </summary>
    Private Sub OpenSerialPort_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSerialPort_ComboBox.SelectedIndexChanged

        Open_Port_BT.Enabled = True

    End Sub



    ''' <summary>
    ''' Keeps the label in step while the user drags. It uses the same formula as DataReceived, so
    ''' value 0 reads 0.75mSec.
    ''' </summary>
    Private Sub Delay_Scroll_1_HScB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Delay_Scroll_1_HScB.Scroll
        Delay_Value_1_Lbl.Text = Delay_Scroll_1_HScB.Value * 0.1 + 0.75 & "mSec"
    End Sub

    Private Sub Delay_Scroll_2_HScB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Delay_Scroll_2_HScB.Scroll
        Delay_Value_2_Lbl.Text = Delay_Scroll_2_HScB.Value * 0.1 + 0.75 & "mSec"
    End Sub

    Private Sub Delay_Scroll_3_HScB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Delay_Scroll_3_HScB.Scroll
        Delay_Value_3_Lbl.Text = Delay_Scroll_3_HScB.Value * 0.1 + 0.75 & "mSec"
    End Sub

    Private Sub Delay_Scroll_4_HScB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Delay_Scroll_4_HScB.Scroll
        Delay_Value_4_Lbl.Text = Delay_Scroll_4_HScB.Value * 0.1 + 0.75 & "mSec"
    End Sub

    Private Sub Delay_Scroll_5_HScB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Delay_Scroll_5_HScB.Scroll
        Delay_Value_5_Lbl.Text = Delay_Scroll_5_HScB.Value * 0.1 + 0.75 & "mSec"
    End Sub

    Private Sub Delay_Scroll_6_HScB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Delay_Scroll_6_HScB.Scroll
        Delay_Value_6_Lbl.Text = Delay_Scroll_6_HScB.Value * 0.1 + 0.75 & "mSec"
    End Sub

    Private Sub Delay_Scroll_7_HScB_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Delay_Scroll_7_HScB.Scroll
        Delay_Value_7_Lbl.Text = Delay_Scroll_7_HScB.Value * 0.1 + 0.75 & "mSec"
    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only if it is wired up elsewhere. It repeats the R request
    ''' from Open_Port_BT_Click without reopening the port.
    ''' </summary>
    Private Sub VOLTAGES_Read_But_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        serialPort.DiscardInBuffer()
        serialPort.ReceivedBytesThreshold = 68
        serialPort.Write("R" & vbCr)

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' Start receiving data         
        Try

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        DCDC1_BUT.Enabled = True
        DCDC2_BUT.Enabled = True
        DCDC3_BUT.Enabled = True
        LDO1_BUT.Enabled = True
        LDO2_BUT.Enabled = True
        LDO3_BUT.Enabled = True
        LDO4_BUT.Enabled = True
        LDO5_BUT.Enabled = True
        FLASH_V_BUT.Enabled = True
        Write_ORDER_FLASH_BUT.Enabled = True

    End Sub

End Class
