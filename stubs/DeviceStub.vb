' Stand-in for the measuring device that the program configures over TCP port 9760; the device
' itself is not here. It listens on 127.0.0.1 port 9760 and keeps one 216-byte configuration block,
' starting from konfig.bin beside it (a block sent by the program). A request of one byte &H21 gets
' the block with the serial characters at 204..211 and the sum of bytes 0..211 at 212..213, low byte
' first. A 216-byte block that starts with &H42 replaces the block and gets its sum as two bytes, low
' byte first. Every sum answered has the offset added: 1 or 2 stands for a device of another type,
' any other value for a damaged transfer.
' Arguments: the eight serial characters (default 12340524) and the offset (default 0).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module DeviceStub

    Sub Main(ByVal args() As String)
        Dim Seriennr As String = If(args.Length > 0, args(0), "12340524")
        Dim Offset As Integer = If(args.Length > 1, CInt(args(1)), 0)
        Dim Block() As Byte = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "konfig.bin"))
        Dim Listener As New TcpListener(IPAddress.Loopback, 9760)
        Listener.Start()
        Console.WriteLine("Device stand-in on 127.0.0.1:9760, serial " & Seriennr & ", sum offset " & Offset)

        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Dim Stream As NetworkStream = Client.GetStream()
                Dim Anfrage(215) As Byte
                Dim Anzahl As Integer = Stream.Read(Anfrage, 0, 216)
                If Anzahl = 1 AndAlso Anfrage(0) = &H21 Then
                    Text.Encoding.ASCII.GetBytes(Seriennr, 0, 8, Block, 204)
                    Dim Summe As Integer = Summe_Senden(Block, 212, Offset, Block, 212)
                    Stream.Write(Block, 0, 216)
                    Console.WriteLine("&H21 read: block sent, sum " & Summe)
                ElseIf Anzahl > 0 AndAlso Anfrage(0) = &H42 Then
                    ' The 216 bytes may arrive in more than one piece.
                    Do While Anzahl < 216
                        Dim Teil As Integer = Stream.Read(Anfrage, Anzahl, 216 - Anzahl)
                        If Teil = 0 Then Exit Do
                        Anzahl += Teil
                    Loop
                    If Anzahl = 216 Then
                        Anfrage.CopyTo(Block, 0)
                        Dim Antwort(1) As Byte
                        Dim Summe As Integer = Summe_Senden(Anfrage, 216, Offset, Antwort, 0)
                        Stream.Write(Antwort, 0, 2)
                        Console.WriteLine("&H42 send: block kept, sum " & Summe)
                    End If
                Else
                    Console.WriteLine("ignored: " & Anzahl & " bytes starting with " & Anfrage(0))
                End If
            End Using
        Loop
    End Sub

    ' Sum of the first Anzahl bytes of Daten plus Offset, written as 16 bits, low byte first, to
    ' Ziel at Stelle. Returns the sum written.
    Function Summe_Senden(ByVal Daten() As Byte, ByVal Anzahl As Integer, ByVal Offset As Integer, ByVal Ziel() As Byte, ByVal Stelle As Integer) As Integer
        Dim Summe As Integer = Offset
        For i As Integer = 0 To Anzahl - 1
            Summe += Daten(i)
        Next
        Summe = Summe And &HFFFF
        Ziel(Stelle) = CByte(Summe And &HFF)
        Ziel(Stelle + 1) = CByte(Summe >> 8)
        Return Summe
    End Function

End Module
