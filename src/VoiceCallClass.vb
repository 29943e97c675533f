Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' One call channel. Run loops on thrVoiceCall(N) until Voiceflag(N) is set: it takes the next
''' Pending outbox row for ChannelN or Any, places the call through the SIP client, files it under
''' success or fail, and keeps the channel's shared display values current.
''' </summary>
Public Class VoiceCallClass
    ''' <summary>The SIP client program that Voip Settings starts, in the application folder.</summary>
    Public Shared SipClient As String = Path.Combine(Application.StartupPath, "brasatix-sipua.exe")

    ''' <summary>Held by all channels while one files its call under the next AutoNo.</summary>
    Private Shared ReadOnly FileLock As New Object

    Private ReadOnly channel As Integer
    Private ReadOnly volume As Integer

    ''' <param name="volume">The screen's volume choice; 0 takes the settings row's.</param>
    Public Sub New(ByVal channel As Integer, ByVal volume As Integer)
        Me.channel = channel
        Me.volume = volume
    End Sub

    Private ReadOnly Property Running As Boolean
        Get
            Return Voiceflag(channel) = False And objVoiceCallClass(channel) Is Me
        End Get
    End Property

    Public Sub Run()
        Status(channel) = "Waiting"
        Log("Channel started.")
        While Running
            Dim placed As Boolean = False
            Try
                Using cn As New OleDbConnection(con.ConnectionString)
                    cn.Open()
                    placed = CallNext(cn)
                End Using
            Catch ex As Exception
                Log("Error: " & ex.Message)
            End Try
            If Not placed Then Pause(1)
        End While
        Status(channel) = "Stopped"
        Log("Channel stopped.")
    End Sub

    ''' <summary>Places the next call that is due on this channel; False when there was none.</summary>
    Private Function CallNext(ByVal cn As OleDbConnection) As Boolean
        Dim setting As Dictionary(Of String, Object) = ReadSettings(cn)
        If Not InHours(setting("starttime"), setting("endtime")) Then
            Status(channel) = "Outside call hours"
            Return False
        End If
        Dim cmd As New OleDbCommand("select top 1 * from outbox where status='Pending' and (channel=? or channel='Any') order by priority, autono", cn)
        cmd.Parameters.AddWithValue("@channel", "Channel" & channel)
        Dim row As Dictionary(Of String, Object) = FirstRow(cmd)
        If row.Count = 0 Then
            ' The last call's outcome stays on screen until the next call starts.
            If Status(channel) = "Outside call hours" Then Status(channel) = "Waiting"
            Return False
        End If
        ' Claim the row; another channel may have taken it first.
        If OnRow("update outbox set status='Processing' where autono=? and mobileno=? and status='Pending'", cn, row) = 0 Then Return True

        MobNo(channel) = row("mobileno").ToString
        AFile(channel) = row("audiopath").ToString
        Durtn(channel) = "0"
        Status(channel) = "Dialing"
        Pause(Val(setting("dialdelay")))

        Dim args As String = "/line " & channel & " /call " & Quote(MobNo(channel))
        Dim defaultfile As String = setting("defaultfile").ToString
        If defaultfile <> "" And setting("playtype").ToString = "Before" Then args &= " /play " & Quote(defaultfile)
        args &= " /play " & Quote(AFile(channel))
        If defaultfile <> "" And setting("playtype").ToString <> "Before" Then args &= " /play " & Quote(defaultfile)
        args &= " /volume " & If(volume > 0, volume, Val(setting("volume"))) & " /maxplay " & Val(setting("playdelay")) & " /connectdelay " & Val(setting("connectdelay"))
        If CBool(setting("enabledtmf")) Then args &= " /dtmf"

        Dim calltime As Date = Now
        Dim setup, duration As Integer
        Dim dtmf As String = "", complete As String = "", reason As String = "", detail As New System.Text.StringBuilder
        Log("Calling " & MobNo(channel) & ": " & args)
        Dim client As New Process
        client.StartInfo = New ProcessStartInfo(SipClient, args)
        client.StartInfo.UseShellExecute = False
        client.StartInfo.RedirectStandardOutput = True
        client.StartInfo.CreateNoWindow = True
        Try
            client.Start()
        Catch ex As Exception
            ' Without the client no call can be placed: put the row back and stop the channel.
            OnRow("update outbox set status='Pending' where autono=? and mobileno=?", cn, row)
            ObjPBSignal(channel) = AppPath & "\Resources\Signal_strength_0.png"
            Status(channel) = "Stopped"
            Log("Cannot run the SIP client " & SipClient & ": " & ex.Message)
            Voiceflag(channel) = True
            Return False
        End Try
        ObjPBSignal(channel) = AppPath & "\Resources\Signal_strength_5.png"
        Dim line As String = client.StandardOutput.ReadLine
        While line IsNot Nothing
            detail.Append(If(detail.Length = 0, "", " ") & line)
            Dim word() As String = line.Split(New Char() {" "c}, 3)
            Select Case word(0)
                Case "CONNECTED"
                    setup = Val(word(1))
                    Status(channel) = "Connected"
                Case "DTMF"
                    dtmf &= word(1)
                Case "DISCONNECTED"
                    duration = Val(word(1))
                    complete = word(2)
                    Durtn(channel) = duration
                Case "FAILED"
                    reason = line.Substring(7)
            End Select
            Log(line)
            line = client.StandardOutput.ReadLine
        End While
        client.WaitForExit()

        ' One channel at a time takes the next AutoNo and files its row under it.
        SyncLock FileLock
            If complete <> "" Then
                cmd = New OleDbCommand("insert into success values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cn)
                cmd.Parameters.AddWithValue("@autono", FindNextNo("success"))
                AddCallValues(cmd, row, calltime, setup)
                cmd.Parameters.AddWithValue("@callduration", duration)
                cmd.Parameters.AddWithValue("@callcomplete", complete = "Complete")
                cmd.Parameters.AddWithValue("@reason", "Answered")
                cmd.Parameters.AddWithValue("@detail", detail.ToString)
                cmd.Parameters.AddWithValue("@messageid", row("messageid"))
                cmd.Parameters.AddWithValue("@dtmfentry", dtmf)
                Status(channel) = "Success"
            Else
                If reason = "" Then reason = "No answer from the SIP client"
                cmd = New OleDbCommand("insert into fail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cn)
                cmd.Parameters.AddWithValue("@autono", FindNextNo("fail"))
                AddCallValues(cmd, row, calltime, setup)
                cmd.Parameters.AddWithValue("@reason", reason)
                cmd.Parameters.AddWithValue("@detail", detail.ToString)
                cmd.Parameters.AddWithValue("@failreason", reason)
                cmd.Parameters.AddWithValue("@messageid", row("messageid"))
                cmd.Parameters.AddWithValue("@attempt", row("attempt"))
                Status(channel) = "Failed: " & reason
            End If
            cmd.ExecuteNonQuery()
        End SyncLock
        OnRow("delete from outbox where autono=? and mobileno=?", cn, row)
        Return True
    End Function

    ''' <summary>
    ''' Runs the SQL on the call's outbox row and returns the rows it changed. Resend may give two
    ''' rows one AutoNo, so the row is named by its AutoNo and its number.
    ''' </summary>
    Private Function OnRow(ByVal sql As String, ByVal cn As OleDbConnection, ByVal row As Dictionary(Of String, Object)) As Integer
        Dim cmd As New OleDbCommand(sql, cn)
        cmd.Parameters.AddWithValue("@autono", row("autono"))
        cmd.Parameters.AddWithValue("@mobileno", row("mobileno"))
        Return cmd.ExecuteNonQuery()
    End Function

    ''' <summary>The columns that success and fail share, from MobileNo to CallSetupDuration.</summary>
    Private Sub AddCallValues(ByVal cmd As OleDbCommand, ByVal row As Dictionary(Of String, Object), ByVal calltime As Date, ByVal setup As Integer)
        cmd.Parameters.AddWithValue("@mobileno", row("mobileno"))
        cmd.Parameters.AddWithValue("@audiopath", row("audiopath"))
        cmd.Parameters.AddWithValue("@channel", row("channel"))
        cmd.Parameters.AddWithValue("@processbychannel", "Channel" & channel)
        cmd.Parameters.AddWithValue("@createddttm", row("createddttm"))
        cmd.Parameters.AddWithValue("@priority", row("priority"))
        cmd.Parameters.AddWithValue("@calldttm", calltime)
        cmd.Parameters.AddWithValue("@callsetupduration", setup)
    End Sub

    ''' <summary>The settings row of this channel, else the Default row.</summary>
    Private Function ReadSettings(ByVal cn As OleDbConnection) As Dictionary(Of String, Object)
        For Each name As String In New String() {"Channel" & channel, "Default"}
            Dim cmd As New OleDbCommand("select * from settings where channel=?", cn)
            cmd.Parameters.AddWithValue("@channel", name)
            Dim setting As Dictionary(Of String, Object) = FirstRow(cmd)
            If setting.Count > 0 Then Return setting
        Next
        Throw New InvalidOperationException("No settings row for Channel" & channel & " or Default")
    End Function

    ''' <summary>The query's first row by column name, a null as ""; empty when there is none.</summary>
    Private Function FirstRow(ByVal cmd As OleDbCommand) As Dictionary(Of String, Object)
        Dim row As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim rd As OleDbDataReader = cmd.ExecuteReader
        If rd.Read Then
            For i As Integer = 0 To rd.FieldCount - 1
                row(rd.GetName(i)) = If(IsDBNull(rd(i)), "", rd(i))
            Next
        End If
        rd.Close()
        Return row
    End Function

    ''' <summary>
    ''' True when now lies between the start and end times; an unreadable time sets no bound. A
    ''' start after the end gives hours that run over midnight.
    ''' </summary>
    Private Function InHours(ByVal starttime As Object, ByVal endtime As Object) As Boolean
        Dim time As TimeSpan = Now.TimeOfDay
        Dim started As Boolean = Not IsDate(starttime) OrElse time >= CDate(starttime).TimeOfDay
        Dim ended As Boolean = IsDate(endtime) AndAlso time > CDate(endtime).TimeOfDay
        If IsDate(starttime) AndAlso IsDate(endtime) AndAlso CDate(starttime).TimeOfDay > CDate(endtime).TimeOfDay Then Return started Or Not ended
        Return started And Not ended
    End Function

    ''' <summary>
    ''' Puts back to Pending the calls that were cut off when the program last closed; the start
    ''' runs it once the connection is open, before any channel.
    ''' </summary>
    Public Shared Sub RequeueUnfinished()
        Dim cmd As New OleDbCommand("update outbox set status='Pending' where status='Processing'", con)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>Waits the given seconds, or less once the channel is stopped.</summary>
    Private Sub Pause(ByVal seconds As Double)
        Dim until As Date = Now.AddSeconds(seconds)
        While Running And Now < until
            System.Threading.Thread.Sleep(100)
        End While
    End Sub

    Private Sub Log(ByVal text As String)
        VoiceLog(channel) = Format(Now, "HH:mm:ss") & " " & text & vbCrLf & VoiceLog(channel)
    End Sub

    Private Shared Function Quote(ByVal text As String) As String
        Return """" & text & """"
    End Function
End Class
