''' <summary>Jobs 11 (masters), 15 (administrator), 16 (utility), 17 (images), and the rules they rest on.</summary>
<TestFixture>
Public Class MasterAdminTests

    ''' <summary>
    ''' Runs before every test. Several tests compare Ui.Messages with an exact list and never clear
    ''' it themselves, so they rely on this reset to count only their own messages.
    ''' </summary>
    <SetUp>
    Public Sub SetUp()
        Ui.Reset()
    End Sub

    Private Shared Function Unique() As String
        ' A GUID in "N" format is 32 hex digits with no hyphens, so this keeps the first 8. A name
        ' like "M" & Unique() is then 9 characters, which keeps one test's rows from matching
        ' another test's rows in the shared tables.
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' Returns the My.Forms default instance of MDIMain, so every test that calls this gets the
    ''' same form object until it is disposed.
    ''' </summary>
    Private Shared Function MainWindow(ByVal user As String) As gp.MDIMain
        ' With no doctor yet, the main window first opens the doctor master.
        If Db.Scalar("select count(*) from doctmast") = 0 Then Ui.OnDialog(Of gp.frmdoctormaster)(Sub(f) f.Close())
        Dim m As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        ' The user name is written before Show, so anything the window's Load reads from lbluname
        ' already sees this user.
        m.lbluname.Text = user
        m.Show()
        Ui.Pump()
        ' Pumping first lets the opening finish, and clearing afterwards drops whatever the main
        ' window reported on opening. Callers then assert only on messages their own steps raise.
        Ui.Messages.Clear()
        Return m
    End Function

    Private Shared Sub Click(ByVal f As Form, ByVal handler As String)
        ' Calls the private handler by name with a Nothing sender and EventArgs.Empty. A handler
        ' that reads its sender sees Nothing here.
        Ui.CallPrivate(f, handler, Nothing, EventArgs.Empty)
    End Sub

    Private Shared Function Opens(Of T As Form)(ByVal item As ToolStripMenuItem) As Boolean
        Dim seen As Boolean
        ' The handler is registered before the click, so a T opened by the menu item is both seen
        ' and closed. A different form, or none, leaves seen False.
        Ui.OnDialog(Of T)(Sub(f)
                              seen = True
                              f.Close()
                          End Sub)
        item.PerformClick()
        ' The pump lets a form that the click opens only after a delay still reach the handler
        ' before the result is read.
        Ui.Pump(100)
        Return seen
    End Function

    ''' <summary>Runs act once the dialog's own modal loop runs, so the message boxes it shows get answered.</summary>
    Private Shared Sub Inside(Of T As Form)(ByVal act As Action(Of T))
        ' BeginInvoke posts act to the dialog's message queue, so it runs once ShowDialog has
        ' started its loop rather than inside the opening callback. The Close after act ends that
        ' modal loop, so the handler that opened the dialog can return.
        Ui.OnDialog(Of T)(Sub(f) f.BeginInvoke(New Action(Sub()
                                                              act(f)
                                                              f.Close()
                                                          End Sub)))
    End Sub

    ''' <summary>Add, find, edit, delete on a master screen (handlers prefix + add/save/edit/delete); the rows after each step.</summary>
    Private Shared Function AddEditDelete(ByVal f As Form, ByVal prefix As String, ByVal nameBox As String, ByVal table As String, ByVal column As String, ByVal fill As Action) As String
        ' The name is unique, so the row counts below see only this row.
        Dim name As String = "M" & Unique()
        ' Controls.Find searches nested containers. Indexing (0) throws if the screen has no
        ' control of that name.
        Dim box As Control = f.Controls.Find(nameBox, True)(0)
        ' The grid and the search box are found by the names every master screen in this test
        ' shares.
        Dim grid As DataGridView = CType(f.Controls.Find("dgvviewall", True)(0), DataGridView)
        ' The table and column are concatenated into the SQL, and only the name is a parameter.
        ' The count comes back as a string so the steps can be joined.
        Dim count As Func(Of String, String) = Function(n) Db.Scalar("select count(*) from " & table & " where " & column & "=@p0", n).ToString()
        Dim steps As New List(Of String)
        f.Show()
        Ui.Pump()
        ' Add is clicked before typing, so the screen is in add mode when the name and the extra
        ' fields are filled in.
        Click(f, prefix & "add_Click")
        box.Text = name
        ' fill runs after the name is typed and before Save, for screens that need another field
        ' to save.
        If fill IsNot Nothing Then fill()
        Click(f, prefix & "save_Click")
        ' First step: the saved row count, expected 1.
        steps.Add(count(name))
        ' The first stage finds and renames the row. The second finds it under its new name and
        ' deletes it.
        For Each stage As String In {name, name & "E"}
            CType(f.Controls.Find("txtsearch", True)(0), TextBox).Text = stage
            Ui.Pump(100)
            ' The found count leaves out the grid's blank new-row placeholder.
            steps.Add(grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow).ToString())
            ' Rows(0) throws if the search found nothing. In that case the found count just
            ' recorded would already be 0.
            grid.CurrentCell = grid.Rows(0).Cells(1)
            ' RowEnter is also called directly for row 0, so the screen loads that row into its
            ' fields whatever the CurrentCell change raised.
            Ui.CallPrivate(f, "dgvviewall_RowEnter", grid, New DataGridViewCellEventArgs(1, 0))
            If stage = name Then
                Click(f, prefix & "edit_Click")
                box.Text = name & "E"
                Click(f, prefix & "save_Click")
                ' The two counts are concatenated with no space. A working rename gives 0 for the
                ' old name and 1 for the new, so "01".
                steps.Add(count(name) & count(name & "E"))
            Else
                Click(f, prefix & "delete_Click")
                steps.Add(count(name & "E"))
            End If
        Next
        ' Tracing a passing run: 1 saved, 1 found, "01" renamed, 1 found again, 0 after delete,
        ' joined as "1 1 01 1 0".
        f.Close()
        Return String.Join(" ", steps)
    End Function

    ' ---- Job 11: masters ----

    <Test>
    Public Sub MasterMenusOpenTheirScreens()
        ' The same main window is shared by every Opens call below.
        Dim main As gp.MDIMain = MainWindow("admin")
        ' Each entry clicks one master menu item and is True only if its own screen appeared.
        ' Has.All.True fails if any single menu opened nothing or the wrong form.
        Assert.That({Opens(Of gp.frmdoctormaster)(main.DoctorToolStripMenuItem),
            Opens(Of gp.frmrefmaster)(main.ReferenceMasterToolStripMenuItem),
            Opens(Of gp.frmcompanymaster)(main.CompnyMasterToolStripMenuItem),
            Opens(Of gp.frmdrugmaster)(main.DrugMasterToolStripMenuItem),
            Opens(Of gp.frmchargesmaster)(main.ChargesMasterToolStripMenuItem),
            Opens(Of gp.frmfamilymaster)(main.FamilyMasterToolStripMenuItem),
            Opens(Of gp.Dosageremark_Master)(main.DosageMasterToolStripMenuItem),
            Opens(Of gp.frmmedicinemaster)(main.MedicineMasterToolStripMenuItem),
            Opens(Of gp.Specialnotes_Master)(main.SpecialNotesToolStripMenuItem),
            Opens(Of gp.frmvaccinemaster)(main.VaccineMasterToolStripMenuItem),
            Opens(Of gp.FormHolidayMaster)(main.HolidayMasterToolStripMenuItem)}, Has.All.True)
        ' The quantity master is not caught as a dialog. It is looked up among the open forms
        ' after the click, because it is expected to open inside the main window.
        main.MedicineQtyMasterToolStripMenuItem.PerformClick()
        Ui.Pump()
        Assert.That(Ui.Open(Of gp.frmQtyMaster)(), [Is].Not.Null, "the quantity master opens in the main window")
        ' None of the twelve menu clicks may raise a message.
        Assert.That(Ui.Messages, [Is].Empty)
    End Sub

    <Test>
    Public Sub MasterScreensAddFindEditAndDeleteARow()
        ' After each step: saved, found, edited (old name, new name), found again, deleted.
        Const done As String = "1 1 01 1 0"
        ' Each screen is checked against the same five-step result. The handler prefix ("pbox" or
        ' "btn"), the name box, and the table and column that get counted differ per screen.
        Dim d As New gp.frmdoctormaster
        ' The doctor master also gets a department.
        ' MasterSavesAreRefusedWithoutTheirRequiredFields shows a save without one is refused.
        Assert.That(AddEditDelete(d, "pbox", "txtdoctername", "doctmast", "name", Sub() d.cmbdept.Text = "General"), [Is].EqualTo(done))
        Assert.That(AddEditDelete(New gp.frmrefmaster, "pbox", "txtrefname", "refmast", "name", Nothing), [Is].EqualTo(done))
        Assert.That(AddEditDelete(New gp.frmcompanymaster, "pbox", "txtcompnyname", "compmast", "name", Nothing), [Is].EqualTo(done))
        Assert.That(AddEditDelete(New gp.frmfamilymaster, "pbox", "txtfamilyname", "familymast", "name", Nothing), [Is].EqualTo(done))
        Dim v As New gp.frmvaccinemaster
        ' The vaccine master also gets schedule days, whose absence is refused in the same later
        ' test.
        Assert.That(AddEditDelete(v, "pbox", "txtvaccinename", "vaccinemast", "name", Sub() v.txtschedayfbd.Text = "45"), [Is].EqualTo(done))
        Assert.That(AddEditDelete(New gp.frmdrugmaster, "btn", "txtname", "drugmast", "name", Nothing), [Is].EqualTo(done))
        Dim c As New gp.frmchargesmaster
        ' The charges master is counted on its description column rather than a name column, and
        ' an amount is filled in as well.
        Assert.That(AddEditDelete(c, "btn", "txtdescription", "chargesmast", "description", Sub() c.txtamount.Text = "150"), [Is].EqualTo(done))
        Dim m As New gp.frmmedicinemaster
        Assert.That(AddEditDelete(m, "pbox", "txtmedicinename", "medicinemast", "name", Sub() m.cmbmedicinetype.Text = "TAB"), [Is].EqualTo(done))
        Dim q As New gp.frmQtyMaster
        ' The quantity master's rows are counted by medicinename, with a quantity filled in.
        Assert.That(AddEditDelete(q, "btn", "txtmedicinename", "medicineqtymast", "medicinename", Sub() q.txtquantity.Text = "10"), [Is].EqualTo(done))
    End Sub

    <Test>
    Public Sub FamilyMasterEditsTheSelectedFamilyAfterTheAddTimerTicks()
        ' Both family names share one unique suffix. "Newest" is inserted last, so it is the
        ' latest row when the screen opens.
        Dim u As String = Unique()
        Db.Exec("insert into familymast (name) values (@p0)", "Old " & u)
        Db.Exec("insert into familymast (name) values (@p0)", "Newest " & u)
        Dim f As New gp.frmfamilymaster
        f.Show()
        Ui.Pump()
        ' Add is clicked first, so the edit below starts from the add state that Timer1_Tick then
        ' acts on.
        Click(f, "pboxadd_Click")
        f.txtsearch.Text = "Old " & u
        Ui.Pump(100)
        ' The search leaves only the "Old" row, which is then selected and entered.
        f.dgvviewall.CurrentCell = f.dgvviewall.Rows(0).Cells(1)
        Ui.CallPrivate(f, "dgvviewall_RowEnter", f.dgvviewall, New DataGridViewCellEventArgs(1, 0))
        ' The timer's tick is run by hand, after the row was chosen, to reproduce it firing
        ' between choosing and editing.
        Click(f, "Timer1_Tick")
        Click(f, "lbledit_Click")
        f.txtfamilyname.Text = "Edited " & u
        Click(f, "pboxsave_Click")
        f.Close()
        ' A count of 2 needs "Newest" untouched and one row renamed to "Edited". An edit that went
        ' to the newest row instead would leave at most one of the two names.
        Assert.That(Db.Scalar("select count(*) from familymast where name in (@p0, @p1)", "Newest " & u, "Edited " & u), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub MasterSavesAreRefusedWithoutTheirRequiredFields()
        ' The same unique name is used for both screens, so each count below sees only this test's
        ' attempts.
        Dim name As String = "M" & Unique()
        Dim v As New gp.frmvaccinemaster
        v.Show()
        Ui.Pump()
        Click(v, "pboxadd_Click")
        v.txtvaccinename.Text = name
        ' The vaccine is saved with no schedule days.
        Click(v, "pboxsave_Click")
        Dim d As New gp.frmdoctormaster
        d.Show()
        Ui.Pump()
        Click(d, "pboxadd_Click")
        d.txtdoctername.Text = name
        ' The doctor is saved with no department.
        Click(d, "pboxsave_Click")
        Assert.That(Db.Scalar("select count(*) from vaccinemast where name=@p0", name), [Is].EqualTo(0))
        Assert.That(Db.Scalar("select count(*) from doctmast where name=@p0", name), [Is].EqualTo(0))
        ' The messages are expected in the order the two saves ran, one refusal each.
        Assert.That(Ui.Messages, [Is].EqualTo({"Please enter Schedule days from birth date", "Please enter Doctor and Department"}))
    End Sub

    <Test>
    Public Sub SpecialNotesAndDosageRemarksAreSavedInEveryLanguage()
        Dim note As String = "Note " & Unique()
        Dim n As New gp.Specialnotes_Master
        n.Show()
        Ui.Pump()
        Click(n, "btnadd_Click")
        n.txtenglish.Text = note
        ' Each language box gets a distinct one-letter value, so a swapped column would show up in
        ' the compared array.
        n.txtgujarati.Text = "g" : n.txthindi.Text = "h" : n.txtmarathi.Text = "m"
        Click(n, "btnsave_Click")
        ' The note is found by its English text, and the three other language columns must hold
        ' exactly what was typed.
        Assert.That(Db.Table("select spgujarati, sphindi, spmarathi from specialnotes where spenglish=@p0", note).Rows(0).ItemArray, [Is].EqualTo({"g", "h", "m"}))
        n.Close()
        Dim dose As String = "Dose " & Unique()
        Dim d As New gp.Dosageremark_Master
        d.Show()
        Ui.Pump()
        Click(d, "btnadd_Click")
        ' qtperday is a numeric control, so value is set as a number, not text.
        d.txtenglish.Text = dose : d.cmbtype.Text = "TAB" : d.cmbdosage.Text = "1-0-1" : d.qtperday.Value = 2
        Click(d, "btnsave_Click")
        ' The value column is expected to come back as the Double 2.0, which is why the array
        ' compares against 2.0 rather than 2.
        Assert.That(Db.Table("select type, dose, value from dosageremark where english=@p0", dose).Rows(0).ItemArray, [Is].EqualTo({"TAB", "1-0-1", 2.0}))
        ' One save message per screen.
        Assert.That(Ui.Messages, [Is].EqualTo({"Record Saved Successfully", "Record Saved Successfully"}))
    End Sub

    <Test>
    Public Sub MedicineMasterRefusesASecondMedicineOfTheSameNameAndType()
        Dim name As String = "Med " & Unique()
        ' Three fresh screens save the same name as TAB, TAB again, then SYP. Only the repeat of
        ' name and type together is expected to be refused.
        For Each type As String In {"TAB", "TAB", "SYP"}
            Dim m As New gp.frmmedicinemaster
            m.Show()
            Ui.Pump()
            Click(m, "pboxadd_Click")
            m.txtmedicinename.Text = name : m.cmbmedicinetype.Text = type : m.cmbdrug.Text = "Paracetamol"
            Click(m, "pboxsave_Click")
            ' Each pass closes its screen, so the next pass starts from a new form.
            m.Close()
        Next
        ' Ordering by id gives the saved rows in save order. internalexternal is never set by the
        ' test, yet "External" is expected on both rows.
        Assert.That(Db.Table("select medicinetype, drug, internalexternal from medicinemast where name=@p0 order by id", name).Rows.Cast(Of DataRow).Select(Function(r) String.Join("/", r.ItemArray)), [Is].EqualTo({"TAB/Paracetamol/External", "SYP/Paracetamol/External"}))
        ' The refusal of the second TAB is checked by a substring, since other messages may come
        ' with it.
        Assert.That(Ui.Messages, Has.Some.Contains("Name is already exist"))
    End Sub

    ''' <summary>Opening the medicine master fills its type, dosage, company and drug lists and hides the inner columns.</summary>
    <Test>
    Public Sub MedicineMasterLoadsItsListsAndHidesItsInnerColumns()
        Dim u As String = Unique()
        ' The type, dose and remark carry the unique suffix, so the list checks below can only
        ' pass if this row was read.
        Db.Exec("insert into dosageremark (english, type, dose, value) values (@p0, @p1, @p2, 1)", "Rem " & u, "T" & u, "1-" & u)
        Db.Exec("insert into compmast (name) values (@p0)", "Co " & u)
        Db.Exec("insert into drugmast (name) values (@p0)", "Drug " & u)
        Dim m As New gp.frmmedicinemaster
        m.Show()
        Ui.Pump()
        ' Types go into the combo's Items, while dosage and company names go into autocomplete
        ' sources, and drugs into a list box.
        Assert.That(m.cmbmedicinetype.Items, Has.Member("T" & u))
        Assert.That(m.cmbdosage.AutoCompleteCustomSource, Has.Member("1-" & u))
        Assert.That(m.txtcompnyname.AutoCompleteCustomSource, Has.Member("Co " & u))
        Assert.That(m.lboxinsdrug.Items, Has.Member("Drug " & u))
        ' Where keeps only the columns still visible, so an empty result means all four named
        ' columns are hidden.
        Assert.That({"DosageRemarks", "Instractiondrug", "OpeningQT", "ActionTime"}.Where(Function(c) m.dgvviewall.Columns(c).Visible), [Is].Empty)
    End Sub

    <Test>
    Public Sub HolidayIsSavedForItsDoctorAndLoadsBackForEdit()
        Dim doctor As String = "Dr " & Unique()
        Db.Exec("insert into doctmast (name, department) values (@p0, 'General')", doctor)
        ' The holiday screen is taken from My.Forms rather than New. The edit screen's ButtonEdit
        ' is later expected to fill this very instance.
        Dim h As gp.FormHolidayMaster = Global.My.MyProject.Forms.FormHolidayMaster
        h.Show()
        Ui.Pump()
        ' Button1 starts a new holiday before its fields are typed.
        Click(h, "Button1_Click")
        h.cmbdoctor.Text = doctor : h.txtdesc.Text = "Leave " & doctor : h.dtfrom.Value = New Date(2026, 12, 25)
        Click(h, "btnsave_Click")
        ' The screen shows max(id)+1, which other tests' deleted holidays can put behind the table's identity.
        Dim id As String = CStr(Db.Scalar("select id from holidaymaster where description=@p0", "Leave " & doctor))
        ' The holiday must record the doctor's id from doctmast, not only the doctor's name.
        Assert.That(Db.Scalar("select doctorid from holidaymaster where id=@p0", id), [Is].EqualTo(Db.Scalar("select id from doctmast where name=@p0", doctor)))
        ' The fields are cleared, so the checks after the edit can only pass if the edit screen
        ' loaded them back.
        h.txtdesc.Text = "" : h.dtfrom.Value = Today
        ' The handler is registered before btnsearch is clicked, since that click opens
        ' editholiday as a dialog.
        Inside(Of gp.editholiday)(Sub(e)
                                      ' The row is picked by its id cell, not by position, because
                                      ' other tests leave holidays in the same grid.
                                      e.dgvholiday.CurrentCell = e.dgvholiday.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells("id").Value) = id).Cells(1)
                                      Click(e, "ButtonEdit_Click")
                                  End Sub)
        Click(h, "btnsearch_Click")
        Assert.That(h.txtdesc.Text, [Is].EqualTo("Leave " & doctor))
        Assert.That(h.dtfrom.Value.Date, [Is].EqualTo(New Date(2026, 12, 25)))
        ' Only the save message is expected. Loading the holiday back raises none.
        Assert.That(Ui.Messages, [Is].EqualTo({"Data Save Successfully"}))
        ' The doctor row is removed at the end, while the holiday row stays.
        Db.Exec("delete from doctmast where name=@p0", doctor)
    End Sub

    <Test>
    Public Sub PickingListGroupAddedThroughTheVisitScreenShowsInTheList()
        Dim group As String = "Cough " & Unique()
        Dim c As New gp.Complaints
        c.Show()
        Ui.Pump()
        ' The Visit dialog opened by btnadd gets the new group and its detail and saves them
        ' inside its own modal loop.
        Inside(Of gp.Visit)(Sub(v)
                                v.cmbgroup.Text = group : v.txtdetail.Text = "dry"
                                Click(v, "btnsave_Click")
                            End Sub)
        Click(c, "btnadd_Click")
        ' The group is stored with the detail typed in the dialog.
        Assert.That(Db.Scalar("select detail from complaints where groupname=@p0", group), [Is].EqualTo("dry"))
        ' The new group must show under the tree's first node once the dialog closes.
        Assert.That(c.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text), Has.Member(group))
    End Sub

    <Test>
    Public Sub RemarksEchoAndInterventionEditChangeTheChosenDetailInItsGroup()
        ' The same steps run on three screens, each backed by its own table with groupname,
        ' subgroup and detail columns.
        For Each screen As Form In {New gp.Remarks, New gp.FormEchoMaster, New gp.FormInterventMaster}
            Dim table As String = If(TypeOf screen Is gp.Remarks, "remarks", If(TypeOf screen Is gp.FormEchoMaster, "echomaster", "interventmaster"))
            Dim u As String = Unique()
            ' One row per screen, with the group and the old detail carrying this pass's unique
            ' suffix.
            Db.Exec("insert into " & table & " (groupname, subgroup, detail) values (@p0, 'Sub', @p1)", "Group " & u, "Old " & u)
            screen.Show()
            Ui.Pump()
            ' The detail is chosen in ListBox2 by its text before btnedit opens the Visit dialog.
            CType(screen.Controls.Find("ListBox2", True)(0), ListBox).SelectedItem = "Old " & u
            Inside(Of gp.Visit)(Sub(v)
                                    v.txtdetail.Text = "New " & u
                                    Click(v, "btnsave_Click")
                                End Sub)
            ' btnedit opens the Visit dialog, where the handler above types the new detail and
            ' saves it.
            Click(screen, "btnedit_Click")
            ' The group and subgroup must be unchanged on the edited row. The table name is passed
            ' as the failure message to tell the three screens apart.
            Assert.That(Db.Scalar("select groupname + '/' + subgroup from " & table & " where detail=@p0", "New " & u), [Is].EqualTo("Group " & u & "/Sub"), table)
            ' The old detail must be gone rather than kept beside the new one.
            Assert.That(Db.Scalar("select count(*) from " & table & " where detail=@p0", "Old " & u), [Is].EqualTo(0), table)
            ' Each screen is closed before the next is opened.
            screen.Close()
        Next
    End Sub

    <Test>
    Public Sub DrugwiseAndGroupwiseSelectionListTheMedicinesOfTheDrugMaster()
        Dim g As String = Unique()
        Db.Exec("insert into drugmast (name, description) values (@p0, @p1)", "Drug" & g, "Group" & g)
        ' The medicine points at the drug by name, and the drug's description is its group.
        Db.Exec("insert into medicinemast (name, drug, medicinetype) values (@p0, @p1, 'TAB')", "Med" & g, "Drug" & g)
        ' A drug and a group whose names contain the chosen ones: their medicine stays out of the lists.
        Db.Exec("insert into drugmast (name, description) values (@p0, @p1)", "Drug" & g & "X", "Group" & g & "X")
        Db.Exec("insert into medicinemast (name, drug, medicinetype) values (@p0, @p1, 'TAB')", "Other" & g, "Drug" & g & "X")
        Dim m As New gp.Medgroup
        m.Show()
        Ui.Pump()
        ' The drug list is expected to hold names in upper case, so the selection is upper-cased
        ' to match.
        m.listdrugcat.SelectedItem = ("Drug" & g).ToUpper()
        Ui.Pump()
        ' Only "Med" may be listed. The medicine of the "X" drug is left out even though that
        ' drug's name contains the chosen one.
        Assert.That(m.grd1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value), [Is].EqualTo({"Med" & g}))
        Dim m1 As New gp.Medgroup1
        m1.Show()
        Ui.Pump()
        ' The group item is matched with both sides upper-cased, so the test does not depend on
        ' how this list cases its entries.
        m1.listdrugcat.SelectedItem = m1.listdrugcat.Items.Cast(Of Object).First(Function(i) i.ToString().ToUpper() = ("Group" & g).ToUpper())
        Ui.Pump()
        ' Same exclusion by group: the "X" group's medicine stays out.
        Assert.That(m1.grd1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value), [Is].EqualTo({"Med" & g}))
    End Sub

    ' ---- Job 15: administrator ----

    <Test>
    Public Sub UserManagementSavesRightsThenEditChangePasswordAndDeleteWork()
        Dim user As String = "u" & Unique()
        Dim u As New gp.userpermssion
        u.Show()
        Ui.Pump()
        ' Add user resets the screen before the name and password are typed.
        Click(u, "btnadduser_Click")
        u.txtusername.Text = user : u.txtuserpasword.Text = "pw1"
        ' Select-all ticks every right before save, which is why Save and Delete are both expected
        ' 'True'.
        Click(u, "ButtonSelectAll_Click")
        Click(u, "btnsaveuser_Click")
        ' One rights row per form in formmaster, so that count is what every later count of this
        ' user's rows is compared with.
        Dim forms As Integer = CInt(Db.Scalar("select count(*) from formmaster"))
        Assert.That(Db.Scalar("select count(*) from UserPermissionMast where username=@p0 and status='True' and [Save]='True' and [Delete]='True'", user), [Is].EqualTo(forms))
        ' The new user must pass the Master permission check.
        Assert.That(New gp.PermissionCheck().ChkUserPermission(user, "Master", "true"), [Is].True, "the new user has the Master right")

        ' The boxes are cleared, so the edit check below can only pass if the edit form filled
        ' them back.
        u.txtusername.Text = "" : u.txtuserpasword.Text = ""
        Dim edit As New gp.EditUserForm
        edit.Show()
        Ui.Pump()
        ' The user's row is found by its first cell, since other users share the grid.
        edit.dgvuser.CurrentCell = edit.dgvuser.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells(0).Value) = user).Cells(0)
        Click(edit, "btnedit_Click")
        ' Edit is expected to fill the open user screen with the name and the stored password.
        Assert.That({u.txtusername.Text, u.txtuserpasword.Text}, [Is].EqualTo({user, "pw1"}))

        ' ChangePassword works on the user named in the main window's label, so the label is
        ' pointed at the new user.
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = user
        ' The wrong old password is tried first and must be refused. The correct one then changes
        ' the password, each on a fresh screen.
        For Each old As String In {"wrong", "pw1"}
            Dim c As New gp.ChangePassword
            c.Show()
            Ui.Pump()
            c.txtold.Text = old : c.txtnew.Text = "pw2" : c.txtconfirm.Text = "pw2"
            Click(c, "btnsave_Click")
            c.Close()
        Next
        ' The new password must reach every rights row of the user, not just one.
        Assert.That(Db.Scalar("select count(*) from UserPermissionMast where username=@p0 and password='pw2'", user), [Is].EqualTo(forms))

        Dim del As New gp.DeleteUserForm
        del.Show()
        Ui.Pump()
        del.dgvuser.CurrentCell = del.dgvuser.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells(0).Value) = user).Cells(0)
        Click(del, "btndelete_Click")
        ' No rights row of the user may remain.
        Assert.That(Db.Scalar("select count(*) from UserPermissionMast where username=@p0", user), [Is].EqualTo(0))
        ' The grid must be refreshed after the delete.
        Assert.That(del.dgvuser.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(0).Value)), Has.None.EqualTo(user), "the deleted user leaves the list")
        ' The delete confirmation text is expected twice in a row, then the delete message.
        Assert.That(Ui.Messages, [Is].EqualTo({"User Saved Successfully", "Current password is not correct", "Password changed successfully",
            "Are you sure want to delete the user =" & user, "Are you sure want to delete the user =" & user, "User Deleted successfully"}))
    End Sub

    <Test>
    Public Sub UserManagementResavesAUserTypedWithASpaceAndKeepsThePasswordOnAnEmptyUpdate()
        Dim user As String = "u" & Unique()
        Dim u As New gp.userpermssion
        u.Show()
        Ui.Pump()
        Click(u, "btnadduser_Click")
        u.txtusername.Text = user : u.txtuserpasword.Text = "pw1"
        Click(u, "ButtonSelectAll_Click")
        ' The first save stores one rights row per form.
        Click(u, "btnsaveuser_Click")
        ' The same user is saved again with a leading space in the name.
        u.txtusername.Text = " " & user : u.txtuserpasword.Text = "pw1"
        Click(u, "btnsaveuser_Click")
        Dim forms As Integer = CInt(Db.Scalar("select count(*) from formmaster"))
        ' The count still equals the number of forms, so the spaced name is treated as the same
        ' user rather than adding a second set of rows.
        Assert.That(Db.Scalar("select count(*) from UserPermissionMast where username=@p0", user), [Is].EqualTo(forms), "saved again, not twice")
        u.txtusername.Text = user : u.txtuserpasword.Text = ""
        ' An update with an empty password box is asked for.
        Click(u, "ButtonUpdatePassword_Click")
        ' Every row must still hold the old password after the empty update.
        Assert.That(Db.Scalar("select count(*) from UserPermissionMast where username=@p0 and password='pw1'", user), [Is].EqualTo(forms))
    End Sub

    <Test>
    Public Sub SettingsSaveHeaderMarginsDefaultDoctorSmsLoginAndVisitDuration()
        ' "Clinic " is 7 characters, so header.Substring(7) below is the 8-character unique part.
        Dim header As String = "Clinic " & Unique()
        Dim st As New gp.Setting
        st.Show()
        Ui.Pump()
        ' The header targets user admin and page A5, and RadioButton1 is expected to store the
        ' state "enable".
        st.ComboBoxUserHeader.Text = "admin" : st.cmbpageheader.Text = "A5" : st.RadioButton1.Checked = True
        st.TextBox1.Text = header : st.TextBox2.Text = "Road" : st.TextBox3.Text = "Phone"
        Click(st, "GlassButton3_Click")
        st.ComboBoxUserMargin.Text = "admin" : st.cmbpage.Text = "A5" : st.topmargin.Value = 2 : st.leftmargin.Value = 1
        ' The margins go to the same admin/A5 row as the header.
        Click(st, "GlassButton5_Click")
        ' The margins come back as Doubles 2.0 and 1.0, next to the three header texts and the
        ' state.
        Assert.That(Db.Table("select header1, header2, header3, state, topm, leftm from reportheader where username='admin' and page='A5'").Rows(0).ItemArray,
                    [Is].EqualTo({header, "Road", "Phone", "enable", 2.0, 1.0}))
        st.cmbdruser.Text = "admin" : st.cmbdoctor.Text = "All"
        ' The default doctor "All" is saved for admin.
        Click(st, "GlassButton7_Click")
        Assert.That(Db.Scalar("select count(*) from defaultdata where username='admin' and defaultdr='All'"), [Is].EqualTo(1))
        ' The sender id reuses the unique suffix, so the check below can tell this save from older
        ' rows.
        st.txtsmsusername.Text = "user" : st.txtsmspassword.Text = "pass" : st.TextBoxSenderID.Text = header.Substring(7) : st.TextBoxCompany.Text = "Co" : st.TextBoxPEID.Text = "1"
        Click(st, "Button1_Click")
        ' The SMS login is kept in the single smslogin row with id 1.
        Assert.That(Db.Scalar("select senderid from smslogin where id=1"), [Is].EqualTo(header.Substring(7)))
        st.NumericUpDown1.Value = 9
        Click(st, "btnsave_Click")
        ' The visit duration of 9 is expected in row 4 of setting, in its language column, as the
        ' text "9".
        Assert.That(Db.Scalar("select language from setting where id=4"), [Is].EqualTo("9"))
        ' Five saves ran, so five messages mention saving, whether in upper or lower case.
        Assert.That(Ui.Messages.Where(Function(m) m.Contains("Saved") Or m.Contains("saved")).Count(), [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub SettingsRefuseAHeaderWithoutPageAndUser()
        Dim st As New gp.Setting
        st.Show()
        Ui.Pump()
        ' The row count before the click, to show the refused save adds nothing.
        Dim before As Object = Db.Scalar("select count(*) from reportheader")
        st.TextBox1.Text = "No page"
        ' Only a header text is filled in, with neither page nor user chosen.
        Click(st, "GlassButton3_Click")
        Assert.That(Db.Scalar("select count(*) from reportheader"), [Is].EqualTo(before))
        ' The refusal message must be the first message of the test.
        Assert.That(Ui.Messages.First(), [Is].EqualTo("Please select Page and Username"))
    End Sub

    <Test>
    Public Sub SettingsKeepTheLocalDefaultDoctorWhenNoDoctorIsChosen()
        Dim file As String = IO.Path.Combine(Application.StartupPath, "ddnm.dg")
        ' The file's earlier content, or Nothing if absent, so Finally can put things back as they
        ' were.
        Dim before As String = If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
        IO.File.WriteAllText(file, "DrKept")
        Try
            Dim st As New gp.Setting
            st.Show()
            Ui.Pump()
            ' Messages from opening the settings screen are dropped.
            Ui.Messages.Clear()
            ' A user is chosen, but the doctor is left empty.
            st.cmbdruser.Text = "admin" : st.cmbdoctor.Text = ""
            Click(st, "GlassButton7_Click")
            st.Close()
            ' The local default-doctor file must keep its text when the save is refused.
            Assert.That(IO.File.ReadAllText(file), [Is].EqualTo("DrKept"))
            Assert.That(Ui.Messages, [Is].EqualTo({"Please select username or doctor"}))
        Finally
            ' This runs even if an assert fails, restoring or removing the file.
            If before Is Nothing Then IO.File.Delete(file) Else IO.File.WriteAllText(file, before)
        End Try
    End Sub

    ' ---- Job 16: utility ----

    <Test>
    Public Sub BackupThenRestoreBringsBackTheDataOfTheBackup()
        ' A new temporary folder per run, so the backup file is the only file in it.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "opd-backup-" & Unique())
        IO.Directory.CreateDirectory(folder)
        Try
            Dim kept As String = "Kept " & Unique(), later As String = "Later " & Unique()
            Db.Exec("insert into drugmast (name) values (@p0)", kept)
            Dim b As New gp.frmbackupandrecovery
            b.Show()
            Ui.Pump()
            b.txtbackuppath.Text = folder
            Click(b, "btnbackup_Click")
            ' Single throws unless the backup wrote exactly one file.
            Dim file As String = IO.Directory.GetFiles(folder).Single()
            ' The backup is logged with the file's full path.
            Assert.That(Db.Scalar("select count(*) from backupdbinfo where dbbackuppath=@p0", file), [Is].EqualTo(1))
            ' This row is added after the backup, so a real restore must remove it.
            Db.Exec("insert into drugmast (name) values (@p0)", later)
            b.txtrestorepath.Text = file
            ' The queued No answers the restore prompt of the next click.
            Ui.Answer(DialogResult.No)
            Click(b, "btnrestore_Click")
            Assert.That(Db.Scalar("select count(*) from drugmast where name=@p0", later), [Is].EqualTo(1), "No keeps the data")
            ' The second click has no answer queued and is expected to go ahead with the restore.
            Click(b, "btnrestore_Click")
            Assert.That(Db.Scalar("select count(*) from drugmast where name=@p0", later), [Is].EqualTo(0))
            ' The row added before the backup must survive the restore.
            Assert.That(Db.Scalar("select count(*) from drugmast where name=@p0", kept), [Is].EqualTo(1))
            Assert.That(Ui.Messages.Last(), [Is].EqualTo("Database restored successfully"))
        Finally
            ' Recursive delete clears the folder even if an assert failed.
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Test>
    Public Sub ExitBacksUpToTheFolderChosenForTheAutomaticBackup()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "opd-backup-" & Unique())
        IO.Directory.CreateDirectory(folder)
        ' The path of databack.bak in the startup folder, which Finally removes.
        Dim setting As String = Application.StartupPath & "/databack.bak"
        Try
            Dim b As New gp.frmbackupandrecovery
            b.Show()
            Ui.Pump()
            b.txtbackuppath.Text = folder
            ' The automatic-backup choice and the folder are made on this screen before it closes.
            b.chkauto.Checked = True
            b.Close()
            Dim main As gp.MDIMain = MainWindow("admin")
            ' The queued No answers the exit prompt of the first close.
            Ui.Answer(DialogResult.No)
            main.Close()
            Ui.Pump()
            ' After No, the window stays open and nothing is backed up.
            Assert.That(IO.Directory.GetFiles(folder), [Is].Empty, "No keeps the program open, without a backup")
            main.Close()
            Ui.Pump()
            ' The second close is expected to back up exactly one file into the chosen folder.
            Assert.That(IO.Directory.GetFiles(folder).Length, [Is].EqualTo(1))
        Finally
            ' Deleting databack.bak keeps this test's automatic-backup choice out of later tests.
            IO.File.Delete(setting)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    <Test>
    Public Sub DefaultLanguageIsSavedWhileAnOpdIsOpen()
        ' Row 1 of setting starts at English, so the Hindi check below can only pass if the click
        ' saved it.
        Db.Exec("update setting set language='English' where id=1")
        Dim main As gp.MDIMain = MainWindow("admin")
        ' Hindi is picked before any OPD is open.
        main.HindiToolStripMenuItem.PerformClick()
        Assert.That(Db.Scalar("select language from setting where id=1"), [Is].EqualTo("Hindi"), "saved without an OPD open too")
        main.OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        For Each lang As String In {"Hindi", "Gujarati", "Marathi", "English"}
            ' Each language item is looked up by its control name in the Default Language
            ' drop-down.
            CType(main.DefaultLanguageToolStripMenuItem.DropDownItems(lang & "ToolStripMenuItem"), ToolStripMenuItem).PerformClick()
            Ui.Pump(50)
            Assert.That(Db.Scalar("select language from setting where id=1"), [Is].EqualTo(lang))
            ' The open OPD must switch with each choice, not only the stored setting.
            Assert.That(Ui.Open(Of gp.OPD)().whichlauguage, [Is].EqualTo(lang))
        Next
        ' The loop ends on English, so English carries the image and Hindi does not.
        Assert.That(main.EnglishToolStripMenuItem.Image, [Is].Not.Null)
        Assert.That(main.HindiToolStripMenuItem.Image, [Is].Null)
    End Sub

    <Test>
    Public Sub BackgroundColourIsKeptForTheMainWindowAfterARestart()
        Dim main As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        main.lbluname.Text = "admin"
        Try
            ' Any dialog the background item opens is accepted with OK.
            Ui.OnDialog(Of Form)(Sub(f) f.DialogResult = DialogResult.OK)
            main.BackgroundToolStripMenuItem.PerformClick()
            ' A new MDIMain instance stands for the program after a restart, reading the colour
            ' back.
            Dim restarted As New gp.MDIMain
            restarted.Show()
            Ui.Pump()
            ' The MDI client area is the control compared against black by ARGB value.
            Assert.That(restarted.Controls.OfType(Of MdiClient)().Single().BackColor.ToArgb(), [Is].EqualTo(Color.Black.ToArgb()))
        Finally
            ' This runs even if the assert fails, writing '-1' into row 2 of setting.
            Db.Exec("update setting set language='-1' where id=2")
        End Try
    End Sub

    <Test>
    Public Sub HelpSendsTheRequestToTheSupportServer()
        Dim request As String = "Help " & Unique()
        Dim h As New gp.help
        h.Show()
        Ui.Pump()
        ' The help screen opens its own connection when shown.
        Assert.That(h.con.State, [Is].EqualTo(ConnectionState.Open), "the support server of the setting")
        h.txtrequest.Text = request : h.txtcontact.Text = "9999999999"
        ' ButtonX1 sends the request.
        Click(h, "ButtonX1_Click")
        ' The support row must carry the contact typed in and the network card value the screen
        ' itself holds.
        Assert.That(Db.Table("select contact, macid from support where request=@p0", request).Rows(0).ItemArray, [Is].EqualTo({"9999999999", h.netCard}))
        Assert.That(Ui.Messages, [Is].EqualTo({"Request send successfully. We will reply shortly"}))
    End Sub

    ' ---- Job 17: image gallery and explorer ----

    <Test>
    Public Sub ImageExplorerAndGalleryKeepTheSavedVisitsPictures()
        Dim g As String = Unique()
        Db.Exec("insert into patientmast (patientname, gender, age, regdate) values (@p0, 'Male', '30', '14-12-2026')", "Pat " & g)
        ' max(id) picks this test's patient even if the name were repeated.
        Dim pid As String = Db.Scalar("select max(id) from patientmast where patientname=@p0", "Pat " & g).ToString()
        Db.Exec("insert into visitdetails (visitdate, visit, patientid, status) values ('14-12-2026', 'New', @p0, 'Completed')", pid)
        Dim vid As String = Db.Scalar("select max(id) from visitdetails where patientid=@p0", pid).ToString()
        Dim main As gp.MDIMain = MainWindow("admin")
        main.OPDToolStripMenuItem.PerformClick()
        Ui.Pump()
        Dim opd As gp.OPD = Ui.Open(Of gp.OPD)()
        ' The temp folder in the startup path is created before the image save.
        IO.Directory.CreateDirectory(Application.StartupPath & "/temp")
        opd.txtpatientid.Text = pid : opd.txtpatientname.Text = "Pat " & g : opd.txtvisitno.Text = vid
        ' Label67 opens the image explorer, where a 24 by 16 blank bitmap and a description are
        ' saved.
        Inside(Of gp.Imagexplorer)(Sub(ie)
                                       ie.pic1.Image = New Bitmap(24, 16)
                                       ie.desc1.Text = "X-ray " & g
                                       Click(ie, "btnsave_Click")
                                   End Sub)
        ' Label67 opens the image explorer as a dialog, so the handler above must already be
        ' registered.
        Click(opd, "Label67_Click")
        Dim saved As DataRow = Db.Table("select patientid, com1, img1 from visitimage where visitid=@p0", vid).Rows(0)
        Assert.That(saved("com1"), [Is].EqualTo("X-ray " & g))
        ' Decoding the stored bytes back to a 24 by 16 picture shows the image itself was saved,
        ' not just its description.
        Using picture As Image = Image.FromStream(New IO.MemoryStream(CType(saved("img1"), Byte())))
            Assert.That(picture.Size, [Is].EqualTo(New Size(24, 16)))
        End Using

        ' Gallery files live in a folder named after the visit id under the startup path.
        Dim folder As String = Application.StartupPath & "/gallary/" & vid
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(folder & "/report.pdf", "report")
        ' The OPD fields are set again before the gallery is opened.
        opd.txtpatientid.Text = pid : opd.txtpatientname.Text = "Pat " & g : opd.txtvisitno.Text = vid
        Click(opd, "PictureBox13_Click_1")
        Ui.Pump()
        Dim gallery As gp.Gallary = Ui.Open(Of gp.Gallary)()
        Assert.That(gallery.lblpatientname.Text, [Is].EqualTo("Pat " & g))
        ' Choosing the first visit fills the media list from that visit's folder.
        gallery.visitlist.Items(0).Selected = True
        Ui.Pump()
        ' The only file there is report.pdf, so it must be the only item.
        Assert.That(gallery.gallarylist.Items.Cast(Of ListViewItem).Select(Function(i) i.Text), [Is].EqualTo({"report.pdf"}))
        gallery.gallarylist.Items(0).Selected = True
        ' Removing the chosen media deletes the file from disk.
        Click(gallery, "btnremovemedia_Click")
        Assert.That(IO.File.Exists(folder & "/report.pdf"), [Is].False)
        ' Only the image save raised a message. The gallery steps raise none.
        Assert.That(Ui.Messages, [Is].EqualTo({"Image Save successfully"}))
    End Sub

    <Test>
    Public Sub SavingAHeaderKeepsTheSavedMargins()
        Dim user As String = "m" & Unique()
        ' The row starts with every margin 0, so a top margin of 3 can only come from the margin
        ' save.
        Db.Exec("insert into reportheader (header1, header2, header3, topm, bottomm, leftm, rightm, state, page, username) values ('', '', '', 0, 0, 0, 0, 'enable', 'A4', @p0)", user)
        Dim st As New gp.Setting
        st.Show()
        Ui.Pump()
        st.ComboBoxUserMargin.Text = user : st.cmbpage.Text = "A4" : st.topmargin.Value = 3
        ' The margin save runs first, then the header save on the same user and page.
        Click(st, "GlassButton5_Click")
        st.ComboBoxUserHeader.Text = user : st.cmbpageheader.Text = "A4" : st.RadioButton1.Checked = True : st.TextBox1.Text = "Clinic"
        Click(st, "GlassButton3_Click")
        ' The header save must keep the saved top margin of 3 rather than resetting it.
        Assert.That(Db.Table("select header1, topm from reportheader where username=@p0", user).Rows(0).ItemArray, [Is].EqualTo({"Clinic", 3.0}))
    End Sub

    ''' <summary>The print preview's no-header button changes the signed-in user's rows alone; the A5 blank case paper takes the A5 row's margin.</summary>
    <Test>
    Public Sub NoHeaderKeepsOtherUsersMarginsAndTheA5BlankPaperTakesTheA5Margin()
        Dim user As String = "m" & Unique(), other As String = "m" & Unique()
        For Each u As String In {user, other}
            For Each page As String In {"A4", "A5"}
                ' Two users by two pages gives four rows, each with a bottom margin of 0.5 as a
                ' marker.
                Db.Exec("insert into reportheader (header1, header2, header3, topm, bottomm, leftm, rightm, state, page, username) values ('', '', '', 0, 0.5, 0, 0, 'enable', @p1, @p0)", u, page)
            Next
        Next
        ' The print screen works on the user named in the main window's label.
        Global.My.MyProject.Forms.MDIMain.lbluname.Text = user
        Dim print As New gp.frmprint
        ' The report text chooses the A5 blank case paper, and the ids are zeroed.
        print.Label1.Text = "0" : print.visitid.Text = "0" : print.lbldoctorid.Text = "0" : print.reporttext.Text = "blankcasea5"
        print.Show()
        Ui.Pump()
        ' The top margin box holds 2 when the no-header button runs.
        print.TextBoxTop.Text = "2"
        Click(print, "ButtonNoHeader_Click")
        ' Both of the other user's rows must keep the 0.5 bottom margin.
        Assert.That(Db.Scalar("select count(*) from reportheader where username=@p0 and bottomm=0.5", other), [Is].EqualTo(2))
        ' The user's A4 row now holds a top margin of 1, unlike the A5 row, so the check below can
        ' tell the rows apart.
        Db.Exec("update reportheader set topm=1 where username=@p0 and page='A4'", user)
        print.CrystalReportViewer1_Load(Nothing, EventArgs.Empty)
        ' The A5 row holds 2 from the no-header save. 2 * 1440 is that value in twips, at 1440 to
        ' the inch, whereas the A4 row would give 1440.
        Assert.That(print.rptblankcaseA5.PrintOptions.PageMargins.topMargin, [Is].EqualTo(2 * 1440))
    End Sub

    ''' <summary>Deleting a finding's detail in one subgroup keeps the same detail in the group's other subgroups.</summary>
    <Test>
    Public Sub FindingDeletedInOneSubgroupStaysInTheOther()
        Dim g As String = "Eye " & Unique()
        For Each subgroup As String In {"Lid", "Lens"}
            ' The same detail "Red" is stored under two subgroups of one group.
            Db.Exec("insert into findings (groupname, subgroup, detail) values (@p0, @p1, 'Red')", g, subgroup)
        Next
        Dim f As New gp.Findings
        f.Show()
        Ui.Pump()
        ' The group node is picked under the tree's first node, then the subgroup and the detail.
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = g)
        f.ListBox1.SelectedItem = "Lid"
        f.ListBox2.SelectedItem = "Red"
        Click(f, "btndel_Click")
        ' One Red row remains, and it is the one in Lens.
        Assert.That(Db.Scalar("select subgroup from findings where groupname=@p0", g), [Is].EqualTo("Lens"))
        f.Close()
    End Sub

    ''' <summary>Deleting a history detail in one subgroup keeps the same detail in the group's other subgroups.</summary>
    <Test>
    Public Sub HistoryDeletedInOneSubgroupStaysInTheOther()
        Dim g As String = "Family " & Unique()
        For Each subgroup As String In {"Mother", "Father"}
            ' The same detail "Diabetes" is stored under two subgroups of one group.
            Db.Exec("insert into history (groupname, subgroup, detail) values (@p0, @p1, 'Diabetes')", g, subgroup)
        Next
        Dim h As New gp.History
        h.Show()
        Ui.Pump()
        h.TreeView1.SelectedNode = h.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = g)
        h.ListBox1.SelectedItem = "Mother"
        h.ListBox2.SelectedItem = "Diabetes"
        Click(h, "btndel_Click")
        ' One Diabetes row remains, and it is the one in Father.
        Assert.That(Db.Scalar("select subgroup from history where groupname=@p0", g), [Is].EqualTo("Father"))
        h.Close()
    End Sub

    ''' <summary>A second Save of a new holiday updates it, also when deleted holidays put the table's identity ahead of max(id).</summary>
    <Test>
    Public Sub HolidaySavedTwiceStaysOneRow()
        Dim doctor As String = "Dr " & Unique()
        Db.Exec("insert into doctmast (name, department) values (@p0, 'General')", doctor)
        Db.Exec("insert into holidaymaster (description, doctor) values ('Gone', @p0)", doctor)
        ' Inserting and then deleting a holiday moves the table's identity past max(id) before the
        ' screen opens.
        Db.Exec("delete from holidaymaster where doctor=@p0", doctor)
        Dim h As New gp.FormHolidayMaster
        h.Show()
        Ui.Pump()
        Click(h, "Button1_Click")
        h.cmbdoctor.Text = doctor : h.txtdesc.Text = "Leave " & doctor
        Click(h, "btnsave_Click")
        ' The second save runs on the same screen without a new Add.
        Click(h, "btnsave_Click")
        ' Both saves must leave just one row for the doctor.
        Assert.That(Db.Scalar("select count(*) from holidaymaster where doctor=@p0", doctor), [Is].EqualTo(1))
        h.Close()
        ' The doctor row is removed at the end.
        Db.Exec("delete from doctmast where name=@p0", doctor)
    End Sub
End Class
