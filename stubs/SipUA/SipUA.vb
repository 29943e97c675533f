' Stand-in for the SIP client program. There is no SIP server or telephone line here, so it
' places no real call: it checks the number and the WAV files a channel hands it, "plays" them
' for their length (capped by /maxplay) and answers in the client's output form:
'   CONNECTED <setup seconds> ... DISCONNECTED <call seconds> Complete|Cut, or FAILED <reason>.
' Started with no arguments (as Voip Settings does) it exits at once.
Imports System.IO
Imports System.Text.RegularExpressions

Module SipUA
    Function Main(ByVal args() As String) As Integer
        If args.Length = 0 Then Return 0
        Dim number As String = "", plays As New List(Of String)
        Dim maxplay, connectdelay As Double
        For i As Integer = 0 To args.Length - 2
            Select Case args(i).ToLowerInvariant()
                Case "/call" : number = args(i + 1)
                Case "/play" : plays.Add(args(i + 1))
                Case "/maxplay" : maxplay = Val(args(i + 1))
                Case "/connectdelay" : connectdelay = Val(args(i + 1))
            End Select
        Next
        If Not Regex.IsMatch(number, "^\+?\d+$") Then Return Fail("Invalid number " & number)
        Dim length As Double = 0
        For Each file In plays
            Dim seconds As Double = WavSeconds(file)
            If seconds < 0 Then Return Fail("Invalid audio file " & file)
            length += seconds
        Next
        Console.WriteLine("CONNECTED 0")
        Threading.Thread.Sleep(CInt(connectdelay * 1000))
        Dim cut As Boolean = maxplay > 0 And length > maxplay
        If cut Then length = maxplay
        Threading.Thread.Sleep(CInt(length * 1000))
        Console.WriteLine("DISCONNECTED " & Math.Round(length + connectdelay) & If(cut, " Cut", " Complete"))
        Return 0
    End Function

    Private Function Fail(ByVal reason As String) As Integer
        Console.WriteLine("FAILED " & reason)
        Return 1
    End Function

    ''' <summary>The play time of a RIFF/WAVE file, or -1 when it is missing or not a WAV.</summary>
    Private Function WavSeconds(ByVal file As String) As Double
        Try
            Using reader As New BinaryReader(System.IO.File.OpenRead(file))
                If New String(reader.ReadChars(4)) <> "RIFF" Then Return -1
                reader.ReadInt32()
                If New String(reader.ReadChars(4)) <> "WAVE" Then Return -1
                Dim byterate As Integer = 0
                While reader.BaseStream.Position + 8 <= reader.BaseStream.Length
                    Dim id As String = New String(reader.ReadChars(4))
                    Dim size As Integer = reader.ReadInt32()
                    If id = "fmt " Then
                        reader.ReadBytes(8)
                        byterate = reader.ReadInt32()
                        reader.ReadBytes(size - 12)
                    ElseIf id = "data" Then
                        If byterate <= 0 Then Return -1
                        Return size / byterate
                    Else
                        reader.ReadBytes(size + (size And 1))
                    End If
                End While
            End Using
        Catch ex As IOException
        Catch ex As UnauthorizedAccessException
        End Try
        Return -1
    End Function
End Module
