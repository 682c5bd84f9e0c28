''' <summary>
''' Jobs 7, 8 and 10: paid/unpaid, patient and family accounts, receipts and cash print; medicine
''' purchase, the purchase reports and stock; expenses and the dashboard.
''' </summary>
<TestFixture>
Public Class AccountPurchaseTests

    ''' <summary>
    ''' g is six hex characters of a fresh GUID. It is appended to every seeded name, so this run's
    ''' rows can be told apart from any rows already in the database, and many asserts filter grid
    ''' lines by it.
    ''' </summary>
    Private Shared ReadOnly g As String = Guid.NewGuid().ToString("N").Substring(0, 6)
    Private Shared fid As String
    ''' <summary>
    ''' firstReceipt is 1000 above the highest receipt number already stored, e.g. max 37 gives
    ''' 1037. Seeded receipt i then gets firstReceipt + i, and later tests use +50 and +900, all
    ''' clear of existing numbers.
    ''' </summary>
    Private Shared firstReceipt As Long

    ''' <summary>Doctor, family Shah (Dev, Esha), family Iyer (Asha) and patients Bhavin, Chetan, Farah, each with a receipt.</summary>
    <OneTimeSetUp>
    Public Sub Seed()
        Db.Exec("insert into doctmast (name, department) values (@p0, 'Gen')", "Dr " & g)
        Db.Exec("insert into familymast (name) values (@p0)", "Shah " & g)
        ' max(id) with the suffixed name returns the family just inserted. fid is kept as text
        ' because the screens and grid lines compare it as text.
        fid = CStr(Db.Scalar("select max(id) from familymast where name=@p0", "Shah " & g))
        firstReceipt = CLng(Db.Scalar("select isnull(max(receiptno), 0) + 1000 from receiptdetails"))
        ' Patient, family, total, paid.
        Dim rows(,) As Object = {{"Asha", "", 500, 300}, {"Bhavin", "", 400, 300}, {"Chetan", "", 100, 100},
                {"Dev", fid, 200, 0}, {"Esha", fid, 50, 50}, {"Farah", "", 0, 0}, {"Gita", "", 0, 0}}
        ' The row index also offsets the receipt number. Asha (i=0) gets firstReceipt and Bhavin
        ' (i=1) gets firstReceipt + 1, which the account summary test looks for.
        For i As Integer = 0 To rows.GetUpperBound(0)
            Dim name As String = rows(i, 0) & " " & g
            ' A family name is written only when a family id is given. That is Dev and Esha, under
            ' Shah; every other patient gets empty family fields.
            Db.Exec("insert into patientmast (patientname, regdate, familyid, familyname, contactno, area, address, referenceid) values (@p0, '15-06-2021', @p1, @p2, '', '', '', '')",
                name, rows(i, 1), If(CStr(rows(i, 1)) = "", "", "Shah " & g))
            ' Farah and Gita have a total of 0, so they get no receipt. They are kept for tests
            ' that need a patient with no receipt history.
            If CInt(rows(i, 2)) = 0 Then Continue For
            Dim pid As Object = Db.Scalar("select max(id) from patientmast where patientname=@p0", name)
            ' amount and totalamount both take the row's total, and unpaid is total minus paid.
            ' For Asha that is 500 - 300 = 200, the outstanding the Paid Unpaid test expects.
            Db.Exec("insert into receiptdetails (receiptno, visitid, patientid, amount, totalamount, paid, unpaid, visitdate) values (@p0, 0, @p1, @p2, @p2, @p3, @p4, '15-06-2021')",
                firstReceipt + i, pid, rows(i, 2), rows(i, 3), CInt(rows(i, 2)) - CInt(rows(i, 3)))
        Next
        Db.Exec("insert into familymast (name) values (@p0)", "Iyer " & g)
        ' Asha is moved into family Iyer only after her receipt is written. Iyer therefore has one
        ' member, and its paid and unpaid figures are hers alone.
        Db.Exec("update patientmast set familyid=(select max(id) from familymast where name=@p0), familyname=@p0 where patientname=@p1", "Iyer " & g, "Asha " & g)
    End Sub

    <SetUp>
    Public Sub SetUp()
        Ui.Reset()
    End Sub

    ''' <summary>
    ''' Returns the newest patient id with the given name plus the run suffix, as text so it can be
    ''' joined into expected grid lines.
    ''' </summary>
    Private Shared Function Pid(ByVal name As String) As String
        Return CStr(Db.Scalar("select max(id) from patientmast where patientname=@p0", name & " " & g))
    End Function

    ''' <summary>Clicks a menu item of the main window and returns the screen it opened.</summary>
    Private Shared Function Open(Of T As Form)(ByVal item As Func(Of gp.MDIMain, ToolStripMenuItem)) As T
        ' The main window is the project's default instance. Its user label is set because screens
        ' read the user name from it, as vitalsummary's print does for its report header.
        Dim main As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        main.lbluname.Text = "admin"
        main.Show()
        ' PerformClick raises the menu item's Click as a user's click would, so the screen is
        ' opened by the program's own handler.
        item(main).PerformClick()
        Ui.Pump()
        Return Ui.Open(Of T)()
    End Function

    Private Shared Function Lines(ByVal grid As DataGridView) As List(Of String)
        ' Each row becomes its cell values joined by "|". Convert.ToString turns null and DBNull
        ' into "", so empty cells show as adjacent bars, e.g. "12|Bhavin x|||300|100".
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    Private Shared Function Report(ByVal viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer) As String
        ' The report is exported as comma-separated text, so asserts can search the values it
        ' would print.
        Return New IO.StreamReader(CType(viewer.ReportSource.ExportToStream(CrystalDecisions.Shared.ExportFormatType.CharacterSeparatedValues), IO.Stream)).ReadToEnd()
    End Function

    Private Shared Sub Click(ByVal f As Form, ByVal handler As String)
        ' Used for handlers of controls the test does not click directly, such as the medicine
        ' master's pboxadd and pboxsave picture boxes.
        Ui.CallPrivate(f, handler, f, EventArgs.Empty)
    End Sub

    ' ---- Job 7: paid / unpaid, accounts, receipts, cash print ----

    ''' <summary>Paid Unpaid: find the patient, open the account, receive part of it (which her family's unpaid counts), print the cash receipt.</summary>
    <Test>
    Public Sub PaidUnpaidOpensThePatientAccountWhichReceivesAPaymentAndPrintsIt()
        Dim pu As gp.Paidunpaid = Open(Of gp.Paidunpaid)(Function(m) m.PaidUnpaiToolStripMenuItem)
        Assert.That(pu.grdpatientdetails.Columns("PatientName").Visible, [Is].True, "the list shows its columns")
        pu.TXTPNAME.Text = "Asha " & g
        ' Button5 searches by the typed name, and Button6 opens the account of the grid's current
        ' row.
        pu.Button5.PerformClick()
        pu.grdpatientdetails.CurrentCell = pu.grdpatientdetails.Rows(0).Cells("ID")
        pu.Button6.PerformClick()
        Ui.Pump()
        Dim acc As gp.Cashreceive = Ui.Open(Of gp.Cashreceive)()
        ' Asha's outstanding is her receipt's 500 total minus its 300 paid.
        Assert.That(acc.txtunpaidamt.Text, [Is].EqualTo("200"))
        acc.txtpayingamt.Text = "0"
        acc.btnsave.PerformClick()
        Assert.That(Ui.Messages.Last(), Does.Contain("Please enter amount"))
        acc.txtpayingamt.Text = "150"
        acc.txtremarks.Text = "part " & g
        acc.btnsave.PerformClick()
        Ui.Pump()
        Dim row As DataTable = Db.Table("select paid, unpaid, remarks from paidunpaid where pid=@p0", Pid("Asha"))
        Assert.That(row.Rows.Count, [Is].EqualTo(1))
        ' A payment is stored with paid 150 and unpaid -150. Adding the unpaid of receipts and
        ' payments then gives the new outstanding: 200 - 150 = 50.
        Assert.That({CInt(row.Rows(0)(0)), CInt(row.Rows(0)(1))}, [Is].EqualTo({150, -150}))
        Assert.That(acc.txtunpaidamt.Text, [Is].EqualTo("50"), "the outstanding drops by the payment")
        ' Another patient's later payment: her receipt still shows her own.
        Db.Exec("insert into paidunpaid (paid, unpaid, pid, remarks) values (0, 0, @p0, 'other')", Pid("Bhavin"))
        acc.btnprint.PerformClick()
        Ui.Pump()
        Dim cash As gp.Cash_Print = Ui.Open(Of gp.Cash_Print)()
        Assert.That(Report(cash.CrystalReportViewer1), Does.Contain("part " & g).And.Contain("Asha " & g))
        Dim family As New gp.FormFamilyUnpaidOnly
        family.Show()
        ' Iyer's only member is Asha: paid is 300 + 150 = 450 and unpaid is 200 - 150 = 50.
        Assert.That(Lines(family.DataGridView1), Has.Some.EndWith("|Iyer " & g & "|450|50"))
    End Sub

    ''' <summary>Unpaid report 1: paid and unpaid per patient with receipts and payments, unpaid only, filter, totals, export.</summary>
    <Test>
    Public Sub UnpaidGridSumsReceiptsAndPaymentsPerPatientFiltersAndExports()
        Dim pu As gp.Paidunpaid = Open(Of gp.Paidunpaid)(Function(m) m.PaidUnpaiToolStripMenuItem)
        pu.Button7.PerformClick()
        Ui.Pump()
        Dim grid As gp.FormUnpaidGrid = Ui.Open(Of gp.FormUnpaidGrid)()
        ' Button1 fills the grid with every patient's paid and unpaid.
        grid.Button1.PerformClick()
        Dim rows As List(Of String) = Lines(grid.DataGridView1)
        ' Bhavin received 400 and paid 300, leaving 100 unpaid. Between the name and the paid
        ' amount come two empty cells.
        Assert.That(rows, Has.Some.StartWith(Pid("Bhavin") & "|Bhavin " & g & "|||300|100"))
        Assert.That(rows, Has.Some.StartWith(Pid("Chetan") & "|Chetan " & g & "|||100|0"))
        ' The grid carries its own totals row, found by "Total" in FamilyName. Its paid value has
        ' to equal the sum of the paid cells of every row above it.
        Dim totals As DataGridViewRow = grid.DataGridView1.Rows.Cast(Of DataGridViewRow)().Last(Function(r) Convert.ToString(r.Cells("FamilyName").Value) = "Total")
        Dim paid As Double = grid.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Index < totals.Index).Sum(Function(r) Val(Convert.ToString(r.Cells("paid").Value)))
        Assert.That(Val(Convert.ToString(totals.Cells("paid").Value)), [Is].EqualTo(paid), "the totals row sums the rows")
        ' Button3 keeps only patients who still owe. Chetan paid all of his 100, so he drops out,
        ' while Bhavin's 100 unpaid keeps him in.
        grid.Button3.PerformClick()
        rows = Lines(grid.DataGridView1)
        Assert.That(rows, Has.Some.Contains("Bhavin " & g).And.None.Contains("Chetan " & g), "unpaid only")
        grid.ComboBox1.Text = "Chetan " & g
        ' The second box is emptied so that only the patient name narrows the list. Lines are then
        ' checked only among this run's rows.
        grid.ComboBox2.SelectedIndex = -1
        grid.ComboBox2.Text = ""
        grid.Button2.PerformClick()
        Assert.That(Lines(grid.DataGridView1).Where(Function(l) l.Contains(g)), [Is].EqualTo({Pid("Chetan") & "|Chetan " & g & "|||100|0"}))
        grid.Button4.PerformClick()
        ' The export is written to the working folder as comma-separated text, so Chetan's empty
        ' cells appear as ",,,".
        Assert.That(IO.File.ReadAllText("PaidUnpaid_Patient.xls"), Does.Contain("Chetan " & g & ",,,100,0"))
    End Sub

    ''' <summary>Unpaid report 1: Patient A/c and Family A/c open the accounts of the row picked by its header.</summary>
    <Test>
    Public Sub UnpaidGridOpensTheAccountsOfTheRowPickedByItsHeader()
        Dim pu As gp.Paidunpaid = Open(Of gp.Paidunpaid)(Function(m) m.PaidUnpaiToolStripMenuItem)
        pu.Button7.PerformClick()
        Ui.Pump()
        Dim unpaid As gp.FormUnpaidGrid = Ui.Open(Of gp.FormUnpaidGrid)()
        unpaid.Button1.PerformClick()
        Dim grid As DataGridView = unpaid.DataGridView1
        Dim row As Func(Of String, DataGridViewRow) = Function(n) grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells("PatientName").Value) = n & " " & g)
        ' Asha's row is made current first, so a screen that went by the current cell would open
        ' Asha's accounts. Clicking Dev's row header has to override that choice.
        grid.CurrentCell = row("Asha").Cells("PatientName")
        Dim dev As DataGridViewRow = row("Dev")
        ' Dev's row is scrolled to the top so its header is on screen. GetCellDisplayRectangle
        ' with column -1 gives the row header's rectangle.
        grid.FirstDisplayedScrollingRowIndex = dev.Index
        Dim header As Rectangle = grid.GetCellDisplayRectangle(-1, dev.Index, False)
        ' The click lands 5 pixels inside the header, at half its height.
        Ui.Click(grid, New Point(header.X + 5, header.Y + header.Height \ 2))
        unpaid.ButtonPA.PerformClick()
        unpaid.ButtonFA.PerformClick()
        Ui.Pump()
        Assert.That(Ui.Open(Of gp.Cashreceive)().txtpid.Text, [Is].EqualTo(Pid("Dev")))
        ' Dev belongs to family Shah, so the family account of the picked row is fid.
        Assert.That(Ui.Open(Of gp.familyaccount)().TXTFID.Text, [Is].EqualTo(fid))
    End Sub

    ''' <summary>Family account: the members' outstanding, a zero payment refused, the whole paid, printed; family unpaid list.</summary>
    <Test>
    Public Sub FamilyAccountReceivesThePaymentOfEachMemberAndRecordsIt()
        Dim pu As gp.Paidunpaid = Open(Of gp.Paidunpaid)(Function(m) m.PaidUnpaiToolStripMenuItem)
        pu.TXTFID.Text = fid
        pu.Button5.PerformClick()
        pu.grdpatientdetails.CurrentCell = pu.grdpatientdetails.Rows(0).Cells("ID")
        ' Button4 opens the family account of the current row. The search by family id lists the
        ' Shah members.
        pu.Button4.PerformClick()
        Ui.Pump()
        Dim fa As gp.familyaccount = Ui.Open(Of gp.familyaccount)()
        ' Dev owes 200 and Esha owes 0, since her 50 was paid, and both rows start with a paying
        ' amount of 0. EquivalentTo ignores the order of the rows.
        Assert.That(Lines(fa.DataGridView1), [Is].EquivalentTo({Pid("Dev") & "|Dev " & g & "|200|0", Pid("Esha") & "|Esha " & g & "|0|0"}))
        Assert.That(fa.txtunpaidamt.Text, [Is].EqualTo("200"))
        fa.Button2.PerformClick()
        Assert.That(Ui.Messages.Last(), Does.Contain("All values can not be zero"))
        ' Button1 copies each member's outstanding into the paying column, so the total paying
        ' amount becomes 200.
        fa.Button1.PerformClick()
        Assert.That(fa.txtpayingamt.Text, [Is].EqualTo("200"))
        Dim last As DataGridViewCell = fa.DataGridView1.Rows(1).Cells("paidamount")
        Dim paid As Object = last.Value
        ' A non-number in Esha's row makes the post fail. The count below then requires that no
        ' row for the family, Dev's included, is left behind.
        last.Value = "x"
        fa.Button2.PerformClick()
        Assert.That(Db.Scalar("select count(*) from paidunpaid where fid=@p0", fid), [Is].EqualTo(0), "a failed payment posts nothing")
        last.Value = paid
        fa.txtremarks.Text = "fam " & g
        fa.Button2.PerformClick()
        Ui.Pump()
        Assert.That(Db.Scalar("select sum(paid) from paidunpaid where fid=@p0", fid), [Is].EqualTo(200))
        ' Dev's row records his whole 200 as a negative unpaid, in the same way as a patient
        ' payment.
        Assert.That(Db.Scalar("select count(*) from paidunpaid where fid=@p0 and pid=@p1 and unpaid=-200", fid, Pid("Dev")), [Is].EqualTo(1))
        ' receivedamount is compared as a Decimal (200D), the type the column returns.
        Assert.That(Db.Scalar("select receivedamount from familyaccount where fid=@p0", fid), [Is].EqualTo(200D))
        Assert.That(fa.Button2.Enabled, [Is].False, "the same payment can't be posted twice")
        ' DataGridView2 lists the family's payments with a totals row whose third cell is the 200
        ' just received.
        Assert.That(Lines(fa.DataGridView2), Has.Some.StartWith("Total||200"))
        fa.Button4.PerformClick()
        Ui.Pump()
        ' The family receipt goes into tempreceipt row 1 as name and amount. StartsWith allows for
        ' decimals added by the cast.
        Assert.That(Db.Scalar("select patientname + '/' + cast(amount as varchar) from tempreceipt where id=1"), Does.StartWith("Shah " & g & "/200"))
        Assert.That(Ui.Open(Of gp.frmprint)().reporttext.Text, [Is].EqualTo("familyreceipt"))

        ' The unpaid grid is built directly as a child of the main window, not through its menu.
        Dim grid As New gp.FormUnpaidGrid With {.MdiParent = Global.My.MyProject.Forms.MDIMain}
        grid.Show()
        grid.ButtonFamilyUnpaidOnly.PerformClick()
        Ui.Pump()
        Dim fu As gp.FormFamilyUnpaidOnly = Ui.Open(Of gp.FormFamilyUnpaidOnly)()
        ' Shah's paid is Esha's 50 plus the 200 just received, making 250, and nothing is left
        ' unpaid.
        Assert.That(Lines(fu.DataGridView1), Has.Some.StartWith(fid & "|Shah " & g & "|250|0"))
        Dim rows As List(Of DataGridViewRow) = fu.DataGridView1.Rows.Cast(Of DataGridViewRow)().ToList()
        Dim totals As DataGridViewRow = rows.Find(Function(r) Convert.ToString(r.Cells("familyname").Value) = "Total")
        Assert.That(totals, [Is].Not.Null, "the totals get a row of their own")
        Assert.That(Val(Convert.ToString(totals.Cells("paid").Value)), [Is].EqualTo(rows.Where(Function(r) r.Index < totals.Index).Sum(Function(r) Val(Convert.ToString(r.Cells("paid").Value)))))
    End Sub

    ''' <summary>Receipt: new for a picked patient, saved, loaded again and changed, previewed, deleted.</summary>
    <Test>
    Public Sub ReceiptIsSavedEditedPrintedAndDeleted()
        Dim rc As gp.opdreceipt = Open(Of gp.opdreceipt)(Function(m) m.OPDReceiptToolStripMenuItem6)
        rc.btnsave.PerformClick()
        ' Saving before a patient and a doctor are chosen is refused.
        Assert.That(Ui.Messages.Last(), Does.Contain("Please select patient and doctor"))
        Ui.OnDialog(Of gp.frmoldpatient)(Sub(f)
                f.txtpatientname.Text = "Farah " & g
                f.ButtonSearch.PerformClick()
                f.btnok.PerformClick()
            End Sub)
        ' btnnew asks for the patient through frmoldpatient. The handler above searches for Farah
        ' and confirms, which fills txtpatientid.
        rc.btnnew.PerformClick()
        Ui.Pump()
        Assert.That(rc.txtpatientid.Text, [Is].EqualTo(Pid("Farah")))
        For Each line As String() In {New String() {"Consultation", "300"}, New String() {"Dressing", "200"}}
            rc.ComboBoxReceiptDescription.Text = line(0)
            rc.TextBoxReceiptAmount.Text = line(1)
            rc.ButtonAddReceipt.PerformClick()
        Next
        ' The two lines, 300 and 200, make the 500 total.
        Assert.That(rc.TextBoxTotalAmount.Text, [Is].EqualTo("500"))
        rc.cmbdoctor.Text = "Dr " & g
        rc.paymenttype.Text = "Partpayment"
        rc.txtpaid.Text = "100"
        ' With Partpayment and 100 paid, the unpaid becomes 500 - 100 = 400.
        Assert.That(rc.txtunpaid.Text, [Is].EqualTo("400"))
        rc.btnsave.PerformClick()
        Dim no As String = rc.TextBoxReceiptNo.Text
        Dim saved As DataTable = Db.Table("select description, amount, totalamount, paid, unpaid from receiptdetails where receiptno=@p0 and patientid=@p1 order by id", no, Pid("Farah"))
        ' Each saved line keeps its own amount but carries the receipt's total, paid and unpaid.
        ' Skip(1) drops the description, and Val then CInt turn "300.00" into "300".
        Assert.That(saved.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("/", r.ItemArray.Select(Function(v) CStr(CInt(Val(CStr(v))))).Skip(1))), [Is].EqualTo({"300/500/100/400", "200/500/100/400"}))

        Ui.OnDialog(Of gp.FormEditReceipt)(Sub(f)
                f.txtreceiptno.Text = no
                f.btnedit.PerformClick()
            End Sub)
        rc.clear()
        ' After clear, btnedit reloads the receipt by the number given in FormEditReceipt,
        ' bringing back both lines.
        rc.btnedit.PerformClick()
        Ui.Pump()
        Assert.That(rc.DataGridViewReceipt.Rows.Count, [Is].EqualTo(2))
        rc.txtpaid.Text = "500"
        rc.btnsave.PerformClick()
        Assert.That(Ui.Messages.Last(), Does.Contain("Updated"))
        ' Both lines take the new paid amount of 500, so their sum is 1000.
        Assert.That(Db.Scalar("select sum(paid) from receiptdetails where receiptno=@p0", no), [Is].EqualTo(1000D), "two lines, each with the receipt's paid amount")

        Ui.OnDialog(Of gp.FormPrintOPDReceipt)(Sub(f) f.Button2.PerformClick())
        rc.btnprint.PerformClick()
        Ui.Pump()
        Dim preview As gp.frmprint = Ui.Open(Of gp.frmprint)()
        ' Button2 of the print choice gives the "reca5" report, and visitid carries the receipt
        ' number rather than a visit.
        Assert.That(preview.reporttext.Text, [Is].EqualTo("reca5"))
        Assert.That(preview.visitid.Text, [Is].EqualTo(no))

        ' The delete asks first: it runs after the dialog handler returns, so the question is answered.
        Ui.OnDialog(Of gp.FormEditReceipt)(Sub(f)
                f.txtreceiptno.Text = no
                f.BeginInvoke(Sub()
                f.btndelete.PerformClick()
                ' Closing after the delete ends the edit dialog, so btndelete of the receipt
                ' screen can then clear itself.
                f.Close()
            End Sub)
            End Sub)
        rc.btndelete.PerformClick()
        Ui.Pump()
        Assert.That(Db.Scalar("select count(*) from receiptdetails where receiptno=@p0", no), [Is].EqualTo(0))
        Assert.That(rc.TextBoxReceiptNo.Text, [Is].Empty, "the screen showing it is emptied")
    End Sub

    ''' <summary>A receipt whose doctor is not in the doctor master is not saved, and not told saved.</summary>
    <Test>
    Public Sub ReceiptOfAnUnknownDoctorIsNotReportedSaved()
        Dim rc As gp.opdreceipt = Open(Of gp.opdreceipt)(Function(m) m.OPDReceiptToolStripMenuItem6)
        ' The patient and a receipt number 900 above the seeded ones are set directly, with no
        ' search dialog.
        rc.txtpatientid.Text = Pid("Gita") : rc.TextBoxReceiptNo.Text = CStr(firstReceipt + 900)
        rc.ComboBoxReceiptDescription.Text = "Consultation" : rc.TextBoxReceiptAmount.Text = "300"
        rc.ButtonAddReceipt.PerformClick()
        rc.cmbdoctor.Text = "Dr " & g & " Unknown"
        rc.btnsave.PerformClick()
        ' None of the save's messages may claim success for a doctor missing from doctmast.
        Assert.That(Ui.Messages, Has.None.Contains("Saved Successfully"))
    End Sub

    ''' <summary>Account hub: patient wise summary and details, family wise summary over a date range.</summary>
    <Test>
    Public Sub AccountPatientAndFamilySummariesTotalTheReceiptsOfTheRange()
        Dim hub As gp.Summary = Open(Of gp.Summary)(Function(m) m.AccountToolStripMenuItem)
        hub.cmbtype.Text = "Summary"
        hub.cmbsubtype.Text = "Patientwise"
        ' The range covers 15-06-2021, the date of every seeded receipt.
        hub.dtpp1.Value = New Date(2021, 6, 1)
        hub.dtpp2.Value = New Date(2021, 6, 30)
        hub.cmbpatient.Text = "Bhavin " & g
        hub.btnshow.PerformClick()
        Ui.Pump()
        Dim ps As gp.FormPatientAccountSummary = Ui.Open(Of gp.FormPatientAccountSummary)()
        ' Bhavin's summary row is numbered 1 and shows received 400, paid 300, unpaid 100.
        Assert.That(Lines(ps.dgvopdsummary), Has.Some.StartWith("1|" & Pid("Bhavin") & "|Bhavin " & g & "|400|300|100"))
        hub.cmbtype.Text = "Viewdetails"
        hub.btnshow.PerformClick()
        Ui.Pump()
        Dim pd As gp.FormPatientAccountDetails = Ui.Open(Of gp.FormPatientAccountDetails)()
        Dim rows As List(Of String) = Lines(pd.dgvopdsummary)
        ' Bhavin's receipt is firstReceipt + 1. The detail lines show two decimals, while the
        ' totals row shows whole numbers.
        Assert.That(rows, Has.Some.Contains(CStr(firstReceipt + 1) & "|400.00|300.00|100.00"))
        Assert.That(rows, Has.Some.Contains("|Total|400|300|100"), "the totals row")
        hub.cmbtype.Text = "Summary"
        hub.cmbsubtype.Text = "Familywise"
        hub.dtpf1.Value = New Date(2021, 6, 1)
        hub.dtpf2.Value = New Date(2021, 6, 30)
        hub.cmbfamilyname.Text = "Shah " & g
        hub.btnshow.PerformClick()
        Ui.Pump()
        Dim fs As gp.FormFamilysummary = Ui.Open(Of gp.FormFamilysummary)()
        ' Shah's receipts in the range are Dev's 200/0 and Esha's 50/50, giving 250 received, 50
        ' paid and 200 unpaid.
        Assert.That(Lines(fs.dgvopdsummary), Has.Some.StartWith("1|" & fid & "|Shah " & g & "|250|50|200"))
    End Sub

    ' ---- Job 8: medicine purchase and stock ----

    ''' <summary>
    ''' Main > Purchase Medicine: an invoice from a supplier with a medicine of the master and one
    ''' added by its "+", part paid in the payment entry; the supplier account, the six Summary >
    ''' Purchase reports of its dates (not an older invoice) and the current stock show it.
    ''' </summary>
    <Test>
    Public Sub PurchaseInvoiceIsPartPaidAndShowsInTheSupplierAccountPurchaseReportsAndStock()
        ' The capsule name is upper case, so later line filters match g.ToUpper() as well as g.
        Dim sup As String = "Sup " & g, syr As String = "Syr " & g, cap As String = "CAP " & g.ToUpper()
        Db.Exec("insert into compmast (name) values (@p0)", sup)
        Db.Exec("insert into medicinemast (name, medicinetype) values (@p0, 'SYP')", syr)
        Dim syrid As Object = Db.Scalar("select max(id) from medicinemast where name=@p0", syr)
        ' An older invoice of the same supplier, outside the range the reports are asked for.
        Db.Exec("insert into purchasebill (supplierid, supplier, invoiceno, invoicedate, totalitems, supplierperson, grossamount, sgst, cgst, igst, totalamount, remarks) values (0, @p0, @p1, '10-07-2019', 1, 'Ravi', 90, 0, 0, 0, 90, '')", sup, "I0" & g)
        Dim old As Object = Db.Scalar("select max(id) from purchasebill where invoiceno=@p0", "I0" & g)
        Db.Exec("insert into purchasemedicine (medid, medicinename, type, purchasedate, purchaseqnt, medmrp, pono, batch, purchaseid, purchaserate, expiry) values (@p0, @p1, 'SYP', '10-07-2019', 25, 12, @p2, 'B0', @p3, 10, 'E0')", syrid, syr, "I0" & g, old)
        Db.Exec("insert into purchasepayment (purchaseid, paidamount, paiddate, paymenttype) values (@p0, 90, '10-07-2019', 'Cash')", old)

        Dim main As gp.MDIMain = Global.My.MyProject.Forms.MDIMain
        Dim inv As gp.medicinepurchaseform = Open(Of gp.medicinepurchaseform)(Function(m) m.PurchaseMedicineToolStripMenuItem)
        Assert.That(inv.MdiParent, [Is].SameAs(main))
        inv.ButtonSave.PerformClick()
        Assert.That(Ui.Messages.Last(), Does.Contain("Please select the supplier"))
        Ui.OnDialog(Of gp.FormSupplierSearch)(Sub(f)
                f.txtcompanyname.Text = sup
                f.btnok.PerformClick()
            End Sub)
        inv.ButtonSupplier.PerformClick()
        Ui.Pump()
        Assert.That(inv.TextBoxSupplierName.Text, [Is].EqualTo(sup))
        ' After the dialog handler returns, so that the master's message is answered.
        Ui.OnDialog(Of gp.frmmedicinemaster)(Sub(f) f.BeginInvoke(Sub()
                Click(f, "pboxadd_Click")
                f.txtmedicinename.Text = cap
                f.cmbmedicinetype.Text = "CAP"
                Click(f, "pboxsave_Click")
                f.Close()
            End Sub))
        inv.ButtonNewMedicine.PerformClick()
        Ui.Pump()
        ' The medicine added through "+" must be offered by the invoice's medicine list once the
        ' master saves it.
        Assert.That(inv.cmbmedicine.Items, Has.Member(cap), "the medicine master's save refills the list")
        ' Syrup 25 at rate 10 gives 250 and capsule 10 at 5 gives 50, so the gross is 300.
        For Each line As String() In {New String() {syr, "B1", "E1" & g, "25", "10", "12"}, New String() {cap, "B2", "E2" & g, "10", "5", "8"}}
            inv.cmbmedicine.SelectedItem = line(0)
            inv.TextBoxBatch.Text = line(1)
            inv.TextBoxExpiry.Text = line(2)
            inv.TextBoxQty.Text = line(3)
            inv.TextBoxRate.Text = line(4)
            inv.TextBoxMRP.Text = line(5)
            inv.ButtonAdd.PerformClick()
        Next
        inv.TextBoxInvoiceNo.Text = "I1" & g
        inv.dtpinvoice.Value = New Date(2020, 7, 10)
        inv.TextBoxPerson.Text = "Ravi"
        inv.TextBoxSGST.Text = "10"
        inv.TextBoxCGST.Text = "10"
        ' SGST and CGST are added as amounts, not percentages: 300 + 10 + 10 = 320.
        Assert.That(inv.TextBoxTotalAmount.Text, [Is].EqualTo("320"))
        inv.ButtonSave.PerformClick()
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("Saved successfully"))

        inv.ButtonPayment.PerformClick()
        Ui.Pump()
        Dim pay As gp.FormPurchasePayment = Ui.Open(Of gp.FormPurchasePayment)()
        Assert.That(pay.MdiParent, [Is].SameAs(main))
        Ui.OnDialog(Of gp.FormEditPurchaseInvoice)(Sub(f)
                f.txtinvoice.Text = "I1" & g
                f.btnselect.PerformClick()
            End Sub)
        pay.ButtonSelect.PerformClick()
        Ui.Pump()
        ' The payment screen picks the invoice by number and shows its net with two decimals.
        Assert.That(pay.TextBoxTotalNetAmount.Text, [Is].EqualTo("320.00"))
        pay.TextBoxPaymentAmount.Text = "100"
        pay.PaymentDate.Value = New Date(2020, 7, 12)
        pay.ComboBoxPaymentMode.Text = "Cash"
        pay.ButtonSave.PerformClick()
        Assert.That(Ui.Messages.Last(), [Is].EqualTo("Saved successfully"))

        inv.ButtonAccount.PerformClick()
        Ui.Pump()
        Dim acc As gp.FormPurchaseAccount = Ui.Open(Of gp.FormPurchaseAccount)()
        Assert.That(acc.MdiParent, [Is].SameAs(main))
        Ui.OnDialog(Of gp.FormSupplierSearch)(Sub(f)
                f.txtcompanyname.Text = sup
                f.btnok.PerformClick()
            End Sub)
        acc.ButtonSupplierSelect.PerformClick()
        Ui.Pump()
        Dim from As New Date(2020, 7, 1), [to] As New Date(2020, 7, 31)
        acc.invoicedatefrom.Value = from : acc.invoicedateto.Value = [to]
        acc.Button1.PerformClick()
        ' The supplier account for July 2020 gives purchase 320, paid 100, difference 320 - 100 =
        ' 220.
        Assert.That({acc.TextBoxPurchaseAmount.Text, acc.TextBoxPaidAmount.Text, acc.TextBoxDifference.Text}, [Is].EqualTo({"320", "100", "220"}))
        ' The invoice row is supplier, number, date, 2 items, person, gross 300. The totals row
        ' reads gross 300, SGST 10, CGST 10, IGST 0, total 320.
        Assert.That(Lines(acc.DataGridViewInvoice), Has.Some.StartWith(sup & "|I1" & g & "|10-07-2020|2|Ravi|300").And.None.Contains("I0" & g).And.Some.Contains("|Total|300|10|10|0|320"))
        Assert.That(Lines(acc.DataGridViewPayment), Has.Some.StartWith(sup & "|I1" & g & "|10-07-2020|320.00|100.00|12-07-2020").And.Some.StartWith("||Total|320|100"))

        Dim bill As gp.FormPurchaseBillDetails = Open(Of gp.FormPurchaseBillDetails)(Function(m) m.PurchaseInvoiceDetailsToolStripMenuItem)
        bill.invoicedatefrom.Value = from : bill.invoicedateto.Value = [to]
        bill.ComboBoxCompany.Text = sup
        bill.Button1.PerformClick()
        Assert.That(Lines(bill.DataGridViewInvoice), Has.Some.StartWith(sup & "|I1" & g & "|10-07-2020|2|Ravi|300").And.None.Contains("I0" & g))
        Assert.That(Lines(bill.DataGridViewInvoice), Has.Some.EqualTo("||||Total|300|10|10|0|320|"))

        Dim paid As gp.FormPaymentPurchaseDetails = Open(Of gp.FormPaymentPurchaseDetails)(Function(m) m.PurchasePaymentDetailsToolStripMenuItem)
        paid.invoicedatefrom.Value = from : paid.invoicedateto.Value = [to]
        paid.ComboBoxCompany.Text = sup
        paid.Button1.PerformClick()
        Assert.That(paid.Label3.Text, [Is].EqualTo("Total Invoice : 320   Total Paid : 100"))

        Dim sm As gp.FormSupplierMedicineDetails = Open(Of gp.FormSupplierMedicineDetails)(Function(m) m.SupplierMedicineToolStripMenuItem)
        sm.invoicedatefrom.Value = from : sm.invoicedateto.Value = [to]
        sm.ComboBoxCompany.Text = sup
        sm.Button1.PerformClick()
        ' One line per purchased medicine: rate, quantity, MRP, batch and expiry, for the two July
        ' lines only.
        Assert.That(Lines(sm.DataGridView1).Where(Function(l) l.Contains(g) OrElse l.Contains(g.ToUpper())), [Is].EquivalentTo({
            sup & "|10-07-2020|" & syr & "|SYP|10.00|25|12.00|B1|E1" & g, sup & "|10-07-2020|" & cap & "|CAP|5.00|10|8.00|B2|E2" & g}))

        Dim med As gp.FormMedicinePurchaseDetails = Open(Of gp.FormMedicinePurchaseDetails)(Function(m) m.MedicineDetailToolStripMenuItem)
        Ui.OnDialog(Of gp.FormMedicineList)(Sub(f)
                f.txtmedicinename.Text = syr
                f.btnok.PerformClick()
            End Sub)
        med.Button2.PerformClick()
        Ui.Pump()
        med.invoicedatefrom.Value = from : med.invoicedateto.Value = [to]
        med.Button1.PerformClick()
        ' Only the July invoice's 25 syrups count, not the 25 of 2019.
        Assert.That(med.Label5.Text, [Is].EqualTo("Total Purchase Quantity : 25"))

        Dim exp As gp.FormExpireMedicines = Open(Of gp.FormExpireMedicines)(Function(m) m.ExpiryMedicineDetailsToolStripMenuItem)
        exp.TextBoxExpiry.Text = "E2" & g
        exp.Button1.PerformClick()
        ' The expiry text is unique to this run, so only the capsule line matches, and it is
        ' followed by a total quantity of 10.
        Assert.That(Lines(exp.DataGridView1), Has.Some.Contains("|B2|" & cap & "|").And.Some.Contains("|Total Quantity|10|"))

        Dim rpt As gp.purchasereport_medicine = Open(Of gp.purchasereport_medicine)(Function(m) m.PurchaseMedicineToolStripMenuItem1)
        rpt.cmbmedicine.Text = syr
        rpt.ComboBox1.Text = "VIEW3"
        rpt.dtpd1.Value = from : rpt.dtpd2.Value = [to]
        rpt.Button2.PerformClick()
        ' VIEW3 lists the syrup's purchases in the range: rate 10.00 times 25 gives 250, and the
        ' 2019 line is absent.
        Assert.That(Lines(rpt.dgvmedicine), Has.Some.EqualTo(syr & "|SYP|10-07-2020|10.00|25|250").And.None.Contains("2019"))
        Assert.That(rpt.LabelTotal.Text, [Is].EqualTo("Total : 250"))

        Dim stock As gp.currentstock = Open(Of gp.currentstock)(Function(m) m.CurrentStockToolStripMenuItem)
        Dim bought As String() = Report(stock.CrystalReportViewer1).Split({vbLf}, StringSplitOptions.None)
        ' The stock export is split into lines, and fields 0 and 3 are the name and the quantity.
        ' Stock is not limited by date, so the syrup counts 25 + 25 = 50 and the capsule 10.
        Assert.That(bought.Where(Function(l) l.StartsWith(syr & ",") OrElse l.StartsWith(cap & ",")).Select(Function(l) l.Split(","c)(0) & "/" & l.Split(","c)(3)), [Is].EquivalentTo({syr & "/50", cap & "/10"}))
        ' Over the whole test, the supplier prompt is the only message that does not start with
        ' "Saved".
        Assert.That(Ui.Messages.Where(Function(m) Not m.StartsWith("Saved")), [Is].EqualTo({"Please select the supplier, enter the invoice no and add the medicines"}))
    End Sub

    ''' <summary>Medicine patient bill: the medicine amounts of the range's visits and their total.</summary>
    <Test>
    Public Sub MedicinePatientBillListsTheRangesVisitsWithTheirTotal()
        ' A 2016 visit of Chetan with medicine amount 80, discount 5 and total 75.
        Db.Exec("insert into visitdetails (visitdate, visit, patientid, visittime, rxamount, rxdiscount, rxtotal) values ('03-02-2016', 'New', @p0, '09:00', 80, 5, 75)", Pid("Chetan"))
        Dim bill As gp.FormMedicineBillPatientwise = Open(Of gp.FormMedicineBillPatientwise)(Function(m) m.MedicinePatientBillToolStripMenuItem)
        bill.invoicedatefrom.Value = New Date(2016, 2, 1)
        bill.invoicedateto.Value = New Date(2016, 2, 29)
        bill.Button1.PerformClick()
        Dim rows As List(Of String) = Lines(bill.DataGridView1)
        ' Chetan's visit must appear once, with its amount, discount and total.
        Assert.That(rows.Where(Function(l) l.Contains("Chetan " & g)), Has.Exactly(1).Contains("|80|5|75"))
        Assert.That(rows.Last(), Does.Contain("|Total|"))
    End Sub

    ' ---- Job 10: expenses and dashboard ----

    ''' <summary>Expense management: the range's expenses, by category, totalled and exported.</summary>
    <Test>
    Public Sub ExpenseReportListsTheRangesExpensesByCategoryAndTotalsThem()
        Db.Exec("insert into categorymaster (category) values (@p0)", "Cat " & g)
        Db.Exec("insert into descriptionmaster (description, category) values (@p0, @p1)", "Pens " & g, "Cat " & g)
        Db.Exec("insert into descriptionmaster (description, category) values (@p0, 'Other')", "Milk " & g)
        ' Two expenses fall in May (120 and 30) and one in June (7), which the May range must
        ' exclude.
        For Each e As Object() In {New Object() {"04-05-2020", "Pens " & g, 120}, New Object() {"20-05-2020", "Milk " & g, 30}, New Object() {"01-06-2020", "Pens " & g, 7}}
            Db.Exec("insert into expense (expdate, particular, qnt, unit, amount, total) values (@p0, @p1, 1, 'no', @p2, @p2)", e(0), e(1), e(2))
        Next
        Dim f As gp.Expensereports = Nothing
        Ui.AsTheProgramDraws(Sub() f = Open(Of gp.Expensereports)(Function(m) m.ExpenseManagementToolStripMenuItem))
        f.dtpfrom.Value = New Date(2020, 5, 1)
        f.dtpto.Value = New Date(2020, 5, 31)
        f.cmbcategory.Text = "All"
        f.btnsearch.PerformClick()
        ' The third cell is the particular. "All" lists both May expenses whatever their category.
        Assert.That(Lines(f.DataGridView1).Where(Function(l) l.Contains(g)).Select(Function(l) l.Split("|"c)(2)), [Is].EquivalentTo({"Pens " & g, "Milk " & g}))
        ' The May total is 120 + 30 = 150.
        Assert.That(f.lblamount.Text, [Is].EqualTo("150"))
        Assert.That(Ui.Inked(f.lblamount), [Is].True, "the total is drawn")
        f.cmbcategory.Text = "Cat " & g
        f.cmbparticular.Text = ""
        f.btnsearch.PerformClick()
        ' Filtering by the new category keeps only Pens, followed by a line whose third cell is
        ' empty.
        Assert.That(Lines(f.DataGridView1).Select(Function(l) l.Split("|"c)(2)), [Is].EqualTo({"Pens " & g, ""}))
        Assert.That(f.lblamount.Text, [Is].EqualTo("120"))
        f.btnexport.PerformClick()
        Assert.That(IO.File.ReadAllText("ExpenseReports.xls"), Does.Contain("Pens " & g).And.Not.Contain("Milk " & g))
    End Sub

    ''' <summary>Dashboard: a receipt and a payment of today raise the month's tiles; the yearly collection chart.</summary>
    <Test>
    Public Sub DashboardTilesCountTodaysReceiptsAndTheChartShowsTheCollection()
        Dim d As gp.FormDashboard = Open(Of gp.FormDashboard)(Function(m) m.DashBoardToolStripMenuItem)
        d.ComboBoxPeriod.Text = "This Month"
        d.ButtonShow.PerformClick()
        ' The tiles are read before the inserts, so only the differences are checked and other
        ' data in the month doesn't matter.
        Dim before() As Integer = {CInt(Val(d.LabelReceipt.Text)), CInt(Val(d.LabelPaidCollection.Text)), CInt(Val(d.LabelOutStandingCollection.Text))}
        Dim today As String = Date.Today.ToString("dd-MM-yyyy")
        Db.Exec("insert into receiptdetails (receiptno, visitid, patientid, description, amount, totalamount, paid, unpaid, visitdate) values (@p0, 0, @p1, 'Fee', 90, 90, 60, 30, @p2)", firstReceipt + 50, Pid("Gita"), today)
        Db.Exec("insert into paidunpaid (paid, unpaid, pdate, pid, fid) values (25, -25, @p0, @p1, '')", today, Pid("Gita"))
        d.ButtonShow.PerformClick()
        ' The receipt tile rises by the 90 total and the paid tile by the receipt's 60. The
        ' outstanding tile rises by the 25 payment, not by the receipt's 30 unpaid.
        Assert.That({CInt(Val(d.LabelReceipt.Text)) - before(0), CInt(Val(d.LabelPaidCollection.Text)) - before(1), CInt(Val(d.LabelOutStandingCollection.Text)) - before(2)}, [Is].EqualTo({90, 60, 25}))
        d.ButtonPaidUnpaid.PerformClick()
        d.ComboBoxPeriod.Text = "Yearwise"
        d.ButtonShow.PerformClick()
        Assert.That(d.ChartRegistration.Series.Select(Function(s) s.Name), [Is].EqualTo({"Paid", "OutStandingPaid"}))
        Assert.That(d.Label2.Text, Does.StartWith("Total Collection Yearwise"))
    End Sub

    ''' <summary>Dashboard: the week's receipt total keeps the paise of each day's sum.</summary>
    <Test>
    Public Sub DashboardWeekReceiptTotalKeepsFractionalAmounts()
        Dim d As gp.FormDashboard = Open(Of gp.FormDashboard)(Function(m) m.DashBoardToolStripMenuItem)
        d.ButtonReceipt.PerformClick()
        d.ComboBoxPeriod.Text = "This Week"
        d.ButtonShow.PerformClick()
        ' The week's receipt total is read from the label's text, after its "Total Receipt "
        ' prefix.
        Dim before As Double = Val(d.Label2.Text.Replace("Total Receipt ", ""))
        For Each day As Date In {Date.Today, Date.Today.AddDays(-1)}
            ' Two receipts of 100.25, today and yesterday. Summing with the fractions kept gives
            ' 200.5, while dropping them from each day's sum would give 200.
            Db.Exec("insert into receiptdetails (receiptno, visitid, patientid, description, amount, totalamount, paid, unpaid, visitdate) values (-1, 0, 0, @p0, 100.25, 100.25, 100.25, 0, @p1)", "Dash " & g, day.ToString("dd-MM-yyyy"))
        Next
        d.ButtonShow.PerformClick()
        ' The receipts are removed before the assert, so a failure does not leave them in later
        ' dashboard totals.
        Db.Exec("delete from receiptdetails where description=@p0", "Dash " & g)
        Assert.That(Val(d.Label2.Text.Replace("Total Receipt ", "")) - before, [Is].EqualTo(200.5))
    End Sub

    ''' <summary>Unpaid report 1: a receipt without a paid amount keeps the receipts after it in the list.</summary>
    <Test>
    Public Sub UnpaidGridListsThePatientsAfterAReceiptWithoutPaidAmount()
        For Each name As String In {"Hari", "Indu"}
            Db.Exec("insert into patientmast (patientname, regdate, familyid, familyname, contactno, area, address, referenceid) values (@p0, '15-06-2010', '', '', '', '', '', '')", name & " " & g)
            ' Hari's receipt has a NULL paid and Indu's has 50 paid with 40 unpaid. Indu must
            ' still be listed, and the totals row still added.
            Db.Exec("insert into receiptdetails (receiptno, visitid, patientid, amount, totalamount, paid, unpaid, visitdate) values (0, 0, @p0, 90, 90, " & If(name = "Hari", "NULL", "50") & ", 40, '15-06-2010')", Pid(name))
        Next
        Dim pu As gp.Paidunpaid = Open(Of gp.Paidunpaid)(Function(m) m.PaidUnpaiToolStripMenuItem)
        pu.Button7.PerformClick()
        Ui.Pump()
        Dim grid As gp.FormUnpaidGrid = Ui.Open(Of gp.FormUnpaidGrid)()
        grid.Button1.PerformClick()
        Assert.That(Lines(grid.DataGridView1), Has.Some.StartWith(Pid("Indu") & "|Indu " & g & "|||50|40").And.Some.Contains("|Total|"))
    End Sub

    ''' <summary>Paid Unpaid: a name typed with two spaces, or with the family name too, still finds the patient.</summary>
    <Test>
    Public Sub PaidUnpaidFindsANameTypedWithTwoSpaces()
        Dim pu As gp.Paidunpaid = Open(Of gp.Paidunpaid)(Function(m) m.PaidUnpaiToolStripMenuItem)
        ' Asha is searched together with her family name, Iyer.
        pu.TXTPNAME.Text = "Asha " & g : pu.txtfamilyname.Text = "Iyer " & g
        pu.Button5.PerformClick()
        Assert.That(pu.grdpatientdetails.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("PatientName").Value)), [Is].EqualTo({"Asha " & g}), "with her family name")
        ' A double space between the name and the suffix must still find her.
        pu.TXTPNAME.Text = "Asha  " & g : pu.txtfamilyname.Text = ""
        pu.Button5.PerformClick()
        Assert.That(pu.grdpatientdetails.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("PatientName").Value)), [Is].EqualTo({"Asha " & g}))
    End Sub
End Class
