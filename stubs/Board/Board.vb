' Stand-in for the power-management evaluation board, the device at the far end of Form1's serial
' line. It holds registers 0x00-0x21 and takes the commands Form1 sends, each ending in CR:
' R answers every register as two uppercase hex digits, then CR; Wrrvv sets register rr; O and 16
' hex digits set 0x13-0x1A; D and 14 hex digits set 0x1B-0x21; F saves the registers to its flash
' file, which it loads at start. It prints each command that it takes. stubs/board starts it.
Imports System.IO
Imports System.Text

Public Class Board

    ' DC/DC 1-3 at 1.20V, 1.80V and 3.30V, LDO digits F0, A5 and 0F, start order 1-8, no delays.
    Private Const Defaults As String = "00000009000014000019000000F0A50F000000" & "0102030405060708" & "00000000000000"

    Public ReadOnly Registers(&H21) As Byte
    Private ReadOnly flashFile As String

    Public Sub New(ByVal flashFile As String)
        Me.flashFile = flashFile
        SetRegisters(0, If(File.Exists(flashFile), File.ReadAllText(flashFile).Trim(), Defaults))
    End Sub

    ' Takes commands from the line until it closes.
    Public Sub Serve(ByVal line As Stream)
        Dim command As New StringBuilder
        Dim b = line.ReadByte()
        Do While b >= 0
            If b = 13 Then
                Take(command.ToString(), line)
                command.Clear()
            Else
                command.Append(ChrW(b))
            End If
            b = line.ReadByte()
        Loop
    End Sub

    Private Sub Take(ByVal command As String, ByVal line As Stream)
        Select Case Left(command, 1)
            Case "R"
                Dim reply = Encoding.ASCII.GetBytes(Digits() & vbCr)
                line.Write(reply, 0, reply.Length)
                line.Flush()
            Case "W"
                SetRegisters(Convert.ToByte(command.Substring(1, 2), 16), command.Substring(3, 2))
            Case "O"
                SetRegisters(&H13, command.Substring(1, 16))
            Case "D"
                SetRegisters(&H1B, command.Substring(1, 14))
            Case "F"
                File.WriteAllText(flashFile, Digits())
            Case Else
                Return
        End Select
        Console.WriteLine(command)
    End Sub

    ' Every register as two uppercase hex digits, register N at positions 2N and 2N+1.
    Public Function Digits() As String
        Return String.Concat(Registers.Select(Function(r) r.ToString("X2")))
    End Function

    Private Sub SetRegisters(ByVal first As Integer, ByVal digits As String)
        For i = 0 To digits.Length \ 2 - 1
            Registers(first + i) = Convert.ToByte(digits.Substring(2 * i, 2), 16)
        Next
    End Sub

End Class

Module Program

    ' Arguments: the board's end of the line, then its flash file.
    Sub Main(ByVal args() As String)
        Dim board As New Board(args(1))
        board.Serve(New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1))
    End Sub

End Module
