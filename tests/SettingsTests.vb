''' <summary>User Management and Settings through their screens.</summary>
Public Class SettingsTests
    <Fact>
    Public Sub UserManagementSavesEditsSearchesAndDeletes()
        Ui.Run(Sub()
                   ' Bob and Cy give the name search rows it must leave out, and they leave rows
                   ' to list after the first delete.
                   Execute("insert into usermanagement values('Bob','pw',#1/2/2030#,5,True,'High','Any','')")
                   Execute("insert into usermanagement values('Cy','pw',#1/2/2030#,5,True,'High','Any','')")
                   Dim main = StartProgram()
                   main.mnuuser.PerformClick()
                   Pump(0.3)
                   Dim users = ObjUserMgt
                   users.addtool1.PerformClick()
                   users.txtuname.Text = "Alice"
                   users.txtpword.Text = "secret"
                   ' Validity is typed in the current culture's short date form; the stored value
                   ' must read back as that same day.
                   users.txtvalidity.Text = Today.AddDays(5).ToShortDateString
                   users.txtcredit.Text = "10"
                   users.cmbpriority.Text = "1"
                   users.cmbChannel.Text = "Any"
                   users.savetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(Today.AddDays(5), CDate(Scalar("select validity from usermanagement where username='Alice'")))

                   ' Column 1 of the list holds the user name. The save after Edit must change
                   ' Alice's stored credit instead of adding a user.
                   users.lsvsearch.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Alice").Checked = True
                   users.edittool1.PerformClick()
                   users.txtcredit.Text = "20"
                   users.savetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(20, CInt(Scalar("select credit from usermanagement where username='Alice'")))

                   ' Emptying Boxes limits the empty-box check to the name search.
                   Boxes.Clear()
                   users.SearchTool1.PerformClick()
                   ' ALI in capitals must find Alice, so the name search ignores case and matches
                   ' part of a name; Bob and Cy do not contain it.
                   users.txtsearchname.Text = "ALI"
                   users.cmdsearch.PerformClick()
                   Pump(0.3)
                   Assert.Equal(1, users.lsvsearch.Items.Count)
                   Assert.Empty(Boxes)
                   users.SearchTool1.PerformClick()
                   ' Alice's validity, five days ahead, falls inside days four to six and outside
                   ' days six to nine, so the searches give one row and then none.
                   users.txtFromDate.Text = Today.AddDays(4).ToShortDateString
                   users.txtToDate.Text = Today.AddDays(6).ToShortDateString
                   users.cmdsearch.PerformClick()
                   Pump(0.3)
                   Assert.Equal(1, users.lsvsearch.Items.Count)
                   users.SearchTool1.PerformClick()
                   users.txtFromDate.Text = Today.AddDays(6).ToShortDateString
                   users.txtToDate.Text = Today.AddDays(9).ToShortDateString
                   users.cmdsearch.PerformClick()
                   Pump(0.3)
                   Assert.Equal(0, users.lsvsearch.Items.Count)
                   users.SearchTool1.PerformClick()
                   users.txtFromDate.Text = Today.ToShortDateString
                   users.txtToDate.Text = ""
                   users.cmdsearch.PerformClick()
                   ' A From date without a To date is refused with an information box, and a From
                   ' text that is no date with the Invalid Date box.
                   Assert.Equal("Information: Please Select From and To Date", Boxes.Last)
                   users.txtFromDate.Text = "soon"
                   users.txtToDate.Text = Today.ToShortDateString
                   users.cmdsearch.PerformClick()
                   Assert.Equal("Invalid Date: Enter a valid date.", Boxes.Last)

                   ' Clearing both dates makes the search run by name alone. The Activated handler
                   ' is then called by its exact name, and the list must still show the one result
                   ' instead of every user.
                   users.txtFromDate.Text = ""
                   users.txtToDate.Text = ""
                   users.txtsearchname.Text = "ALI"
                   users.cmdsearch.PerformClick()
                   users.GetType().GetMethod("frmUserManagement_Activated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(users, {users, EventArgs.Empty})
                   Assert.Equal(1, users.lsvsearch.Items.Count)
                   ' Only Alice is listed, so checking all and answering Yes deletes her alone.
                   users.chkall.Checked = True
                   Answer = "Yes"
                   users.deletetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(2, CInt(Scalar("select count(*) from usermanagement")))
                   ' After that delete, the list holds the two remaining users, so checking both
                   ' and deleting empties the table.
                   users.lsvsearch.Items(0).Checked = True
                   users.lsvsearch.Items(1).Checked = True
                   users.deletetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(0, CInt(Scalar("select count(*) from usermanagement")))
                   ' Confirmation boxes are allowed here; only a box whose text starts with Error
                   ' fails the test.
                   Assert.DoesNotContain(Boxes, Function(b) b.StartsWith("Error"))
               End Sub)
    End Sub

    <Fact>
    Public Sub UserWithEmptyValidityAndCreditIsRefusedAndTheListStays()
        Ui.Run(Sub()
                   Execute("insert into usermanagement values('Bob','pw',#1/2/2030#,5,True,'High','Any','')")
                   Dim main = StartProgram()
                   main.mnuuser.PerformClick()
                   Pump(0.3)
                   Dim users = ObjUserMgt
                   users.addtool1.PerformClick()
                   users.txtuname.Text = "Alice"
                   ' With validity and credit left empty, Jet refuses the insert with a data type
                   ' mismatch, which the screen reports in an Error box. Bob must stay the only
                   ' user.
                   users.txtvalidity.Text = ""
                   users.txtcredit.Text = ""
                   users.savetool1.PerformClick()
                   Pump(0.3)
                   Assert.Contains(Boxes, Function(b) b.StartsWith("Error: Data type mismatch in criteria expression."))
                   Assert.Equal(1, CInt(Scalar("select count(*) from usermanagement")))
                   Boxes.Clear()
                   users.Close()
                   main.mnuuser.PerformClick()
                   Pump(0.3)
                   ' ObjUserMgt is read again after the menu reopens the screen; the reopened list
                   ' must hold only Bob and raise no box.
                   Assert.Equal(1, ObjUserMgt.lsvsearch.Items.Count)
                   Assert.Empty(Boxes)
               End Sub)
    End Sub

    <Fact>
    Public Sub SettingsAddsEditsAndDeletesButKeepsDefault()
        Ui.Run(Sub()
                   Dim main = StartProgram()
                   main.mnusetting1.PerformClick()
                   Pump(0.3)
                   Dim settings = ObjSetting1
                   settings.addtool1.PerformClick()
                   settings.cmbchannel.Text = "Channel3"
                   settings.txtdelayd.Text = "2"
                   settings.cmbtyped.Text = "Before"
                   settings.savetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(2, CInt(Scalar("select dialdelay from settings where channel='Channel3'")))

                   settings.lsvsetting.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Channel3").Checked = True
                   settings.edittool1.PerformClick()
                   settings.txtdelayd.Text = "4"
                   ' The channel box is switched to Default during the edit, yet the save must
                   ' update Channel3 and leave Default's dial delay alone.
                   settings.cmbchannel.Text = "Default"
                   settings.savetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(4, CInt(Scalar("select dialdelay from settings where channel='Channel3'")))
                   Assert.NotEqual(4, CInt(Scalar("select dialdelay from settings where channel='Default'")))

                   ' A row with only a channel has its other columns empty. After RefreshForm,
                   ' checking that row must fill the fields, showing Channel9 and an empty
                   ' txtfiled, with no box.
                   Execute("insert into settings (channel) values('Channel9')")
                   settings.RefreshForm()
                   settings.lsvsetting.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Channel9").Checked = True
                   Assert.Equal("Channel9", settings.cmbchannel.Text)
                   Assert.Equal("", settings.txtfiled.Text)
                   settings.lsvsetting.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Channel9").Checked = False
                   Assert.Empty(Boxes)

                   ' Checking all includes the Default row: the delete removes Channel3 but keeps
                   ' Default, and it reports that Default cannot be deleted.
                   settings.chkall.Checked = True
                   Answer = "Yes"
                   settings.deletetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(0, CInt(Scalar("select count(*) from settings where channel='Channel3'")))
                   Assert.Equal(1, CInt(Scalar("select count(*) from settings where channel='Default'")))
                   Assert.Contains("Default Entry: Cannot Delete Default Entry.", Boxes)
               End Sub)
    End Sub
End Class
