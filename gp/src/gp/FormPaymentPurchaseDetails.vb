' Lists supplier payments on purchase invoices within an invoice-date range, optionally for one
' supplier, totals them and can export the grid to Excel. Load opens the shared connection, fills
' the supplier list and sets both pickers to today. Button1 queries the payment view with the
' pickers' text as parameters, copies the rows into the grid, then appends a totals row and a
' summary label. The export copies the grid, totals row included, into a DataTable and writes it
' cell by cell to a new workbook, which is saved in Excel's default folder and shown to the user.
Namespace gp
Public Class FormPaymentPurchaseDetails

    ''' <summary>
    ''' One connection, held in con, serves both queries: Load opens it and nothing here closes it.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub



    Private Sub FormPaymentPurchaseDetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormPaymentPurchaseDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Keys pressed inside child controls reach this only when the form's KeyPreview is on.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormPaymentPurchaseDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only a closed connection is opened, so reopening the form reuses a connection that
            ' is already open.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Call companydata()
            ' Value, not Text: Mono's picker reads only a date in its own format, and a date's text here carries the time.
            invoicedatefrom.Value = DateTime.Now
            invoicedateto.Value = DateTime.Now
            ' The grid stays empty until Button1 runs a search.
            DataGridViewPayment.Rows.Clear()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Puts "ALL" at index 0 and then the CompMast names in ascending order; Button1 treats "ALL"
    ''' or an empty box as no supplier filter.
    ''' </summary>
    Sub companydata()
        Try
            Dim cmd As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            cmd = New SqlClient.SqlDataAdapter("Select Name from CompMast order by Name ASC", objsqlhelper.con)
            ds.Clear()
            cmd.Fill(ds)
            ComboBoxCompany.Items.Clear()
            ComboBoxCompany.Items.Add("ALL")
            For i = 0 To ds.Tables(0).Rows.Count - 1

                ComboBoxCompany.Items.Add(ds.Tables(0).Rows(i).Item("Name"))
            Next
            cmd.Dispose()
            ds.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim cmd As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            DataGridViewPayment.Rows.Clear()
            ' The ElseIf condition is the exact opposite of this one, so exactly one query runs
            ' and ds gets a table unless Fill throws.
            If ComboBoxCompany.Text = "" Or ComboBoxCompany.Text = "ALL" Then
                ' Both sides are converted with style 105, day-month-year, so the pickers' Text
                ' must be in that form. Between is inclusive, so setting from and to on the same
                ' day matches that day's invoices.
                cmd = New SqlClient.SqlDataAdapter("SELECT supplierid,supplier,invoiceno,invoicedate,totalamount,paidamount,paiddate,paidnotes,paymenttype,receivedby,paymentno from ViewPurchaseInvoicePaymentDetails where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) order by paymentno desc", objsqlhelper.con)
                cmd.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Text)
                ds.Clear()
                cmd.Fill(ds)
            ElseIf ComboBoxCompany.Text <> "" And ComboBoxCompany.Text <> "ALL" Then
                cmd = New SqlClient.SqlDataAdapter("SELECT supplierid,supplier,invoiceno,invoicedate,totalamount,paidamount,paiddate,paidnotes,paymenttype,receivedby,paymentno from ViewPurchaseInvoicePaymentDetails where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) and supplier=@supplier order by paymentno desc", objsqlhelper.con)
                cmd.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Text)
                cmd.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Text)
                ' The supplier is matched by exact name, and text typed into the box counts as
                ' well as a picked item.
                cmd.SelectCommand.Parameters.AddWithValue("@supplier", ComboBoxCompany.Text)
                ds.Clear()
                cmd.Fill(ds)
            End If
            ' Rows were cleared at the start, so the row just added sits at index i.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                DataGridViewPayment.Rows.Add()
                DataGridViewPayment.Rows(i).Cells("supplier1").Value = ds.Tables(0).Rows(i).Item("supplier")
                DataGridViewPayment.Rows(i).Cells("invoiceno1").Value = ds.Tables(0).Rows(i).Item("invoiceno")
                DataGridViewPayment.Rows(i).Cells("invoicedate1").Value = ds.Tables(0).Rows(i).Item("invoicedate")
                DataGridViewPayment.Rows(i).Cells("totalamount1").Value = ds.Tables(0).Rows(i).Item("totalamount")
                DataGridViewPayment.Rows(i).Cells("paidamount").Value = ds.Tables(0).Rows(i).Item("paidamount")
                DataGridViewPayment.Rows(i).Cells("paiddate").Value = ds.Tables(0).Rows(i).Item("paiddate")
                DataGridViewPayment.Rows(i).Cells("paymentnotes").Value = ds.Tables(0).Rows(i).Item("paidnotes")
                DataGridViewPayment.Rows(i).Cells("paymenttype").Value = ds.Tables(0).Rows(i).Item("paymenttype")
                DataGridViewPayment.Rows(i).Cells("receivedby").Value = ds.Tables(0).Rows(i).Item("receivedby")
                DataGridViewPayment.Rows(i).Cells("paymentno").Value = ds.Tables(0).Rows(i).Item("paymentno")
            Next
            Dim totalinvoice As Double = 0.0
            Dim totalpaid As Double = 0.0
            ' Val turns an empty cell into 0, so rows without an amount add nothing. For example,
            ' 1200 and 800 in totalamount1 give totalinvoice 2000.
            For i = 0 To DataGridViewPayment.Rows.Count - 1
                totalinvoice = totalinvoice + Val(DataGridViewPayment.Rows(i).Cells("totalamount1").Value)
                totalpaid = totalpaid + Val(DataGridViewPayment.Rows(i).Cells("paidamount").Value)
                
            Next
            Dim Rowcount As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            Rowcount = DataGridViewPayment.Rows.Add()
            DataGridViewPayment.Rows(Rowcount).Cells("invoicedate1").Value = "Total"
            DataGridViewPayment.Rows(Rowcount).Cells("totalamount1").Value = totalinvoice
            DataGridViewPayment.Rows(Rowcount).Cells("paidamount").Value = totalpaid

            ' The totals use Double's default formatting, so the label shows no fixed number of
            ' decimals.
            Label3.Text = "Total Invoice : " & totalinvoice & "   Total Paid : " & totalpaid
            

            cmd.Dispose()
            ds.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonExport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport1.Click
        Dim Excel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' After any search the grid holds at least the totals row, so this exit mostly applies
            ' before the first search.
            If DataGridViewPayment.Columns.Count = 0 Or DataGridViewPayment.Rows.Count = 0 Then Exit Sub
            Dim dt As New DataSet
            Dim dr As DataRow
            dt.Tables.Add()
            For i = 0 To DataGridViewPayment.ColumnCount - 1
                ' Columns are named by header text, so two grid columns with the same header make
                ' Columns.Add throw.
                dt.Tables(0).Columns.Add(DataGridViewPayment.Columns(i).HeaderText)
            Next
            For Row = 0 To DataGridViewPayment.RowCount - 1
                dr = dt.Tables(0).NewRow
                For col = 0 To DataGridViewPayment.Columns.Count - 1
                    ' Values are copied by position, so DataTable column i matches grid column i.
                    dr(col) = DataGridViewPayment.Rows(Row).Cells(col).Value
                Next
                dt.Tables(0).Rows.Add(dr)
            Next

            Excel = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim WBook As Microsoft.Office.Interop.Excel.Workbook
            Dim WSheet As Microsoft.Office.Interop.Excel.Worksheet

            WBook = Excel.Workbooks.Add
            WSheet = WBook.ActiveSheet()
            Dim datatable As DataTable
            Dim column As DataColumn
            Dim row1 As DataRow
            datatable = dt.Tables(0)
            Dim colindex As Integer = 0
            Dim rowindex As Integer = 0

            For Each column In datatable.Columns
                colindex = colindex + 1
                ' Excel cells start at 1, and row 1 holds the headers.
                Excel.Cells(1, colindex) = column.ColumnName
            Next
            For Each row1 In datatable.Rows
                rowindex = rowindex + 1
                colindex = 0
                For Each column In datatable.Columns
                    colindex = colindex + 1
                    ' Data starts one row below the headers: the first DataRow goes to sheet row
                    ' 2.
                    Excel.Cells(rowindex + 1, colindex) = row1(column.ColumnName)
                Next
            Next
            WSheet.Columns.AutoFit()

            ' Shows sheet columns C and F, the third and sixth grid columns, as day-month-year.
            WSheet.Range("C:C").NumberFormat = "DD-MM-YYYY"
            WSheet.Range("F:F").NumberFormat = "DD-MM-YYYY"
            Dim strFile As String = System.IO.Path.Combine(Excel.DefaultFilePath, "PurchasePaymentDetails.xls")
            Dim blnFileOpen As Boolean = False
            Try
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(strFile)
                fileTemp.Close()
            Catch ex As Exception
                blnFileOpen = False
            End Try
            ' The old file is removed first so SaveAs does not stop to ask about overwriting. The
            ' name is built on Excel's default folder, where SaveAs puts it.
            If System.IO.File.Exists(strFile) Then System.IO.File.Delete(strFile)

            ' SaveAs picks the format from the Excel instance's defaults and the .xls extension.
            WBook.SaveAs(strFile)
            Excel.Workbooks.Open(strFile)
            ' Once visible, the workbook belongs to the user, and the catch below uses this flag
            ' to decide whether to close Excel.
            Excel.Visible() = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Only an instance the user has never seen is quit and released. Alerts are turned
                ' off first so Quit does not stop to ask about unsaved changes.
                If Excel IsNot Nothing AndAlso Not Excel.Visible Then
                    Excel.DisplayAlerts = False
                    Excel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(Excel)
                End If
            Catch
            End Try
        End Try
    End Sub
End Class
End Namespace
