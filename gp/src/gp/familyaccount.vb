' Shows one family's unpaid amounts per patient, records a payment against them and lists the
' family's payment history. On Load the shared connection is opened, loadunpaid rebuilds
' temppaidunpaid and fills the first grid from View_PaidUnpaid, and then loadfamilyaccount fills
' the second grid from familyaccount. Editing paid cells, or Button1 filling them all, keeps
' txtpayingamt equal to the column sum. Button2 validates the grid and writes per-patient
' paidunpaid rows plus one familyaccount row in a single transaction, then reloads the history.
' Button4 stages values into tempreceipt for a print form, and Button5 copies the history grid
' into an Excel workbook.
Imports gp.vellenix.Data
Imports System.Drawing.Printing
Imports System.IO

Namespace gp
Public Class familyaccount
    ''' <summary>
    ''' Every query in the form runs on objshelper.con, which Load opens and Button2 reopens if it
    ''' has been closed.
    ''' </summary>
    Dim objshelper As New SqlHelper
    ''' <summary>
    ''' Holds the View_PaidUnpaid rows that loadunpaid copies into the first grid.
    ''' </summary>
    Dim myds As New DataSet
    Dim myda As New SqlClient.SqlDataAdapter
    Dim cashrece As New Cashreceipt
    Public whichrpt As String
    Public pid As String
    Dim id As String

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disposes the form once it has closed; any error from Dispose is ignored.
    ''' </summary>
    Private Sub familyaccount_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the unpaid list in three stages on the open connection: temppaidunpaid is emptied and
    ''' refilled from patientreceipt for the family id in TXTFID, per-pid sums from paidunpaid are
    ''' appended, and View_PaidUnpaid is then read by family name into the grid. It must run after
    ''' the connection is opened and after TXTFID and the family rows exist.
    ''' </summary>
    Sub loadunpaid()
        Try
            Dim cmd As New SqlClient.SqlCommand
            Dim strsql As String
            ' Every row with an id above zero is removed, so each call starts the temp table from
            ' scratch.
            strsql = "delete from temppaidunpaid where id > 0"
            cmd = New SqlClient.SqlCommand(strsql, objshelper.con)
            cmd.ExecuteNonQuery()
            myds.Clear()
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("select paid,unpaid,patientid,familyname from patientreceipt where familyid=@familyid", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@familyid", TXTFID.Text)
            ds.Clear()
            da.Fill(ds)
            Try
                ' A failed insert stops the rest of this loop only; the method goes on to the
                ' aggregate step.
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    strsql = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                    cmd = New SqlClient.SqlCommand(strsql, objshelper.con)
                    cmd.Parameters.AddWithValue("@paid", ds.Tables(0).Rows(i)("paid"))
                    cmd.Parameters.AddWithValue("@unpaid", ds.Tables(0).Rows(i)("unpaid"))
                    cmd.Parameters.AddWithValue("@pid", ds.Tables(0).Rows(i)("patientid"))
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Dim da1 As New SqlClient.SqlDataAdapter
            Dim ds1 As New DataSet
            ' The grouping has no family filter, so sums for every pid are appended. Button2
            ' stores each payment with unpaid equal to minus paid, so a patient with one 200
            ' payment yields paid 200 and unpaid -200 here.
            da1 = New SqlClient.SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid group by pid", objshelper.con)
            ds1.Clear()
            da1.Fill(ds1)
            Try
                For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                    strsql = "INSERT INTO temppaidunpaid ([paid],[unpaid],[pid])VALUES(@paid,@unpaid,@pid)"
                    cmd = New SqlClient.SqlCommand(strsql, objshelper.con)
                    cmd.Parameters.AddWithValue("@paid", ds1.Tables(0).Rows(i)("paid"))
                    cmd.Parameters.AddWithValue("@unpaid", ds1.Tables(0).Rows(i)("unpaid"))
                    cmd.Parameters.AddWithValue("@pid", ds1.Tables(0).Rows(i)("pid"))
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            myds.Clear()
            myda = New SqlClient.SqlDataAdapter("Select * from View_PaidUnpaid where familyname=@familyname", objshelper.con)
            ' The family name comes from the first receipt row. With no receipt rows for the
            ' family id, Rows(0) throws, the outer catch shows the message and the grid stays
            ' unfilled.
            myda.SelectCommand.Parameters.AddWithValue("@familyname", ds.Tables(0).Rows(0)("familyname"))
            myda.Fill(myds)

            Dim iTotal As Integer
            ' Rows are addressed by the loop index, which matches the appended rows only while the
            ' grid starts empty.
            For i As Integer = 0 To myds.Tables(0).Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Cells("patientid").Value = myds.Tables(0).Rows(i)("pid").ToString
                DataGridView1.Rows(i).Cells("patientname").Value = myds.Tables(0).Rows(i)("patientname").ToString
                DataGridView1.Rows(i).Cells("unpaidamount").Value = myds.Tables(0).Rows(i)("unpaid").ToString
                ' Paid starts at 0 for every patient, so an untouched grid is rejected by
                ' Button2's all-zero check.
                DataGridView1.Rows(i).Cells("paidamount").Value = 0
            Next

            iTotal = 0
            If (DataGridView1.Rows.Count > 0) Then
                For i_row As Integer = 0 To (DataGridView1.Rows.Count - 1)
                    ' Cell values are strings converted implicitly, so "150" and "250" give 400. A
                    ' non-numeric value throws into the outer catch.
                    iTotal += DataGridView1.Rows(i_row).Cells("unpaidamount").Value
                Next
                txtunpaidamt.Text = iTotal

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The connection must be open before either load runs. loadunpaid runs first, so the unpaid
    ''' total exists before the history is shown.
    ''' </summary>
    Private Sub familyaccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If

            loadunpaid()
            loadfamilyaccount()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pays every patient in full by copying each unpaid amount into its paid cell. Each assignment
    ''' also raises CellValueChanged, which recomputes the same total. Errors are swallowed, leaving
    ''' the grid partly filled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim iTotal As Integer
            iTotal = 0
            If (DataGridView1.Rows.Count > 0) Then
                For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
                    DataGridView1.Rows(i).Cells("paidamount").Value = DataGridView1.Rows(i).Cells("unpaidamount").Value
                    iTotal += DataGridView1.Rows(i).Cells("paidamount").Value
                Next
                txtpayingamt.Text = iTotal
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes txtpayingamt from every paid cell after any cell edit. A cell that will not
    ''' convert to a number throws, the error is ignored, and the previous total stays in the box.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Try
            Dim iTotal As Integer

            iTotal = 0
            If (DataGridView1.Rows.Count > 0) Then
                For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
                    iTotal += DataGridView1.Rows(i).Cells("paidamount").Value
                Next
                txtpayingamt.Text = iTotal
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fills the history grid from familyaccount in insertion order and adds a balance per row. For
    ''' example, outstanding 1000 and received 400 give a balance of 600. A final "Total" row sums
    ''' only the received column. Button2 calls this again after a payment.
    ''' </summary>
    Public Sub loadfamilyaccount()
        Try
            Dim adp As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            adp = New SqlClient.SqlDataAdapter("select paymentdate,outstandingamount,receivedamount from familyaccount where fid=@fid order by id asc ", objshelper.con)
            adp.SelectCommand.Parameters.AddWithValue("@fid", TXTFID.Text)
            ds.Clear()
            adp.Fill(ds)
            ' With no rows for the family, the grid is not cleared, so whatever it held before
            ' stays visible.
            If ds.Tables(0).Rows.Count > 0 Then
                DataGridView2.Rows.Clear()

                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    DataGridView2.Rows.Add()
                    DataGridView2.Rows(i).Cells("paymentdate").Value = ds.Tables(0).Rows(i)("paymentdate")
                    DataGridView2.Rows(i).Cells("outstandingamount").Value = ds.Tables(0).Rows(i)("outstandingamount")
                    DataGridView2.Rows(i).Cells("receivedamount").Value = ds.Tables(0).Rows(i)("receivedamount")
                    DataGridView2.Rows(i).Cells("balance").Value = Val(ds.Tables(0).Rows(i)("outstandingamount")) - Val(ds.Tables(0).Rows(i)("receivedamount"))
                Next
                Dim Srow As Integer = 0
                Dim reamount As Integer = 0
                ' The sum is taken before the Total row is added, so that row is not counted. Val
                ' turns empty cells into 0, so received values of 400 and 300 give 700.
                For row As Integer = 0 To (DataGridView2.Rows.Count - 1)
                    reamount += Val(DataGridView2.Rows(row).Cells("receivedamount").Value)
                Next
                ' Rows.Count before the Add is the index of the row being added.
                Srow = DataGridView2.Rows.Count
                DataGridView2.Rows.Add()
                DataGridView2.Rows(Srow).Cells("paymentdate").Value = "Total"
                DataGridView2.Rows(Srow).Cells("receivedamount").Value = reamount
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the paid column, asks for confirmation, then writes the payment. Any failure after
    ''' BeginTransaction rolls back every insert made so far.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim tran As SqlClient.SqlTransaction = Nothing
        Try
            Dim ierror As Integer = 0
            Dim iZero As Integer = 0
            If DataGridView1.Rows.Count > 0 Then
                Try
                    For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
                        ' A paid cell equal to Nothing marks the grid as having a blank. Errors
                        ' during the scan are ignored.
                        If DataGridView1.Rows(i).Cells("paidamount").Value = (Nothing) Then
                            ierror = 1
                        End If
                    Next
                Catch ex As Exception

                End Try

                Try
                    For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
                        ' Only cells whose text is exactly "0" count. With three rows paid 0, 0
                        ' and 0, iZero is 3, which equals the row count, so the first message is
                        ' shown.
                        If DataGridView1.Rows(i).Cells("paidamount").Value.ToString = "0" Then
                            iZero += 1
                        End If
                    Next
                Catch ex As Exception

                End Try

                ' The all-zero check runs before the blank check, so a grid with both problems
                ' reports the zeros.
                If iZero = DataGridView1.Rows.Count Then
                    MsgBox("All values can not be zero, Please enter amount", MsgBoxStyle.Information)
                ElseIf ierror = 1 Then
                    MsgBox("Cash paying amount can not be blanked", MsgBoxStyle.Information)
                ElseIf MsgBox("Do you want to receive payment?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If objshelper.con.State = ConnectionState.Closed Then
                        objshelper.con.Open()
                    End If
                    tran = objshelper.con.BeginTransaction()

                    ' A row is written for every patient, including rows whose paid amount is 0.
                    ' All inserts share one transaction, so an error partway through rolls back
                    ' the earlier rows.
                    For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
                        Dim cmd As New SqlClient.SqlCommand
                        Dim strsql As String = "insert into paidunpaid (paid,unpaid,pdate,pid,remarks,fid) values(@paid,@unpaid,@pdate,@pid,@remarks,@fid)"
                        cmd = New SqlClient.SqlCommand(strsql, objshelper.con)
                        cmd.Transaction = tran
                        cmd.Parameters.AddWithValue("@paid", DataGridView1.Rows(i).Cells("paidamount").Value)
                        ' Unpaid is stored as minus paid, so paying 250 records unpaid -250. CInt
                        ' on non-numeric text throws, which rolls back the whole payment.
                        cmd.Parameters.AddWithValue("@unpaid", CInt(DataGridView1.Rows(i).Cells("paidamount").Value) * -1)
                        ' Dates are stored as dd-MM-yyyy text; the familyaccount row below uses
                        ' the same format.
                        cmd.Parameters.AddWithValue("@pdate", pdate.Value.ToString("dd-MM-yyyy"))
                        cmd.Parameters.AddWithValue("@pid", DataGridView1.Rows(i).Cells("patientid").Value)
                        cmd.Parameters.AddWithValue("@remarks", txtremarks.Text)
                        cmd.Parameters.AddWithValue("@fid", TXTFID.Text)
                        cmd.ExecuteNonQuery()
                    Next
                    Dim _cmd As New SqlClient.SqlCommand
                    Dim _strsql As String = "insert into familyaccount([fid],[paymentdate],[outstandingamount],[receivedamount]) values (@fid,@paymentdate,@outstandingamount,@receivedamount)"
                    _cmd = New SqlClient.SqlCommand(_strsql, objshelper.con)
                    _cmd.Transaction = tran
                    _cmd.Parameters.AddWithValue("@fid", TXTFID.Text)
                    _cmd.Parameters.AddWithValue("@paymentdate", pdate.Value.ToString("dd-MM-yyyy"))
                    ' Both amounts are taken from the text boxes, so they are the totals as they
                    ' stood when the button was clicked.
                    _cmd.Parameters.AddWithValue("@outstandingamount", txtunpaidamt.Text)
                    _cmd.Parameters.AddWithValue("@receivedamount", txtpayingamt.Text)
                    _cmd.ExecuteNonQuery()
                    tran.Commit()
                    ' Clearing tran after Commit keeps the catch block from rolling back a
                    ' committed transaction.
                    tran = Nothing

                    loadfamilyaccount()
                    ' Button2 stays disabled after a successful save, so the same grid cannot be
                    ' posted twice from this form instance.
                    Me.Button2.Enabled = False

                    MsgBox("Payment received successfully", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            ' Rollback runs only when a transaction was started and is still attached to a
            ' connection.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then
                tran.Rollback()
            End If
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites the tempreceipt row with id 1 with the family name, date, paying total and
    ''' remarks, blanking todate and payment. It then opens frmprint as an MDI child with reporttext
    ''' set to "familyreceipt". Each click replaces the row's previous contents.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Dim cmd As SqlClient.SqlCommand
            Dim strsql As String
            strsql = "update tempreceipt set patientname=@patientname, fromdate=@fromdate, todate='', amount=@amount, diagnosis=@diagnosis, payment='' where id=1"
            cmd = New SqlClient.SqlCommand(strsql, objshelper.con)
            cmd.Parameters.AddWithValue("@patientname", txtfamilyname.Text)
            cmd.Parameters.AddWithValue("@fromdate", pdate.Text)
            cmd.Parameters.AddWithValue("@amount", txtpayingamt.Text)
            cmd.Parameters.AddWithValue("@diagnosis", txtremarks.Text)
            cmd.ExecuteNonQuery()
            Dim frm As New frmprint
            frm.MdiParent = MDIMain
            frm.Dock = DockStyle.Fill
            frm.reporttext.Text = "familyreceipt"
            frm.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Exports the history grid, including its Total row, to Excel. The grid is copied into a
    ''' DataTable whose column names are the header texts, written to a new workbook with headers on
    ''' row 1, then saved and shown.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim excel_app As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            If (DataGridView2.Columns.Count = 0) Or (DataGridView2.Rows.Count = 0) Then
                Exit Sub
            End If

            Dim ds_actvity As DataSet = New DataSet
            ds_actvity.Tables.Add()

            For i_col As Int32 = 0 To (DataGridView2.ColumnCount - 1)
                ' Two columns with the same header text would make Columns.Add throw, which ends
                ' the export in the catch.
                ds_actvity.Tables(0).Columns.Add(DataGridView2.Columns(i_col).HeaderText)
            Next

            For i_row As Int32 = 0 To (DataGridView2.RowCount - 1)
                Dim dr As DataRow = ds_actvity.Tables(0).NewRow()

                For i_col As Int32 = 0 To (DataGridView2.Columns.Count - 1)
                    dr(i_col) = DataGridView2.Rows(i_row).Cells(i_col).Value
                Next

                ds_actvity.Tables(0).Rows.Add(dr)
            Next

            excel_app = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim excel_book As Microsoft.Office.Interop.Excel.Workbook = excel_app.Workbooks.Add
            Dim excel_sheet As Microsoft.Office.Interop.Excel.Worksheet = excel_book.ActiveSheet
            Dim dt As DataTable = ds_actvity.Tables(0)

            Dim iCell As Int32 = 0
            Dim iRow As Int32 = 0

            Dim ca As DataColumn
            Dim ro As DataRow

            For Each ca In dt.Columns
                iCell += 1
                ' Excel cells are 1-based, so iCell is incremented before each write.
                excel_app.Cells(1, iCell) = ca.ColumnName
            Next

            For Each ro In dt.Rows
                iRow += 1
                iCell = 0
                For Each ca In dt.Columns
                    iCell += 1
                    ' Data rows start at Excel row 2, below the headers.
                    excel_app.Cells(iRow + 1, iCell) = ro(ca.ColumnName)
                Next
            Next

            excel_sheet.Columns.AutoFit()

            ' Column A gets a day-month-year display format, matching the dd-MM-yyyy text used
            ' when payments are saved.
            excel_sheet.Range("A:A").NumberFormat = "DD-MM-YYYY"

            ' The file always has the same name in Excel's default folder, so each export replaces
            ' the last one.
            Dim filename As String = Path.Combine(excel_app.DefaultFilePath, "Family_Account.xls")

            Dim opened As Boolean = False
            Try
                Dim stream As FileStream = File.OpenWrite(filename)
                stream.Close()
            Catch
                opened = False
            End Try

            ' An existing file is deleted first so that SaveAs writes a new file over the same
            ' name in Excel's default folder.
            If File.Exists(filename) Then
                ' If another program holds the file open, Delete throws, and the catch shows the
                ' message and shuts down the hidden Excel instance.
                File.Delete(filename)
            End If
            excel_book.SaveAs(filename)

            ' The saved file is reopened and Excel is made visible for the user.
            excel_app.Workbooks.Open(filename)
            excel_app.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Excel is quit and released only while it is still hidden, which means the
                ' failure happened before the workbook was shown. A visible instance is left open.
                If excel_app IsNot Nothing AndAlso Not excel_app.Visible Then
                    excel_app.DisplayAlerts = False
                    excel_app.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excel_app)
                End If
            Catch
            End Try
        End Try
    End Sub
End Class
End Namespace
