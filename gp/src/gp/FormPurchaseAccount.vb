' Shows one supplier's purchase invoices and payments for a date range, totals them, and exports
' either grid to an Excel workbook. Button1_Click runs two parameterized queries over the shared
' objsqlhelper connection, fills DataGridViewInvoice and DataGridViewPayment, appends a "Total"
' row to each and writes the purchase, paid and difference text boxes. The two export handlers
' read whatever those grids hold at that moment, total rows included. They copy the grid into a
' DataTable, write it cell by cell into a new Excel workbook, save it under Excel's default folder
' and leave Excel open. An export does nothing until the grid has rows, so loading comes first.
Imports System.Data.SqlClient
Namespace gp
Public Class FormPurchaseAccount
    ''' <summary>
    ''' Supplies the connection (con) that both queries in Button1_Click use.
    ''' </summary>
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck
    ''' <summary>
    ''' The shared FormSupplierSearch gets which set to "account" before the modal ShowDialog, so
    ''' the assignment must come first. Any error is swallowed, so a failure here shows nothing.
    ''' </summary>
    Private Sub ButtonSupplierSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSupplierSelect.Click
        Try
            FormSupplierSearch.which = "account"
            FormSupplierSearch.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Disposing once closed releases the form's controls; a later use of this instance would meet
    ''' disposed controls.
    ''' </summary>
    Private Sub FormPurchaseAccount_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form. Keys pressed inside child controls reach this handler only when the
    ''' form's KeyPreview is on.
    ''' </summary>
    Private Sub FormPurchaseAccount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If e.KeyCode = Keys.Escape Then

                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads both grids and their totals from the date text boxes and LabelSupplierid. Each click
    ''' starts over, because both grids are cleared before any row is added.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try


            Dim totalamount As Double
            Dim da As New SqlDataAdapter()
            Dim ds As New DataSet()
            Dim grossamount As Double, sgst As Double, cgst As Double, igst As Double, paidamount As Double
            Dim i As Integer, total As Double, tot1 As Double, total1 As Double, totalpaid As Double
            ' Style 105 in CONVERT reads day-month-year with dashes, so the stored invoicedate and
            ' both text boxes must use that form; any other text makes the query fail and the
            ' Catch shows the message. BETWEEN includes both end dates.
            da = New SqlDataAdapter("SELECT id,supplierid,supplier,invoiceno,invoicedate,totalitems,supplierperson,grossamount,sgst,cgst,igst,totalamount,remarks from purchasebill where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) and supplierid=@supplierid order by id desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Text)
            da.SelectCommand.Parameters.AddWithValue("@supplierid", LabelSupplierid.Text)
            ds.Clear()
            da.Fill(ds)
            ' Clearing both grids here drops the previous load and its total rows, so repeated
            ' clicks do not stack rows.
            DataGridViewInvoice.Rows.Clear()
            DataGridViewPayment.Rows.Clear()
            ' The grid was just emptied, so Rows(i) is the row added in the same pass and matches
            ' table row i.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                DataGridViewInvoice.Rows.Add()
                DataGridViewInvoice.Rows(i).Cells("supplier").Value = ds.Tables(0).Rows(i).Item("supplier")
                DataGridViewInvoice.Rows(i).Cells("invoiceno").Value = ds.Tables(0).Rows(i).Item("invoiceno")
                DataGridViewInvoice.Rows(i).Cells("invoicedate").Value = ds.Tables(0).Rows(i).Item("invoicedate")
                DataGridViewInvoice.Rows(i).Cells("totalitems").Value = ds.Tables(0).Rows(i).Item("totalitems")
                DataGridViewInvoice.Rows(i).Cells("supplierperson").Value = ds.Tables(0).Rows(i).Item("supplierperson")
                DataGridViewInvoice.Rows(i).Cells("grossamount").Value = ds.Tables(0).Rows(i).Item("grossamount")
                DataGridViewInvoice.Rows(i).Cells("sgst").Value = ds.Tables(0).Rows(i).Item("sgst")
                DataGridViewInvoice.Rows(i).Cells("cgst").Value = ds.Tables(0).Rows(i).Item("cgst")
                DataGridViewInvoice.Rows(i).Cells("igst").Value = ds.Tables(0).Rows(i).Item("igst")
                DataGridViewInvoice.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i).Item("totalamount")
                DataGridViewInvoice.Rows(i).Cells("remarks").Value = ds.Tables(0).Rows(i).Item("remarks")
            Next
            ' Payments are filtered on the invoice's date, not on paiddate, so a payment made
            ' after the range still appears for an invoice inside it.
            da = New SqlDataAdapter("SELECT supplierid,supplier,invoiceno,invoicedate,totalamount,paidamount,paiddate,paidnotes,paymenttype,receivedby,paymentno from ViewPurchaseInvoicePaymentDetails where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) and supplierid=@supplierid order by paymentno desc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Text)
            da.SelectCommand.Parameters.AddWithValue("@supplierid", LabelSupplierid.Text)
            ' Clear removes rows but keeps the first query's columns. Fill then adds this query's
            ' new columns to the same table, so Tables(0) holds only payment rows, with the
            ' invoice-only columns left as DBNull.
            ds.Clear()
            da.Fill(ds)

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
            ' Despite their names, tot1 sums sgst, paidamount sums cgst and total sums igst in the
            ' loop below.
            grossamount = 0
            total1 = 0
            tot1 = 0
            paidamount = 0
            total = 0

            ' Val turns each cell into a Double, an empty cell counting as 0. For example, gross
            ' amounts 1000 and 250.5 give grossamount 1250.5.
            For i = 0 To DataGridViewInvoice.Rows.Count - 1
                grossamount = grossamount + Val(DataGridViewInvoice.Rows(i).Cells("grossamount").Value)
                tot1 = tot1 + Val(DataGridViewInvoice.Rows(i).Cells("sgst").Value)
                paidamount = paidamount + Val(DataGridViewInvoice.Rows(i).Cells("cgst").Value)
                total = total + Val(DataGridViewInvoice.Rows(i).Cells("igst").Value)
                total1 = total1 + Val(DataGridViewInvoice.Rows(i).Cells("totalamount").Value)
            Next i
            
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of
            ' their own, added after the summing loop so they are never added into themselves.
            i = 0
            ' Rows.Add returns the index of the row it created, which is then used to fill that
            ' row.
            i = DataGridViewInvoice.Rows.Add()
            DataGridViewInvoice.Rows(i).Cells("supplierperson").Value = "Total"

            DataGridViewInvoice.Rows(i).Cells("grossamount").Value = grossamount
            DataGridViewInvoice.Rows(i).Cells("sgst").Value = tot1
            DataGridViewInvoice.Rows(i).Cells("cgst").Value = paidamount
            DataGridViewInvoice.Rows(i).Cells("igst").Value = total
            DataGridViewInvoice.Rows(i).Cells("totalamount").Value = total1
            ' The grand invoice total goes to the text box through implicit conversion to text.
            TextBoxPurchaseAmount.Text = total1

            total1 = 0
            paidamount = 0
            ' The payment totals reuse total1 and paidamount after resetting them, so the invoice
            ' totals above are already written out and are not lost.
            For i = 0 To DataGridViewPayment.Rows.Count - 1
                total1 = total1 + Val(DataGridViewPayment.Rows(i).Cells("totalamount1").Value)
                paidamount = paidamount + Val(DataGridViewPayment.Rows(i).Cells("paidamount").Value)
            Next i
            i = 0
            i = DataGridViewPayment.Rows.Add()
            DataGridViewPayment.Rows(i).Cells("invoicedate1").Value = "Total"
            DataGridViewPayment.Rows(i).Cells("totalamount1").Value = total1
            DataGridViewPayment.Rows(i).Cells("paidamount").Value = paidamount
            TextBoxPaidAmount.Text = paidamount
            ' The difference is the summed totalamount1 of the payment grid minus the paid sum,
            ' not TextBoxPurchaseAmount. Math.Round with no digits rounds to a whole number,
            ' halves going to even: 1000 − 999.5 = 0.5 shows 0, and 2.5 shows 2.
            TextBoxDifference.Text = Math.Round(total1 - paidamount)

        Catch ex As Exception
            ' A failure partway leaves the grids as far as they were filled, with no total rows.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Exports the invoice grid as shown, with the total row that Button1_Click appended as the
    ''' last data row.
    ''' </summary>
    Private Sub ButtonExport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport1.Click
        Dim ExcelApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            If DataGridViewInvoice.Columns.Count = 0 Or DataGridViewInvoice.Rows.Count = 0 Then
                Exit Sub
            End If

            ''''''''''''''''''''''''''''''''''''''
            'getting a dataset from the datagrid
            ''''''''''''''''''''''''''''''''''''''
            Dim ds As New DataSet()

            'set a new table on the dataset
            ds.Tables.Add()

            Dim col As Integer = 0
            'add the columns at the datagridview to the dataset table.

            For col = 0 To DataGridViewInvoice.ColumnCount - 1
                ' The DataTable columns take the grid header texts as names. Two equal headers
                ' make Columns.Add throw, which ends up in the outer Catch.
                ds.Tables(0).Columns.Add(DataGridViewInvoice.Columns.Item(col).HeaderText)
            Next col

            Dim row As Integer = 0
            Dim iColCount As Integer = 0
            Dim r As DataRow
            'add the rows at the datagridview ot the dataset table.
            For row = 0 To DataGridViewInvoice.RowCount - 1
                r = ds.Tables(0).NewRow
                For iColCount = 0 To DataGridViewInvoice.Columns.Count - 1
                    ' Columns added by name alone hold strings, so each cell value is stored as
                    ' text.
                    r(iColCount) = DataGridViewInvoice.Rows(row).Cells(iColCount).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next

            ExcelApp = New Microsoft.Office.Interop.Excel.Application

            '''''''''''''''''''''''''''''''
            'getting workbook from tables
            '''''''''''''''''''''''''''''''
            Dim ExcelWkBk As Microsoft.Office.Interop.Excel.Workbook = ExcelApp.Workbooks.Add
            Dim ExcelWkSht As Microsoft.Office.Interop.Excel.Worksheet = ExcelWkBk.ActiveSheet
            Dim ExcelRange As Microsoft.Office.Interop.Excel.Range

            'refer only and only the first table at the dataset
            Dim dt As DataTable = ds.Tables(0)

            Dim iColIndex As Integer = 0
            Dim iRowIndex As Integer = 0

            'get the columns names from the datatable
            For Each dc As DataColumn In dt.Columns
                iColIndex += 1
                ' ExcelApp.Cells addresses the active sheet, the new workbook's first sheet; Excel
                ' indexes from 1, and row 1 holds the headers.
                ExcelApp.Cells(1, iColIndex) = dc.ColumnName
            Next

            'getting the data at the datatable
            For Each dr As DataRow In dt.Rows
                iRowIndex += 1
                iColIndex = 0

                For Each dc As DataColumn In dt.Columns
                    iColIndex += 1
                    ' Data starts at row 2: the first DataRow has iRowIndex 1 and so is written to
                    ' row 2.
                    ExcelApp.Cells(iRowIndex + 1, iColIndex) = dr(dc.ColumnName)
                Next
            Next
            ' AutoFit runs after every cell is written, so the widths fit the final content.
            ExcelWkSht.Columns.AutoFit()

            ' Formatting Col
            ExcelWkSht.Range("C:C").NumberFormat = "DD-MM-YYYY"
          
            ''export to the excel file
            Dim filename As String = System.IO.Path.Combine(ExcelApp.DefaultFilePath, "CompanyPurchaseInvoiceDetails.xls")


            Dim rFile As Boolean = False
            Try
                Dim FF As System.IO.FileStream
                ' Opening for write and closing at once probes the file. Any exception is caught
                ' and execution goes on, so a locked file then fails at Delete and the outer Catch
                ' reports it.
                FF = System.IO.File.OpenWrite(filename)
                FF.Close()
            Catch ex As Exception
                rFile = False
            End Try
            'Delete if the file Exists 
            If System.IO.File.Exists(filename) Then
                ' This removes an earlier export in Excel's default folder, where SaveAs puts it.
                System.IO.File.Delete(filename)
            End If
            ' SaveAs writes the new workbook to the path that was just cleared, and Workbooks.Open
            ' then opens the saved file in the same Excel instance.
            ExcelWkBk.SaveAs(filename)
            'open the xls file

            ExcelApp.Workbooks.Open(filename)
            ' Excel is left running and visible for the user. A failure shows its message and
            ' quits an Excel not yet shown.
            ExcelApp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                If ExcelApp IsNot Nothing AndAlso Not ExcelApp.Visible Then
                    ' Turning alerts off keeps Quit from asking to save the unsaved workbook, so
                    ' the cleanup does not block on a prompt.
                    ExcelApp.DisplayAlerts = False
                    ExcelApp.Quit()
                    ' Releasing the COM object drops this runtime's reference to Excel. Errors
                    ' during cleanup are ignored, so the user sees only the first message.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(ExcelApp)
                End If
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as ButtonExport1_Click, applied to the payment grid with its own file name and
    ''' two date columns.
    ''' </summary>
    Private Sub ButtonExport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport2.Click
        Dim ExcelApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            If DataGridViewPayment.Columns.Count = 0 Or DataGridViewPayment.Rows.Count = 0 Then
                Exit Sub
            End If

            ''''''''''''''''''''''''''''''''''''''
            'getting a dataset from the datagrid
            ''''''''''''''''''''''''''''''''''''''
            Dim ds As New DataSet()

            'set a new table on the dataset
            ds.Tables.Add()

            Dim col As Integer = 0
            'add the columns at the datagridview to the dataset table.

            For col = 0 To DataGridViewPayment.ColumnCount - 1
                ' As in the invoice export, equal header texts would make Columns.Add throw.
                ds.Tables(0).Columns.Add(DataGridViewPayment.Columns.Item(col).HeaderText)
            Next col

            Dim row As Integer = 0
            Dim iColCount As Integer = 0
            Dim r As DataRow
            'add the rows at the datagridview ot the dataset table.
            For row = 0 To DataGridViewPayment.RowCount - 1
                r = ds.Tables(0).NewRow
                For iColCount = 0 To DataGridViewPayment.Columns.Count - 1
                    r(iColCount) = DataGridViewPayment.Rows(row).Cells(iColCount).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next

            ExcelApp = New Microsoft.Office.Interop.Excel.Application

            '''''''''''''''''''''''''''''''
            'getting workbook from tables
            '''''''''''''''''''''''''''''''
            Dim ExcelWkBk As Microsoft.Office.Interop.Excel.Workbook = ExcelApp.Workbooks.Add
            Dim ExcelWkSht As Microsoft.Office.Interop.Excel.Worksheet = ExcelWkBk.ActiveSheet
            Dim ExcelRange As Microsoft.Office.Interop.Excel.Range

            'refer only and only the first table at the dataset
            Dim dt As DataTable = ds.Tables(0)

            Dim iColIndex As Integer = 0
            Dim iRowIndex As Integer = 0

            'get the columns names from the datatable
            For Each dc As DataColumn In dt.Columns
                iColIndex += 1
                ' Headers go to row 1 of the active sheet, and the data rows below start at row 2.
                ExcelApp.Cells(1, iColIndex) = dc.ColumnName
            Next

            'getting the data at the datatable
            For Each dr As DataRow In dt.Rows
                iRowIndex += 1
                iColIndex = 0

                For Each dc As DataColumn In dt.Columns
                    iColIndex += 1
                    ExcelApp.Cells(iRowIndex + 1, iColIndex) = dr(dc.ColumnName)
                Next
            Next
            ExcelWkSht.Columns.AutoFit()

            ' Formatting Col
            ExcelWkSht.Range("C:C").NumberFormat = "DD-MM-YYYY"
            ' Columns C and F are the third and sixth grid columns by index, and only these two
            ' get the date format.
            ExcelWkSht.Range("F:F").NumberFormat = "DD-MM-YYYY"

            ''export to the excel file
            Dim filename As String = System.IO.Path.Combine(ExcelApp.DefaultFilePath, "CompanyPurchasePaymentDetails.xls")


            Dim rFile As Boolean = False
            Try
                Dim FF As System.IO.FileStream
                FF = System.IO.File.OpenWrite(filename)
                FF.Close()
            Catch ex As Exception
                rFile = False
            End Try
            'Delete if the file Exists 
            If System.IO.File.Exists(filename) Then
                ' Removing the earlier export here lets SaveAs write to the same fixed name.
                System.IO.File.Delete(filename)
            End If
            ExcelWkBk.SaveAs(filename)
            'open the xls file

            ExcelApp.Workbooks.Open(filename)
            ExcelApp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Only an Excel that was never made visible is quit here, so one already shown to
                ' the user stays open.
                If ExcelApp IsNot Nothing AndAlso Not ExcelApp.Visible Then
                    ExcelApp.DisplayAlerts = False
                    ExcelApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(ExcelApp)
                End If
            Catch
            End Try
        End Try
    End Sub
End Class
End Namespace
