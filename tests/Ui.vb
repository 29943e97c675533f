Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test body on a UI thread of its own against a fresh database built from the schema in
''' a temporary folder, then closes every form and stops every background loop.
''' </summary>
Public Module Ui
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Dim boxes As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                     AddHandler boxes.Tick, AddressOf AnswerBoxes
                                     Try
                                         NewDatabase()
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         boxes.Dispose()
                                         CleanUp()
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("The test did not finish.")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Folder As String

    ''' <summary>The button that message boxes are answered with.</summary>
    Public Answer As String
    ''' <summary>The texts of the message boxes shown so far, each as "caption: text".</summary>
    Public Boxes As New List(Of String)

    ''' <summary>The file that a file dialog is answered with.</summary>
    Public FileName As String

    ''' <summary>
    ''' Mono's message box and file dialog are forms: read the message box and press the answer's
    ''' button; type FileName into the file dialog and press Save or Open.
    ''' </summary>
    Private Sub AnswerBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "DialogForm").ToList()
            dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
            dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" Or b.Text = "Open").PerformClick()
        Next
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
            Boxes.Add(box.Text & ": " & text)
            Dim buttons = box.Controls.OfType(Of Button)()
            Dim chosen = If(buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer), buttons.First())
            chosen.PerformClick()
        Next
    End Sub

    ''' <summary>The test's output folder, which holds what the program's folder holds.</summary>
    Public ReadOnly Home As String = AppDomain.CurrentDomain.BaseDirectory

    Private Sub NewDatabase()
        ' The test host's folder is not the program's: point the program's paths at this one.
        AppPath = New Uri(Home).AbsoluteUri
        ' Mono's file dialog opens on the desktop folder and stops on a message box where it is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        VoiceCallClass.SipClient = Path.Combine(Home, "brasatix-sipua.exe")
        Folder = Path.Combine(Path.GetTempPath(), "vcm-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(Home, "Data", "VoiceCall.sql"), Path.Combine(Folder, "VoiceCall.sql"))
        ' The program's OleDb types are named through con: the tests see both the program's
        ' stand-in and System.Data's under one name.
        con = Activator.CreateInstance(con.GetType(), "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Folder & "\VoiceCall.mdb")
        con.Open()
        FTry = 0 : FPrior = 0
        Answer = "No"
        Boxes.Clear()
    End Sub

    Private Sub CleanUp()
        scheduleflag = True
        fOutFlag = True
        For i As Integer = 1 To 32
            Voiceflag(i) = True
        Next
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        ObjMDI = Nothing
        con.Close()
    End Sub

    ''' <summary>Lets the UI thread run its timers and events for the given seconds.</summary>
    Public Sub Pump(ByVal seconds As Double)
        Dim until As Date = Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            Thread.Sleep(20)
        Loop While Now < until
    End Sub

    ''' <summary>Pumps until the condition holds, at most the given seconds.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        While Not condition()
            If Now > until Then Return False
            Pump(0.1)
        End While
        Return True
    End Function

    ''' <summary>The program's start: the splash opens the connection and shows the main window.</summary>
    Public Function StartProgram() As MDIParent
        con.Close()
        Dim splash As New frmSplashScreen
        splash.Show()
        WaitFor(Function() ObjMDI IsNot Nothing, 20)
        Pump(0.5)
        Return ObjMDI
    End Function

    ''' <summary>A scalar from the test's database.</summary>
    Public Function Scalar(ByVal sql As String) As Object
        Return Command(sql).ExecuteScalar
    End Function

    Public Sub Execute(ByVal sql As String)
        Command(sql).ExecuteNonQuery()
    End Sub

    Private Function Command(ByVal sql As String) As Object
        Return Activator.CreateInstance(con.GetType().Assembly.GetType(con.GetType().Namespace & ".OleDbCommand"), sql, con)
    End Function
End Module
