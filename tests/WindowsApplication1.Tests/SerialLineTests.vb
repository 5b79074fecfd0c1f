Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' Form1 as the program creates it, against the board stand-in on a line of the test's own: socat
' links the form's end at /dev/ttyUSB9, so that the SETUP list shows it and a running stubs/board
' is left alone. Message boxes the form opens are closed and their texts kept in messages.
Public Class SerialLineTests
    Implements IDisposable

    ''' <summary>
    ''' The form's end of the socat line. It lies outside folder, so Dispose deletes it on its own.
    ''' </summary>
    Private Const FormEnd As String = "/dev/ttyUSB9"
    ''' <summary>
    ''' Prefixes of the eight start-order lists, slot N at index N-1. A list's name is the prefix
    ''' followed by "_ORDER".
    ''' </summary>
    Private Shared ReadOnly slots As String() = {"FIRST", "SECOND", "THIRD", "FORTH", "FIFTH", "SIXTH", "SEVENTH", "EIGHTH"}
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets a new folder. It holds the
    ''' board's end of the line and a flash file that is absent at first, so the board starts from
    ''' its defaults.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly flashFile As String = Path.Combine(folder, "flash")
    Private ReadOnly line As Process
    Private ReadOnly board As Stubs.Board
    Private ReadOnly form As Form1
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' This timer ticks on the UI thread, even inside the loop that a modal message box runs. A box
    ''' opened by a click is therefore recorded and closed before the click returns, and tests can
    ''' check messages right after Press.
    ''' </summary>
    Private WithEvents boxCloser As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        ' Touching Display runs its constructor, once per run, before socat and the form are
        ' started.
        Display.Settle()
        ' Both ends are raw and without echo, so the CR that ends each command and reply passes
        ' through unchanged.
        line = Process.Start("socat", "pty,raw,echo=0,link=" & FormEnd & " pty,raw,echo=0,link=" & folder & "/board")
        ' socat makes its links some time after it starts.
        WaitFor(Function() File.Exists(FormEnd) AndAlso File.Exists(folder & "/board"))
        board = New Stubs.Board(flashFile)
        Dim boardEnd As New FileStream(folder & "/board", FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        ' Killing socat in Dispose takes the line away under the board's read. The IOException
        ' that this may raise is swallowed, so the background thread just ends.
        Dim serving As New Thread(Sub()
                                      Try
                                          board.Serve(boardEnd)
                                      Catch ex As IOException
                                      End Try
                                  End Sub)
        serving.IsBackground = True
        serving.Start()
        ' The form is made only after the link exists, since the SETUP list must show FormEnd.
        form = New Form1
        form.Show()
        boxCloser.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        boxCloser.Dispose()
        form.Dispose()
        line.Kill()
        ' WaitForExit makes sure socat is gone before its link and the folder are deleted.
        line.WaitForExit()
        File.Delete(FormEnd)
        Directory.Delete(folder, True)
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs) Handles boxCloser.Tick
        ' The list is built with ToList first, because closing a box changes OpenForms during the
        ' loop. Every form except the test's own is taken as a message box, and its text is read
        ' from the non-public field msgbox_text.
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
            messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.Close()
        Next
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' The search covers every level, tab pages included. Single fails the test when a name
        ' matches no control or several.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Function List(ByVal name As String) As ComboBox
        ' For example, List("FIRST_ORDER") finds FIRST_ORDER_ComboBox.
        Return Find(Of ComboBox)(name & "_ComboBox")
    End Function

    ' Pumps the form's messages meanwhile, as the program's own loop does.
    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' The condition is checked before any pumping, so a wait that is already met returns at
        ' once. After 10 seconds the test fails with "timed out".
        Do Until condition()
            Assert.True(DateTime.Now < deadline, "timed out")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Private Sub Press(ByVal tab As String, ByVal button As String)
        ' PerformClick clicks only a button that can be selected, so the button's tab is brought
        ' up first.
        Find(Of TabControl)("TabControl1").SelectedTab = Find(Of TabPage)(tab)
        Find(Of Button)(button).PerformClick()
    End Sub

    Private Sub OpenPort()
        ' Choosing the line is what enables Open Port.
        Find(Of ComboBox)("OpenSerialPort_ComboBox").SelectedItem = FormEnd
        ReadBoard()
    End Sub

    ' Presses Open Port and waits until DataReceived has set the last delay label, its last step;
    ' the board's last register turns from 0 to 255 or back, so that each read shows there.
    Private Sub ReadBoard()
        ' Register 0x21 starts at 0, so the first read sets it to 255 and waits for "26.25mSec";
        ' the next read sets 0 and waits for "0.75mSec". The label always changes, so the wait
        ' can't pass on text left by an earlier read.
        board.Registers(&H21) = If(board.Registers(&H21) = 0, CByte(255), CByte(0))
        Dim shown = If(board.Registers(&H21) = 0, "0.75mSec", "26.25mSec")
        Press("SETUP_TAB", "Open_Port_BT")
        WaitFor(Function() Find(Of Label)("Delay_Value_7_Lbl").Text = shown)
    End Sub

    ' Waits until the board has saved its flash file, then returns what it holds.
    Private Function Flash() As String
        ' 68 digits is all 34 registers, 0x00 to 0x21, at two digits each, so a file still being
        ' written is not read.
        WaitFor(Function() File.Exists(flashFile) AndAlso File.ReadAllText(flashFile).Length = 68)
        Return File.ReadAllText(flashFile)
    End Function

    <Fact>
    Public Sub SetupListHoldsTheLineAndChoosingItEnablesOpenPort()
        Dim ports = Find(Of ComboBox)("OpenSerialPort_ComboBox")
        Assert.Contains(FormEnd, ports.Items.Cast(Of String)())
        Assert.False(Find(Of Button)("Open_Port_BT").Enabled)
        ports.SelectedItem = FormEnd
        Assert.True(Find(Of Button)("Open_Port_BT").Enabled)
    End Sub

    <Fact>
    Public Sub OpenPortFillsEveryListAndDelayFromTheBoardAndASecondClickReadsAgain()
        ' DC/DC codes 0x01, 0x0F and 0x19 are list indexes 0, 14 and 23. Below 0x10 the index is
        ' the code minus one, and above it the code minus two, since no item has code 0x10.
        board.Registers(3) = &H1
        board.Registers(6) = &HF
        board.Registers(9) = &H19
        ' The LDO registers hold two LDOs each. 0x3C gives LDO1 index 12 from its low digit and
        ' LDO2 index 3 from its high digit; 0x7E gives 14 and 7, and 0x0B gives LDO5 index 11.
        Array.Copy(New Byte() {&H3C, &H7E, &HB}, 0, board.Registers, &HD, 3)
        ' Start order 8 down to 1 shows LDO 5 down to DC/DC 1, since each register holds the list
        ' index plus one. The delays fill 0x1B-0x20, and ReadBoard puts 255 in 0x21.
        Array.Copy(New Byte() {8, 7, 6, 5, 4, 3, 2, 1, 0, 10, 100, 200, 50, 20}, 0, board.Registers, &H13, 14)
        Assert.False(Find(Of Button)("DCDC1_BUT").Enabled)
        Dim threads As New List(Of Integer)
        ' DataReceived runs on the port's own thread, and the recorded ids show where each list
        ' change was really made.
        AddHandler List("DCDC1").SelectedIndexChanged, Sub() threads.Add(Thread.CurrentThread.ManagedThreadId)
        OpenPort()
        Assert.Equal({0, 14, 23}, {"DCDC1", "DCDC2", "DCDC3"}.Select(Function(n) List(n).SelectedIndex))
        Assert.Equal({12, 3, 14, 7, 11}, {"LDO1", "LDO2", "LDO3", "LDO4", "LDO5"}.Select(Function(n) List(n).SelectedIndex))
        Assert.Equal({"LDO 5", "LDO 4", "LDO 3", "LDO 2", "LDO 1", "DC/DC 3", "DC/DC 2", "DC/DC 1"}, slots.Select(Function(n) CStr(List(n & "_ORDER").SelectedItem)))
        Assert.Equal({0, 10, 100, 200, 50, 20, 255}, Enumerable.Range(1, 7).Select(Function(i) Find(Of HScrollBar)("Delay_Scroll_" & i & "_HScB").Value))
        ' Each delay label shows the register value / 10 + 0.75 ms: 10 gives 1.75mSec and 255
        ' gives 26.25mSec.
        Assert.Equal({"0.75mSec", "1.75mSec", "10.75mSec", "20.75mSec", "5.75mSec", "2.75mSec", "26.25mSec"}, Enumerable.Range(1, 7).Select(Function(i) Find(Of Label)("Delay_Value_" & i & "_Lbl").Text))
        Assert.True({"DCDC1_BUT", "LDO5_BUT", "FLASH_V_BUT", "Write_ORDER_FLASH_BUT"}.All(Function(n) Find(Of Button)(n).Enabled))

        board.Registers(3) = &H5
        ReadBoard()
        ' Code 0x05 is index 4.
        Assert.Equal(4, List("DCDC1").SelectedIndex)
        ' Exactly two list changes happened, this read's and the first one's, and both ran on the
        ' test's UI thread.
        Assert.Equal({Thread.CurrentThread.ManagedThreadId, Thread.CurrentThread.ManagedThreadId}, threads)
    End Sub

    ' The board's reply as a serial line may hand it on: 66 characters, then the rest.
    <Fact>
    Public Sub AReplyInTwoPiecesIsReadWhenWhole()
        OpenPort()
        ' 0x12 is DC/DC index 16 and 100 shows as 10.75mSec, both different from what OpenPort
        ' left.
        board.Registers(9) = &H12
        board.Registers(&H21) = 100
        ' The reply is written straight into the board's end, past the board. The 68 digits and
        ' the CR make 69 bytes; the first 66 hold no CR, and the 300 ms pause lets DataReceived
        ' see them alone.
        Dim reply = Encoding.ASCII.GetBytes(board.Digits() & vbCr)
        Using boardEnd As New FileStream(folder & "/board", FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            boardEnd.Write(reply, 0, 66)
            Thread.Sleep(300)
            boardEnd.Write(reply, 66, 3)
        End Using
        WaitFor(Function() Find(Of Label)("Delay_Value_7_Lbl").Text = "10.75mSec")
        Assert.Equal(16, List("DCDC3").SelectedIndex)
    End Sub

    ' A port in the list that has since gone: Open Port shows why and leaves the buttons off, and a
    ' port that is there still opens after it.
    <Fact>
    Public Sub OpenPortOnAPortThatHasGoneShowsTheErrorAndAPresentOneStillOpens()
        Dim ports = Find(Of ComboBox)("OpenSerialPort_ComboBox")
        ' No such device exists, so opening it fails.
        ports.Items.Add("/dev/ttyUSB8")
        ports.SelectedItem = "/dev/ttyUSB8"
        Press("SETUP_TAB", "Open_Port_BT")
        Assert.Contains("/dev/ttyUSB8", Assert.Single(messages))
        Assert.False(Find(Of Button)("DCDC1_BUT").Enabled)
        OpenPort()
    End Sub

    <Fact>
    Public Sub EachSetButtonChangesTheRegisterItNames()
        OpenPort()
        ' Each tuple is the list, the index, the register and the byte expected. LDO pairs share a
        ' register, so LDO1's 0xF9 keeps the F of the default F0, and LDO2's 0x29 keeps the 9 that
        ' LDO1 has just set.
        Dim sets = {("DCDC1", 4, 3, &H5), ("DCDC2", 16, 6, &H12), ("DCDC3", 23, 9, &H19),
                    ("LDO1", 9, &HD, &HF9), ("LDO2", 2, &HD, &H29), ("LDO3", 1, &HE, &HA1), ("LDO4", 12, &HE, &HC1), ("LDO5", 6, &HF, &H6)}
        For Each s In sets
            List(s.Item1).SelectedIndex = s.Item2
            Press("VOLTAGE_TAB", s.Item1 & "_BUT")
            WaitFor(Function() board.Registers(s.Item3) = s.Item4)
        Next
    End Sub

    <Fact>
    Public Sub DcDcAt160VIsCode11AndReadsBackAs160VAnd150VStaysCode0F()
        OpenPort()
        ' 1.60V is code 0x11 while 1.50V is 0x0F, on either side of the gap at 0x10.
        List("DCDC1").SelectedItem = "1.60V"
        Press("VOLTAGE_TAB", "DCDC1_BUT")
        WaitFor(Function() board.Registers(3) = &H11)
        List("DCDC2").SelectedItem = "1.50V"
        Press("VOLTAGE_TAB", "DCDC2_BUT")
        WaitFor(Function() board.Registers(6) = &HF)
        ' DCDC1 is moved away here, so the read must bring 1.60V back from the board.
        List("DCDC1").SelectedIndex = 0
        ReadBoard()
        Assert.Equal("1.60V", List("DCDC1").SelectedItem)
        Assert.Equal("1.50V", List("DCDC2").SelectedItem)
    End Sub

    <Fact>
    Public Sub WriteToFlashLeavesTheBoardsFlashHoldingTheVoltagesShown()
        OpenPort()
        ' Index 7 is code 0x08, and register 6 lies at digits 12 and 13.
        List("DCDC2").SelectedIndex = 7
        Press("VOLTAGE_TAB", "DCDC2_BUT")
        ' The board takes commands in order, so the file it saves already holds DCDC2's write.
        Press("VOLTAGE_TAB", "FLASH_V_BUT")
        Dim saved = Flash()
        Assert.Equal(board.Digits(), saved)
        Assert.Equal("08", saved.Substring(12, 2))
        Assert.Equal({"Write FLASH message was sent"}, messages)
    End Sub

    <Fact>
    Public Sub SequencingWriteLeavesTheBoardsFlashHoldingTheOrderAndDelaysShown()
        OpenPort()
        For i = 0 To 7
            ' Slot i gets index (i+3) mod 8, which stores i+4 wrapping past 8: 04 05 06 07 08 01
            ' 02 03.
            List(slots(i) & "_ORDER").SelectedIndex = (i + 3) Mod 8
        Next
        For i = 1 To 7
            ' The values run from 30 to 210 in steps of 30, which is hex 1E to D2.
            Find(Of HScrollBar)("Delay_Scroll_" & i & "_HScB").Value = i * 30
        Next
        Press("SEQUENCING_TAB", "Write_ORDER_FLASH_BUT")
        ' Digit 38 is register 0x13, the first order register, so the last 30 digits are the order
        ' and the delays.
        Assert.Equal("0405060708010203" & "1E3C5A7896B4D2", Flash().Substring(38))
        Assert.Equal({"Modified SEQUENCE table", "Modified DELAY table", "Write FLASH message was sent"}, messages)
    End Sub

    <Fact>
    Public Sub LdoPairsShareOneCommandAndOrderSlotsAreListIndexesPlusOne()
        OpenPort()
        List("LDO1").SelectedIndex = 5
        ' One press of LDO2's button sends both digits: LDO2's 10 as the high digit and LDO1's 5
        ' as the low one.
        List("LDO2").SelectedIndex = 10
        Press("VOLTAGE_TAB", "LDO2_BUT")
        WaitFor(Function() board.Registers(&HD) = &HA5)
        List("LDO3").SelectedIndex = 15
        List("LDO4").SelectedIndex = 0
        ' LDO3's button likewise sends LDO4's 0 together with LDO3's 15.
        Press("VOLTAGE_TAB", "LDO3_BUT")
        WaitFor(Function() board.Registers(&HE) = &HF)

        ' DC/DC 1 is item 0, stored as 01, and LDO 5 is item 7, stored as 08.
        List("FIRST_ORDER").SelectedItem = "DC/DC 1"
        List("EIGHTH_ORDER").SelectedItem = "LDO 5"
        Press("SEQUENCING_TAB", "Write_ORDER_FLASH_BUT")
        Dim order = Flash().Substring(38, 16)
        Assert.Equal("01", order.Substring(0, 2))
        Assert.Equal("08", order.Substring(14))
    End Sub

End Class
