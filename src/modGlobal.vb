Imports System.Data.OleDb
Imports System.Threading

''' <summary>
''' What the screens share: the database connection and its command and reader variables, one
''' variable per screen, the flags that stop the background threads, the per-channel call state
''' that each channel's thread writes and the call screen's timer shows, and the helpers that
''' every screen uses to queue calls.
''' </summary>
Module modGlobal
    ''' <summary>The Access database in the application's Data folder.</summary>
    Public con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Data\VoiceCall.mdb")
    Public com, com1, com2, com6 As OleDbCommand
    Public dr, dr1, dr6 As OleDbDataReader

    ''' <summary>The application folder as a file URL, the base of PictureBox.Load paths.</summary>
    Public AppPath As String = New Uri(Application.StartupPath).AbsoluteUri
    Public ScreenW, ScreenH As Integer
    ''' <summary>FailAttempt and FailPriority of the Default settings row.</summary>
    Public FTry, FPrior As Integer
    Public OutboxWebPath As String
    Public isRegisteredUser As Boolean
    Public Search As Boolean

    ' Stop flags: True stops the loop that reads them.
    Public scheduleflag, dOutFlag, fOutFlag, WebReadFlag, VoiceWebReadFlag As Boolean
    Public http_flag As Boolean
    Public objSchThr, objFOutbox As Thread

    ' Per channel, index 1 to 32.
    Public Voiceflag(32) As Boolean
    Public thrVoiceCall(32) As Thread
    Public objVoiceCallClass(32) As VoiceCallClass
    Public MobNo(32), AFile(32), Durtn(32), Status(32), VoiceLog(32), ObjPBSignal(32), ObjMobNo(32) As String

    Public ObjMDI As MDIParent
    Public ObjCompose As frmCompose
    Public ObjContact As frmContact
    Public ObjGroup As frmGroup
    Public ObjInbox As frmInbox
    Public ObjOutbox As frmOutbox
    Public ObjSent As frmSent
    Public ObjFailure As frmFailure
    Public ObjSchedule As frmSchedule
    Public ObjVoiceCallNew As frmStartVoiceCallNew
    Public ObjAboutUs As frmAboutUs1
    Public ObjDirOutbox As frmForwardFromDir
    Public ObjForwardDirectory As frmForwardFromDir
    Public ObjWebOutbox As frmOutboxWeb
    Public ObjVoiceWebOutbox As frmOutboxWebVoice
    Public ObjVoicePrfl As frmVoiceProfile
    Public ObjGroupAudio2 As frmGroupToAudiomain
    Public ObjGroupAudioDtmf As frmGroupToAudio1
    Public ObjForwardGroup As ForwardGroup
    Public ObjHttpSettings As frmHttpSettings
    Public ObjReplyURL As frmReplyURL
    Public ObjUserMgt As frmUserManagement
    Public ObjSetting1 As frmSetting1
    Public ObjSMSSetting As frmSMSSetting
    Public ObjSimMap As frmSimCardMap
    Public ObjActivate As frmActivate
    Public ObjFailError As FailError
    Public Dia1 As Dialog1
    Public Dia2 As Dialog2

    ''' <summary>Doubles single quotes so that text stays one SQL string literal.</summary>
    Public Function Rep(ByVal text As String) As String
        Return text.Replace("'", "''")
    End Function

    ''' <summary>One field of an exported comma-separated line, quoted when it holds a comma, a quote or a line break.</summary>
    Public Function CsvField(ByVal text As String) As String
        If text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return text
        Return """" & text.Replace("""", """""") & """"
    End Function

    ''' <summary>The highest AutoNo of the table plus one; 1 for an empty table.</summary>
    Public Function FindNextNo(ByVal table As String) As Integer
        Using cn As New OleDbConnection(con.ConnectionString)
            cn.Open()
            Dim max As Object = New OleDbCommand("select max(autono) from " & table, cn).ExecuteScalar
            If IsDBNull(max) OrElse max Is Nothing Then Return 1
            Return CInt(max) + 1
        End Using
    End Function

    ''' <summary>Queues one Pending outbox row stamped now; its MessageID is its number.</summary>
    Public Sub CreateOutBoxEntry(ByVal no As Integer, ByVal mobile As String, ByVal audio As String, ByVal channel As String, ByVal priority As Integer, ByVal attempt As Integer)
        Using cn As New OleDbConnection(con.ConnectionString)
            cn.Open()
            Dim cmd As New OleDbCommand("insert into outbox values(?,?,?,?,?,?,'Pending',?,?)", cn)
            cmd.Parameters.AddWithValue("@autono", no)
            cmd.Parameters.AddWithValue("@mobileno", mobile)
            cmd.Parameters.AddWithValue("@audiopath", audio)
            cmd.Parameters.AddWithValue("@channel", channel)
            cmd.Parameters.AddWithValue("@createddttm", Now)
            cmd.Parameters.AddWithValue("@priority", priority)
            cmd.Parameters.AddWithValue("@messageid", CStr(no))
            cmd.Parameters.AddWithValue("@attempt", attempt)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
