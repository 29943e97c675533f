''' <summary>Inbox, Outbox, Success and Fail through their screens' own Jet queries.</summary>
Public Class FolderTests
    ''' <summary>
    ''' Looks a name up in the whole control tree first. Toolbar buttons are ToolStripItems, not
    ''' controls, so Controls.Find cannot see them; the second step therefore searches the items of
    ''' the ToolStrips placed directly on the form. A match of the wrong type gives Nothing. A name
    ''' found nowhere makes First throw InvalidOperationException, which fails the test.
    ''' </summary>
    Private Function Find(Of T As Class)(ByVal form As Form, ByVal name As String) As T
        Dim control = form.Controls.Find(name, True).FirstOrDefault()
        If control IsNot Nothing Then Return TryCast(control, T)
        Return TryCast(form.Controls.OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Name = name), T)
    End Function

    ''' <summary>The screen gets the focus back, as after switching windows.</summary>
    Private Sub Reactivate(ByVal form As Form)
        ' Calls the first non-public instance method whose name ends in _Activated, passing the
        ' form as sender, so the screen runs what it runs on regaining focus. A form without such
        ' a method makes First throw.
        form.GetType().GetMethods(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).First(Function(m) m.Name.EndsWith("_Activated")).Invoke(form, {form, EventArgs.Empty})
    End Sub

    ''' <summary>Searches with the given date texts in From and To and nothing else.</summary>
    Private Sub SearchDates(ByVal form As Form, ByVal from As String, ByVal until As String)
        Click(form, "searchtool")
        ' The dates go in as plain text, so the screen's own parsing decides whether they are
        ' valid; the refusal checks in CheckFolder rely on this.
        Find(Of TextBox)(form, "txtdtfrom").Text = from
        Find(Of TextBox)(form, "txtdtto").Text = until
        Click(form, "cmdsearch")
    End Sub

    ''' <summary>Exports the listed search to a CSV file and returns its lines.</summary>
    Private Function ExportCsv(ByVal form As Form) As String()
        ' FileName must be set before the click, because the UI module's timer answers the file
        ' dialog with whatever FileName holds at that moment.
        FileName = Path.Combine(Folder, "export.csv")
        Click(form, "exporttool")
        ' The export is read back from the test's temporary folder. Callers count its lines, and
        ' after a one-row search they expect two.
        Return File.ReadAllLines(FileName)
    End Function

    ''' <summary>A list that cannot be read says so.</summary>
    Private Sub BrokenListIsReported(ByVal form As Form, ByVal table As String)
        ' Renaming the table makes the screen's next query on it fail, and clicking First forces
        ' that query. The answered box is recorded as caption, colon, text, so its caption must be
        ' Error.
        Execute("alter table " & table & " rename to gone")
        Click(form, "cmdfirst")
        Assert.StartsWith("Error: ", Boxes.Last)
    End Sub

    ''' <summary>
    ''' Find(Of Object) accepts both Button controls and ToolStripItems, and PerformClick is then
    ''' called late-bound on whichever was found. The pump after the click lets the 100 ms
    ''' box-answering timer run, so any box raised by the click is answered and recorded before the
    ''' caller asserts.
    ''' </summary>
    Private Sub Click(ByVal form As Form, ByVal name As String)
        Dim button = Find(Of Object)(form, name)
        button.PerformClick()
        Pump(0.2)
    End Sub

    ''' <summary>
    ''' 1500 rows of today (mobile 90001 to 91500, Channel1 and Channel2) and one of ten days ago
    ''' (5550000 on Channel7): today's first page, the four paging buttons, a search made from the
    ''' last page that starts on its own first page, the all view that paging leaves alone, then a
    ''' search by date range, by mobile number and
    ''' by channel; a lone date or a text that is no date is refused. Returns the folder's screen.
    ''' </summary>
    Private Function CheckFolder(ByVal tool As Func(Of MDIParent, ToolStripItem), ByVal list As String, ByVal row As Func(Of Integer, String, String, String, String))
        ' All 1501 inserts run in one transaction. Row i gets mobile "9" followed by i in four
        ' digits, so i = 1 gives 90001, i = 1001 gives 91001 and i = 1500 gives 91500. Odd rows
        ' get Channel2 and even rows Channel1. Each of these times is today at 01:00, in the
        ' M/d/yyyy HH:mm:ss form that sits inside Jet's # literals.
        Execute("begin")
        For i As Integer = 1 To 1500
            Execute(row(i, "9" & Format(i, "0000"), "Channel" & (1 + i Mod 2), Format(Today.AddHours(1), "M/d/yyyy HH:mm:ss")))
        Next
        ' This row lies ten days back, so it stays out of today's listing and shows only in the
        ' all view and in a search for its own day.
        Execute(row(1501, "5550000", "Channel7", Format(Today.AddDays(-10).AddHours(9), "M/d/yyyy HH:mm:ss")))
        Execute("commit")
        Dim main = StartProgram()
        tool(main).PerformClick()
        Pump(0.5)
        ' The folder's screen is picked among the MDI children as the one holding the named list.
        Dim form = main.MdiChildren.First(Function(f) f.Controls.Find(list, True).Any())
        Dim lsv = Find(Of ListView)(form, list)
        ' This is a lambda, so each call reads the first row the list shows at that moment; column
        ' 2 holds the mobile number, as the compared values show.
        Dim first = Function() lsv.Items(0).SubItems(2).Text
        ' Today's 1500 rows come in pages of 1000. The first page holds rows 1 to 1000, and the
        ' last page holds the other 500, starting at 91001.
        Assert.Equal(1000, lsv.Items.Count)
        Click(form, "cmdlast")
        Assert.Equal(500, lsv.Items.Count)
        Assert.Equal("91001", first())
        Click(form, "cmdprevious")
        Assert.Equal(1000, lsv.Items.Count)
        Assert.Equal("90001", first())
        Click(form, "cmdnext")
        Assert.Equal("91001", first())
        ' Regaining focus must keep the page being shown, here rows 1001 to 1500, instead of
        ' reloading the first page.
        Reactivate(form)
        Assert.Equal("91001", first())
        Assert.Equal("1001 To 1500", Find(Of Label)(form, "lblrec").Text)
        Click(form, "cmdfirst")
        Assert.Equal("90001", first())

        ' The search is made from the last page, yet it must open on its own first page with the
        ' label reset to 1 To 1000; its second page then holds the other 500 rows.
        Click(form, "cmdlast")
        SearchDates(form, Today.ToShortDateString, Today.ToShortDateString)
        Assert.Equal(1000, lsv.Items.Count)
        Assert.Equal("90001", first())
        Assert.Equal("1 To 1000", Find(Of Label)(form, "lblrec").Text)
        Click(form, "cmdnext")
        Assert.Equal(500, lsv.Items.Count)
        Assert.Equal("91001", first())
        Assert.Equal("1001 To 1500", Find(Of Label)(form, "lblrec").Text)
        Click(form, "cmdfirst")
        Click(form, "cmdlast")
        Assert.Equal("91001", first())

        ' The all view puts all 1501 rows in one list, so Next has nowhere to go and the label
        ' stays 1 To 1501. A date search made afterwards goes back to pages of 1000.
        Click(form, "alltool")
        Click(form, "cmdnext")
        Assert.Equal(1501, lsv.Items.Count)
        Assert.Equal("1 To 1501", Find(Of Label)(form, "lblrec").Text)
        SearchDates(form, Today.ToShortDateString, Today.ToShortDateString)
        Assert.Equal("1 To 1000", Find(Of Label)(form, "lblrec").Text)

        ' Only the 5550000 row carries that day.
        Dim day = Today.AddDays(-10).ToShortDateString
        SearchDates(form, day, day)
        Assert.Equal(1, lsv.Items.Count)
        Assert.Equal("5550000", first())
        ' An empty To date is refused with the Enter Details box. Boxes.Last is the latest box the
        ' timer answered.
        SearchDates(form, Today.ToShortDateString, "")
        Assert.Equal("Enter Details: Enter Details for Proper Search.", Boxes.Last)
        Find(Of TextBox)(form, "txtdtfrom").Text = "soon"
        Find(Of TextBox)(form, "txtdtto").Text = "later"
        Click(form, "cmdsearch")
        Assert.Equal("Invalid Date: Enter a valid date.", Boxes.Last)
        ' Emptying Boxes limits the final check to the mobile and channel searches.
        Boxes.Clear()
        Click(form, "cmdcancel")
        Click(form, "searchtool")
        ' The text 1499 occurs within 91499 and in no other stored number, so a single hit shows
        ' that part of a number finds its row.
        Find(Of TextBox)(form, "txtmobile").Text = "1499"
        Click(form, "cmdsearch")
        Assert.Equal(1, lsv.Items.Count)
        Assert.Equal("91499", first())
        Click(form, "searchtool")
        ' Only the 5550000 row is on Channel7.
        Find(Of ComboBox)(form, "cmbchannel").Text = "Channel7"
        Click(form, "cmdsearch")
        Assert.Equal(1, lsv.Items.Count)
        ' Joining the texts puts any unexpected box into the failure message; the result is empty
        ' only when no box appeared.
        Assert.Equal("", String.Join(" | ", Boxes))
        Return form
    End Function

    <Fact>
    Public Sub InboxShowsSearchesAndPages()
        Ui.Run(Sub()
                   ' Each folder test passes a row builder for its own table's columns; every
                   ' inbox row here uses a.wav.
                   Dim form = CheckFolder(Function(m) m.inboxtool, "lsvinbox", Function(i, mobile, channel, time) String.Format("insert into inbox values({0},'{1}','a.wav','{2}',#{3}#,5,True,'Answered','',  'In','')", i, mobile, channel, time))
                   ' This row is the only one with b.wav, so the audio search must list it alone,
                   ' whatever its date.
                   Execute("insert into inbox values(1502,'5559999','b.wav','Channel1',#1/2/2030#,5,True,'Answered','','In','')")
                   Click(form, "searchtool")
                   Find(Of ComboBox)(form, "cmbaudio").Text = "b.wav"
                   Click(form, "cmdsearch")
                   Dim lsv = Find(Of ListView)(form, "lsvinbox")
                   Assert.Equal(1, lsv.Items.Count)
                   Assert.Equal("5559999", lsv.Items(0).SubItems(2).Text)
                   Assert.Equal(2, ExportCsv(form).Length)
                   Assert.Equal("", String.Join(" | ", Boxes))
               End Sub)
    End Sub

    <Fact>
    Public Sub OutboxShowsSearchesAndPages()
        Ui.Run(Sub()
                   Dim form = CheckFolder(Function(m) m.outboxtool, "lsvoutbox", Function(i, mobile, channel, time) String.Format("insert into outbox values({0},'{1}','a.wav','{2}',#{3}#,1,'Pending','{0}',0)", i, mobile, channel, time))
                   Assert.Equal(2, ExportCsv(form).Length)
                   ' The list holds one row after the Channel7 search. The asserts need canceltool
                   ' to bring back today's first page: checking all and clicking pendingtool must
                   ' return exactly 1000 rows to Pending, while the ten-day-old row, absent from
                   ' that page, stays Processing.
                   Execute("update outbox set status='Processing'")
                   Click(form, "canceltool")
                   Find(Of CheckBox)(form, "chkall").Checked = True
                   Click(form, "pendingtool")
                   Assert.Equal(1000, CInt(Scalar("select count(*) from outbox where status='Pending'")))
                   Assert.Equal("Processing", Scalar("select status from outbox where mobileno='5550000'"))
                   BrokenListIsReported(form, "outbox")
               End Sub)
    End Sub

    <Fact>
    Public Sub SuccessShowsSearchesAndPages()
        ' Success rows repeat the channel and the time in two columns each; the screen from
        ' CheckFolder goes straight to the broken-table check.
        Ui.Run(Sub() BrokenListIsReported(CheckFolder(Function(m) m.senttool, "lsvsend", Function(i, mobile, channel, time) String.Format("insert into success values({0},'{1}','a.wav','{2}','{2}',#{3}#,1,#{3}#,1,5,True,'Answered','','{0}','')", i, mobile, channel, time)), "success"))
    End Sub

    <Fact>
    Public Sub FailShowsSearchesAndPages()
        Ui.Run(Sub()
                   ' Fail rows have the same doubled channel and time columns as success rows,
                   ' with Busy in the result columns.
                   Dim form = CheckFolder(Function(m) m.failuretool, "lsvfailure", Function(i, mobile, channel, time) String.Format("insert into fail values({0},'{1}','a.wav','{2}','{2}',#{3}#,1,#{3}#,0,'Busy','','Busy','{0}',0)", i, mobile, channel, time))
                   Click(form, "searchtool")
                   ' One row must still match with Any chosen, so Any sets no channel limit.
                   Find(Of ComboBox)(form, "cmbchannel").Text = "Any"
                   Find(Of TextBox)(form, "txtmobile").Text = "1499"
                   Click(form, "cmdsearch")
                   Assert.Equal(1, Find(Of ListView)(form, "lsvfailure").Items.Count)
                   BrokenListIsReported(form, "fail")
               End Sub)
    End Sub
End Class
