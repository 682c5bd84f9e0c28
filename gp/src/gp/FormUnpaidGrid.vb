' Builds a paid and unpaid report per patient and shows it in DataGridView1. Each refresh empties
' temppaidunpaid and fills it through inserttemp, first with receipt rows from patientreceipt and
' then with summed rows from paidunpaid. It then reads View_PaidUnpaid into the shared myds and
' copies it cell by cell into the grid, and total appends a totals row. The combo boxes filled on
' Load narrow a refresh to one patient or one family, while other buttons show every row or only
' rows with an unpaid amount, export the grid to Excel, or open account forms for the selected
' row. All SQL runs on objshelper.con, which Load and each refresh open when it is closed and
' which then stays open.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.IO

Namespace gp
Public Class FormUnpaidGrid
    ''' <summary>
    ''' Supplies the shared connection con used by every query here, and getdata, which returns a
    ''' single value from a query.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Holds the rows read from View_PaidUnpaid and is reused by every refresh, so each refresh
    ''' clears it before Fill; otherwise Fill would append the new rows to the old ones.
    ''' </summary>
    Dim myds As New DataSet
    Dim myda As New SqlDataAdapter
    Dim cashrece As New Cashreceipt
    Public whichrpt As String
    Public pid As String
    Dim id As String

    ''' <summary>
    ''' Disposing after close releases the form and its controls, so a closed instance cannot be
    ''' shown again.
    ''' </summary>
    Private Sub FormUnpaidGrid_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormUnpaidGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form, which then disposes itself in FormClosed.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormUnpaidGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            ' Both lists load after the connection is opened, and each swallows its own errors, so
            ' a failure in one still lets the other fill.
            Call fillcmb()
            Call fillcmb1()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Function fillcmb()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' Names come back in ascending order; a failing query is ignored and leaves the combo
            ' box without items.
            da = New SqlDataAdapter("select patientname from patientmast order by patientname asc", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            ' Binding to the table fills the list, and DisplayMember picks the column whose text
            ' is shown; Button2_Click later matches ComboBox1.Text back to patientmast by that
            ' name.
            ComboBox1.DataSource = ds.Tables(0)
            ComboBox1.DisplayMember = "patientname"
        Catch ex As Exception

        End Try
    End Function
    Function fillcmb1()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select name from Familymast order by name asc", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBox2.DataSource = ds.Tables(0)
            ComboBox2.DisplayMember = "name"
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Picks a branch by which combo box has text. Both empty lists every patient, only ComboBox1
    ''' filters by that patient's id, and only ComboBox2 filters by family id. When both have text
    ''' no branch matches and the grid keeps its current rows.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' A failure to open is ignored here; the first query below then fails, and the outer
            ' handler shows its message.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
        Catch ex As Exception

        End Try
        Try
            If ComboBox1.Text = "" And ComboBox2.Text = "" Then
                Dim cmd As New SqlCommand
                Dim st As String
                ' Emptying the table first makes each refresh rebuild it from scratch; only rows
                ' with an id above zero are removed.
                st = "delete from temppaidunpaid where id > 0"
                cmd = New SqlCommand(st, objshelper.con)
                cmd.ExecuteNonQuery()
                myds.Clear()
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select paid,unpaid,patientid from patientreceipt", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                Try
                    ' The Try wraps the whole loop, so a failing row would end it and the rows after
                    ' it would never be inserted; inserttemp keeps a NULL from failing.
                    For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        inserttemp(ds.Tables(0).Rows(i), "patientid")
                    Next i
                Catch ex As Exception

                End Try
                ' ds.Clear drops the earlier rows but keeps the table, so this Fill loads into
                ' that same table and adds a pid column to it; that is why the loop reads pid and
                ' not patientid.
                da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid group by pid", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                Try
                    For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                        inserttemp(ds.Tables(0).Rows(i), "pid")
                    Next i
                Catch ex As Exception

                End Try
                myds.Clear()
                ' The view is read only after both insert batches have run.
                myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
                myda.Fill(myds)
                ' Rows.Clear and Rows.Add throw on a data-bound grid, so the grid is unbound
                ' first; one row is then added per view row, so index i points at the row just
                ' added.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                For i As Integer = 0 To myds.Tables(0).Rows.Count - 1
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(i).Cells("patientid").Value = myds.Tables(0).Rows(i)("pid")
                    DataGridView1.Rows(i).Cells("patientname").Value = myds.Tables(0).Rows(i)("patientname")
                    DataGridView1.Rows(i).Cells("fid").Value = myds.Tables(0).Rows(i)("familyid")
                    DataGridView1.Rows(i).Cells("familyname").Value = myds.Tables(0).Rows(i)("familyname")
                    DataGridView1.Rows(i).Cells("paid").Value = myds.Tables(0).Rows(i)("paid")
                    DataGridView1.Rows(i).Cells("unpaid").Value = myds.Tables(0).Rows(i)("unpaid")
                Next
                ' Runs after the grid is filled, so the totals row comes last and is not summed
                ' into itself.
                total()
            ElseIf ComboBox1.Text <> "" And ComboBox2.Text = "" Then
                Dim pid As String
                ' Quotes in the name are doubled so the name stays inside the SQL string; the id
                ' found here is then joined into both filters below without quotes.
                pid = objshelper.getdata("select id from patientmast where patientname='" & Replace(ComboBox1.Text, "'", "''") & "'", "id", 0, 0)
                Dim cmd1 As New SqlCommand
                Dim st1 As String
                st1 = "delete from temppaidunpaid where id > 0"
                cmd1 = New SqlCommand(st1, objshelper.con)
                cmd1.ExecuteNonQuery()
                myds.Clear()
                Dim da1 As New SqlDataAdapter
                Dim ds1 As New DataSet
                ' receiptno is part of the distinct list, so two receipts with the same amounts,
                ' for example two with 500 paid and 0 unpaid, stay two rows and do not collapse
                ' into one.
                da1 = New SqlDataAdapter("select distinct paid,unpaid,patientid,receiptno from patientreceipt where patientid=" & pid, objshelper.con)
                ds1.Clear()
                da1.Fill(ds1)
                Try
                    For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                        inserttemp(ds1.Tables(0).Rows(i), "patientid")
                    Next i
                Catch ex As Exception

                End Try
                ' The filter and the grouping use the same id, so at most one summed row comes
                ' back for the chosen patient.
                da1 = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid where pid=" & pid & " group by pid", objshelper.con)
                ds1.Clear()
                da1.Fill(ds1)
                Try
                    For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                        inserttemp(ds1.Tables(0).Rows(i), "pid")
                    Next i
                Catch ex As Exception

                End Try
                myds.Clear()
                myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
                myda.Fill(myds)
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                For i As Integer = 0 To myds.Tables(0).Rows.Count - 1
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(i).Cells("patientid").Value = myds.Tables(0).Rows(i)("pid")
                    DataGridView1.Rows(i).Cells("patientname").Value = myds.Tables(0).Rows(i)("patientname")
                    DataGridView1.Rows(i).Cells("fid").Value = myds.Tables(0).Rows(i)("familyid")
                    DataGridView1.Rows(i).Cells("familyname").Value = myds.Tables(0).Rows(i)("familyname")
                    DataGridView1.Rows(i).Cells("paid").Value = myds.Tables(0).Rows(i)("paid")
                    DataGridView1.Rows(i).Cells("unpaid").Value = myds.Tables(0).Rows(i)("unpaid")
                Next
                total()
            ElseIf ComboBox1.Text = "" And ComboBox2.Text <> "" Then
                Dim fid As String
                Dim pid As String
                ' Looks up the family id in patientmast by familyname, with quotes doubled as for
                ' the patient name.
                fid = objshelper.getdata("select Familyid from patientmast where familyname='" & Replace(ComboBox2.Text, "'", "''") & "'", "Familyid", 0, 0)
                pid = objshelper.getdata("select id from patientmast where patientname='" & Replace(ComboBox1.Text, "'", "''") & "'", "id", 0, 0)
                Dim cmd1 As New SqlCommand
                Dim st1 As String
                st1 = "delete from temppaidunpaid where id > 0"
                cmd1 = New SqlCommand(st1, objshelper.con)
                cmd1.ExecuteNonQuery()
                myds.Clear()
                Dim da1 As New SqlDataAdapter
                Dim ds1 As New DataSet
                ' Unlike the patient branch, Familyid is compared here as quoted text.
                da1 = New SqlDataAdapter("select distinct paid,unpaid,patientid,receiptno from patientreceipt where Familyid='" & fid & "'", objshelper.con)
                ds1.Clear()
                da1.Fill(ds1)
                Try
                    For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                        inserttemp(ds1.Tables(0).Rows(i), "patientid")
                    Next i
                Catch ex As Exception

                End Try
                ' Grouping by pid returns one summed row for each patient of the family.
                da1 = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid where fid='" & fid & "' group by pid", objshelper.con)
                ds1.Clear()
                da1.Fill(ds1)
                Try
                    For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                        inserttemp(ds1.Tables(0).Rows(i), "pid")
                    Next i
                Catch ex As Exception

                End Try
                myds.Clear()
                myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
                myda.Fill(myds)
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                For i As Integer = 0 To myds.Tables(0).Rows.Count - 1
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(i).Cells("patientid").Value = myds.Tables(0).Rows(i)("pid")
                    DataGridView1.Rows(i).Cells("patientname").Value = myds.Tables(0).Rows(i)("patientname")
                    DataGridView1.Rows(i).Cells("fid").Value = myds.Tables(0).Rows(i)("familyid")
                    DataGridView1.Rows(i).Cells("familyname").Value = myds.Tables(0).Rows(i)("familyname")
                    DataGridView1.Rows(i).Cells("paid").Value = myds.Tables(0).Rows(i)("paid")
                    DataGridView1.Rows(i).Cells("unpaid").Value = myds.Tables(0).Rows(i)("unpaid")
                Next
                total()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the full list without any filter, whatever the combo boxes hold; the steps match
    ''' the no-filter branch of Button2_Click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
        Catch ex As Exception

        End Try
        Try
            Dim cmd As New SqlCommand
            Dim st As String
            st = "delete from temppaidunpaid where id > 0"
            cmd = New SqlCommand(st, objshelper.con)
            cmd.ExecuteNonQuery()
            myds.Clear()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select paid,unpaid,patientid from patientreceipt", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            Try
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    inserttemp(ds.Tables(0).Rows(i), "patientid")
                Next i
            Catch ex As Exception

            End Try
            da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid group by pid", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            Try
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    inserttemp(ds.Tables(0).Rows(i), "pid")
                Next i
            Catch ex As Exception

            End Try
            myds.Clear()
            myda = New SqlDataAdapter("Select * from View_PaidUnpaid", objshelper.con)
            myda.Fill(myds)
            DataGridView1.DataSource = Nothing
            DataGridView1.Rows.Clear()
            For i As Integer = 0 To myds.Tables(0).Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Cells("patientid").Value = myds.Tables(0).Rows(i)("pid")
                DataGridView1.Rows(i).Cells("patientname").Value = myds.Tables(0).Rows(i)("patientname")
                DataGridView1.Rows(i).Cells("fid").Value = myds.Tables(0).Rows(i)("familyid")
                DataGridView1.Rows(i).Cells("familyname").Value = myds.Tables(0).Rows(i)("familyname")
                DataGridView1.Rows(i).Cells("paid").Value = myds.Tables(0).Rows(i)("paid")
                DataGridView1.Rows(i).Cells("unpaid").Value = myds.Tables(0).Rows(i)("unpaid")
            Next
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds temppaidunpaid the same way as Button1_Click; only the final read of the view
    ''' differs.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
        Catch ex As Exception

        End Try

        Try
            Dim cmd As New SqlCommand
            Dim st As String
            st = "delete from temppaidunpaid where id > 0"
            cmd = New SqlCommand(st, objshelper.con)
            cmd.ExecuteNonQuery()
            myds.Clear()
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select paid,unpaid,patientid from patientreceipt", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            Try
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    inserttemp(ds.Tables(0).Rows(i), "patientid")
                Next i
            Catch ex As Exception

            End Try
            da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid group by pid", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            Try
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    inserttemp(ds.Tables(0).Rows(i), "pid")
                Next i
            Catch ex As Exception

            End Try
            myds.Clear()
            ' Only rows with an unpaid amount above zero reach the grid, so the totals cover those
            ' rows alone; a patient with 0 unpaid appears in neither.
            myda = New SqlDataAdapter("Select * from View_PaidUnpaid where unpaid > 0", objshelper.con)
            myda.Fill(myds)
            DataGridView1.DataSource = Nothing
            DataGridView1.Rows.Clear()
            For i As Integer = 0 To myds.Tables(0).Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Cells("patientid").Value = myds.Tables(0).Rows(i)("pid")
                DataGridView1.Rows(i).Cells("patientname").Value = myds.Tables(0).Rows(i)("patientname")
                DataGridView1.Rows(i).Cells("fid").Value = myds.Tables(0).Rows(i)("familyid")
                DataGridView1.Rows(i).Cells("familyname").Value = myds.Tables(0).Rows(i)("familyname")
                DataGridView1.Rows(i).Cells("paid").Value = myds.Tables(0).Rows(i)("paid")
                DataGridView1.Rows(i).Cells("unpaid").Value = myds.Tables(0).Rows(i)("unpaid")
            Next
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Adds one row to temppaidunpaid. The values go in as parameters, so a NULL amount or id is
    ''' stored as NULL instead of making the statement fail.
    ''' </summary>
    Sub inserttemp(ByVal row As DataRow, ByVal pidcolumn As String)
        ' Uses the shared connection, so the caller must open it first. No value is given for the
        ' id column, so its value comes from the table itself.
        Dim cmd As New SqlCommand("INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)", objshelper.con)
        cmd.Parameters.AddWithValue("@paid", row("paid"))
        cmd.Parameters.AddWithValue("@unpaid", row("unpaid"))
        ' The id column is chosen by name because the two batches carry it under different names:
        ' patientid in receipt rows and pid in summed rows.
        cmd.Parameters.AddWithValue("@pid", row(pidcolumn))
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Sums the paid and unpaid cells of every grid row and appends one row labelled Total; for
    ''' example, paid cells of 100, 50.5 and an empty one give 150.5.
    ''' </summary>
    Sub total()
        Try
            ' The sums are Double, so fractional amounts returned by Val are kept.
            Dim total1 As Double = 0
            Dim total2 As Double = 0
            Dim j As Integer
            ' Rows.Count is read before the totals row is added, so that row is never part of its
            ' own sum.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' Val turns an empty or non-numeric cell into 0, so blank cells add nothing; a NULL
                ' sum from the view becomes empty text first, as Val refuses DBNull.
                total1 = total1 + Val(Convert.ToString(DataGridView1.Rows(i).Cells("paid").Value))
                total2 = total2 + Val(Convert.ToString(DataGridView1.Rows(i).Cells("unpaid").Value))
            Next i
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            j = Me.DataGridView1.Rows.Add()
            Me.DataGridView1.Rows(j).Cells("FamilyName").Value = "Total"
            Me.DataGridView1.Rows(j).Cells("Paid").Value = total1
            Me.DataGridView1.Rows(j).Cells("UnPaid").Value = total2
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every grid row, including the totals row, into a DataTable whose column names are the
    ''' header texts, then writes it cell by cell into a new Excel workbook. A failure is shown and
    ''' the hidden Excel is quit.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Declared outside the Try so the catch can quit Excel; it stays Nothing when the failure
        ' comes before Excel is started.
        Dim xssapp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' A grid with no columns or no rows exports nothing.
            If DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As System.Data.DataSet
            ds = New DataSet()
            ds.Tables.Add()
            For i As Integer = 0 To DataGridView1.ColumnCount - 1
                ' Two columns with the same header text would make Add throw, which ends the
                ' export through the catch.
                ds.Tables(0).Columns.Add(DataGridView1.Columns(i).HeaderText)
            Next
            Dim newRow As DataRow
            For i As Integer = 0 To DataGridView1.RowCount - 1
                newRow = ds.Tables(0).NewRow()
                For j As Integer = 0 To DataGridView1.Columns.Count - 1
                    ' Cells are copied by position, so the table keeps the grid's column order.
                    newRow(j) = DataGridView1.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(newRow)
            Next i
            xssapp = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim xsswb As Microsoft.Office.Interop.Excel.Workbook = xssapp.Workbooks.Add
            Dim xsswh As Microsoft.Office.Interop.Excel.Worksheet = xsswb.ActiveSheet

            Dim dt As DataTable = ds.Tables(0)
            Dim col As Integer = 0, row As Integer = 0
            For Each dc As DataColumn In dt.Columns
                col += 1
                ' Sheet row 1 holds the column names.
                xssapp.Cells(1, col) = dc.ColumnName
            Next
            For Each dr As DataRow In dt.Rows
                row += 1
                col = 0
                For Each dc As DataColumn In dt.Columns
                    col += 1
                    ' Data starts at sheet row 2: the first table row has row = 1 and goes to
                    ' sheet row 2, the tenth goes to row 11.
                    xssapp.Cells(row + 1, col) = dr(dc.ColumnName)
                Next
            Next

            ' Runs after every cell is written, so the widths fit the final contents.
            xsswh.Columns.AutoFit()

            Dim MyFileName As String
            ' The name is joined to Excel's default folder, so File.Exists, File.Delete and
            ' SaveAs all refer to the same file.
            MyFileName = Path.Combine(xssapp.DefaultFilePath, "PaidUnpaid_Patient.xls")

            Dim Exists As Boolean = False
            Try

                ' OpenWrite creates the file when it is absent, so the check below finds a file
                ' either way and deletes it before SaveAs. If another program holds the file,
                ' Delete throws, and the outer handler shows the message and quits Excel.
                Dim outStream As FileStream = File.OpenWrite(MyFileName)
                outStream.Close()
            Catch ex As Exception
                Exists = False
            End Try
            If System.IO.File.Exists(MyFileName) = True Then
                System.IO.File.Delete(MyFileName)
            End If
            xsswb.SaveAs(MyFileName)
            ' The saved file is opened again before Excel is made visible, so the user sees the
            ' workbook as written to disk.
            xssapp.Workbooks.Open(MyFileName)
            xssapp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            If xssapp IsNot Nothing Then
                Try
                    ' Alerts are turned off so Quit does not stop on a prompt about the unsaved
                    ' workbook.
                    xssapp.DisplayAlerts = False
                    xssapp.Quit()
                    ' Drops this form's reference to the Excel COM object after Quit.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xssapp)
                Catch ex2 As Exception

                End Try
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Opens the patient account screen as an MDI child for the selected row. SelectedRows is
    ''' non-zero only when a whole row is selected, and the values are read from that row (Mono
    ''' leaves CurrentRow where it was when a row is picked by its header).
    ''' </summary>
    Private Sub ButtonPA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPA.Click
        Try
            If DataGridView1.SelectedRows.Count > 0 Then
                Dim f_op7 As New Cashreceive()
                f_op7.MdiParent = MDIMain
                f_op7.Dock = DockStyle.Fill
                ' The totals row has no patientid value, so choosing that row leaves the id box
                ' empty.
                f_op7.txtpid.Text = DataGridView1.SelectedRows(0).Cells("patientid").Value
                f_op7.txtpname.Text = DataGridView1.SelectedRows(0).Cells("Patientname").Value
                f_op7.Show()
            End If
        Catch ex As Exception
            MsgBox("Please select patient")
        End Try
    End Sub

    Private Sub ButtonFA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFA.Click
        Try
            ' And does not short-circuit, so ToString runs even when no row is selected. No
            ' selected row or an empty familyname cell throws and shows "Please select family".
            If DataGridView1.SelectedRows.Count > 0 And DataGridView1.SelectedRows(0).Cells("familyname").Value.ToString <> "" Then
                Dim fa As New FamilyAccount
                fa.MdiParent = MDIMain
                fa.Dock = DockStyle.Fill
                ' fid holds the familyid that the last refresh copied from View_PaidUnpaid.
                fa.TXTFID.Text = DataGridView1.SelectedRows(0).Cells("fid").Value
                fa.txtfamilyname.Text = DataGridView1.SelectedRows(0).Cells("familyname").Value
                fa.Show()
            Else
                MsgBox("No family account of the selected patient")
            End If
        Catch ex As Exception
            MsgBox("Please select family")
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonFamilyUnpaidOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFamilyUnpaidOnly.Click
        Try
            ' Each click makes a new form and shows it as an MDI child filling MDIMain's client
            ' area.
            Dim f = New FormFamilyUnpaidOnly
            f.MdiParent = MDIMain
            f.Dock = DockStyle.Fill
            f.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
