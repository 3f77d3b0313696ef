'Stand-in for the radio (a device these machines lack): plays the radio on one end of a
'pseudo-terminal pair, so that JALRADOR's 读频, 写频 and debug buttons have something to talk to.
'It keeps a memory image (blank &HFF, identity from its command line), stores what is written,
'returns what is read and answers the commands of the link, one ASCII line ending in CR each.
'
'   mono RadioStub.exe <device> [serial] [version] [model] [handshake]
Module Radio

    Const ADDR_MODEL As Integer = &H0
    Const ADDR_VERSION As Integer = &H10
    Const ADDR_SERIAL As Integer = &H20
    Const ADDR_PASSWORD As Integer = &H38
    Const PASSWORD_LENGTH As Integer = 8
    Const ADDR_CALIBRATION As Integer = &H9000
    Const MAX_COUNT As Integer = &H40

    ReadOnly Memory(&HFFFF) As Byte
    Dim InSession As Boolean
    Dim DebugMode As Boolean

    Function Main(ByVal args() As String) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: RadioStub.exe <device> [serial] [version] [model] [handshake]")
            Return 2
        End If
        For i As Integer = 0 To Memory.Length - 1
            Memory(i) = &HFF
        Next
        PutText(ADDR_SERIAL, Arg(args, 1, "SN0001"))
        PutText(ADDR_VERSION, Arg(args, 2, "V1.00"))
        PutText(ADDR_MODEL, Arg(args, 3, "UHF 400-470MHz"))
        Dim handshake As String = Arg(args, 4, "PROGRAM")
        Using port As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1), _
              reply As New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Console.WriteLine("ready")
            Dim line As New StringBuilder()
            Do
                Dim b As Integer = port.ReadByte()
                If b < 0 Then Return 0
                If b = 10 Then Continue Do
                If b <> 13 Then
                    line.Append(ChrW(b))
                    Continue Do
                End If
                Dim bytes() As Byte = Encoding.ASCII.GetBytes(Answer(line.ToString(), handshake) & vbCr)
                line.Clear()
                reply.Write(bytes, 0, bytes.Length)
                reply.Flush()
            Loop
        End Using
    End Function

    Function Arg(ByVal args() As String, ByVal i As Integer, ByVal fallback As String) As String
        Return If(args.Length > i, args(i), fallback)
    End Function

    Sub PutText(ByVal address As Integer, ByVal text As String)
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(text)
        Array.Copy(bytes, 0, Memory, address, Math.Min(bytes.Length, 16))
    End Sub

    Function Password() As String
        Dim n As Integer = 0
        While n < PASSWORD_LENGTH AndAlso Memory(ADDR_PASSWORD + n) <> &HFF AndAlso Memory(ADDR_PASSWORD + n) <> 0
            n += 1
        End While
        Return Encoding.GetEncoding(936).GetString(Memory, ADDR_PASSWORD, n)
    End Function

    'The answer to one command line.
    Function Answer(ByVal line As String, ByVal handshake As String) As String
        If line = handshake Then
            InSession = True
            Return "OK"
        End If
        If Not InSession Then Return "ERR"
        Dim parts() As String = line.Split(" "c)
        Select Case parts(0)
            Case "E"
                InSession = False
                Return "OK"
            Case "D"
                If line.Length >= 2 AndAlso line.Substring(2) = Password() Then
                    DebugMode = True
                    Return "OK"
                End If
                Return "ERR"
            Case "T"
                Return "OK"
            Case "X"
                DebugMode = False
                Return "OK"
            Case "R", "W"
                Dim address, count As Integer
                If parts.Length <> 3 OrElse Not Integer.TryParse(parts(1), Globalization.NumberStyles.HexNumber, Nothing, address) Then Return "ERR"
                If parts(0) = "R" Then
                    If Not Integer.TryParse(parts(2), Globalization.NumberStyles.HexNumber, Nothing, count) Then Return "ERR"
                Else
                    If parts(2).Length Mod 2 <> 0 OrElse Not parts(2).All(AddressOf Uri.IsHexDigit) Then Return "ERR"
                    count = parts(2).Length \ 2
                End If
                If count < 1 OrElse count > MAX_COUNT OrElse address + count > Memory.Length Then Return "ERR"
                If address + count > ADDR_CALIBRATION AndAlso Not DebugMode Then Return "ERR"
                If parts(0) = "R" Then Return BitConverter.ToString(Memory, address, count).Replace("-", "")
                For i As Integer = 0 To count - 1
                    Memory(address + i) = Convert.ToByte(parts(2).Substring(2 * i, 2), 16)
                Next
                Return "OK"
        End Select
        Return "ERR"
    End Function

End Module
