' Lists purchase bills whose invoice date falls in a chosen range, optionally narrowed to one
' supplier, and can export the grid to an Excel workbook. On load it opens the shared connection
' held by objsqlhelper and fills the company picker from CompMast, with "ALL" as the first entry.
' Button1 queries purchasebill with those filters, copies each row into DataGridViewInvoice and
' appends a computed totals row. ButtonExport1 exports whatever the grid holds at that moment,
' including the totals row. Escape, the close button and closing the window all end the form, and
' closing disposes it.
Imports System.Data.SqlClient
Imports System.Windows.Forms.MessageBox
Namespace gp
Public Class FormPurchaseBillDetails
    ''' <summary>
    ''' Load opens this helper's connection, and companydata and Button1 then both query through it;
    ''' neither of them closes it.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Private Sub FormPurchaseBillDetails_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Closing by Escape, by ButtonClose or by the window frame all end here, so the form
            ' is disposed in each case.
            Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormPurchaseBillDetails_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormPurchaseBillDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only when it is Closed, because calling Open on a
            ' connection that is already open throws.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If

            ' A failure while loading companies is shown in companydata's own message box and does
            ' not reach this empty catch.
            companydata()
            ' Both pickers start on today, so the first Show covers a single day.
            ' Value, not Text: Mono's picker reads only a date in its own format, and a date's text here carries the time.
            invoicedatefrom.Value = DateTime.Now
            invoicedateto.Value = DateTime.Now
            ' With the rows cleared, the grid stays empty until Show is pressed.
            DataGridViewInvoice.Rows.Clear()
        Catch ex As Exception

        End Try


    End Sub
    Dim permissions As New PermissionCheck
     
    ''' <summary>
    ''' Each call rebuilds the picker from scratch with "ALL" at index 0, followed by company names
    ''' in ascending order. Button1 compares the picked text with purchasebill.supplier, so choosing
    ''' a company finds only bills whose supplier column equals that name.
    ''' </summary>
    Public Sub companydata()
        Try
            Dim da As New SqlDataAdapter
            Dim dt As New DataSet
            Dim i As Integer
            da = New SqlDataAdapter("Select Name from CompMast order by Name ASC", objsqlhelper.con)
            dt.Clear()
            da.Fill(dt)
            ComboBoxCompany.Items.Clear()
            ComboBoxCompany.Items.Add("ALL")
            For i = 0 To dt.Tables(0).Rows.Count - 1
                ComboBoxCompany.Items.Add(dt.Tables(0).Rows(i).Item("Name"))
            Next
            da.Dispose()
            dt.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' Empty text is treated the same as "ALL", so clearing the picker still returns every
            ' supplier.
            If ComboBoxCompany.Text = "ALL" Or ComboBoxCompany.Text = "" Then
                ' Style 105 reads text as day-month-year, and the stored invoicedate and both
                ' pickers' Text values are converted with it. The pickers must therefore render in
                ' that order for the range to match. BETWEEN includes both ends, and rows come
                ' newest id first.
                da = New SqlDataAdapter("SELECT id,supplierid,supplier,invoiceno,invoicedate,totalitems,supplierperson,grossamount,sgst,cgst,igst,totalamount,remarks from purchasebill where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) order by id desc", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Text)
                da.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Text)
                ds.Clear()
                da.Fill(ds)
            ElseIf ComboBoxCompany.Text <> "" And ComboBoxCompany.Text <> "ALL" Then
                ' This query is the same as the one above, plus an exact match on supplier.
                da = New SqlDataAdapter("SELECT id,supplierid,supplier,invoiceno,invoicedate,totalitems,supplierperson,grossamount,sgst,cgst,igst,totalamount,remarks from purchasebill where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) and supplier=@supplier order by id desc", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Text)
                da.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Text)
                da.SelectCommand.Parameters.AddWithValue("@supplier", ComboBoxCompany.Text)
                ds.Clear()
                da.Fill(ds)
            End If

            ' Clearing before refilling means that pressing Show again replaces the earlier
            ' results and the earlier totals row instead of adding to them.
            DataGridViewInvoice.Rows.Clear()
            Dim i As Integer = 0
            ' The grid was just cleared, so table row i fills grid row i. The id and supplierid
            ' columns are fetched but never copied. If nothing matches, the loop is skipped and
            ' every total below stays 0.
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

            Dim grossamounttotal As Double = 0
            Dim totalFinaltotal As Double = 0
            Dim sgsttotal As Double = 0
            Dim cgsttotal As Double = 0
            Dim igsttotal As Double = 0
            ' Totals are summed from the grid cells rather than from the DataSet, with Val reading
            ' each cell's leading number. For example, grossamount cells of 100.5 and 200 give
            ' 300.5.
            For i = 0 To DataGridViewInvoice.Rows.Count - 1
                grossamounttotal = grossamounttotal + Val(DataGridViewInvoice.Rows(i).Cells("grossamount").Value)
                sgsttotal = sgsttotal + Val(DataGridViewInvoice.Rows(i).Cells("sgst").Value)
                cgsttotal = cgsttotal + Val(DataGridViewInvoice.Rows(i).Cells("cgst").Value)
                igsttotal = igsttotal + Val(DataGridViewInvoice.Rows(i).Cells("igst").Value)
                totalFinaltotal = totalFinaltotal + Val(DataGridViewInvoice.Rows(i).Cells("totalamount").Value)
            Next

            Dim index As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            index = DataGridViewInvoice.Rows.Add()
            DataGridViewInvoice.Rows(index).Cells("supplierperson").Value = "Total"
            DataGridViewInvoice.Rows(index).Cells("grossamount").Value = grossamounttotal
            DataGridViewInvoice.Rows(index).Cells("sgst").Value = sgsttotal
            DataGridViewInvoice.Rows(index).Cells("cgst").Value = cgsttotal
            DataGridViewInvoice.Rows(index).Cells("igst").Value = igsttotal
            DataGridViewInvoice.Rows(index).Cells("totalamount").Value = totalFinaltotal
            ' The grand total is joined to the label text, using the current culture's Double
            ' formatting.
            Label3.Text = "Total Purchase Amount : " & totalFinaltotal
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonExport1_Click(sender As Object, e As EventArgs) Handles ButtonExport1.Click
        Dim Excel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' With no columns or no rows in the grid, the export stops quietly.
            If DataGridViewInvoice.Columns.Count = 0 Or DataGridViewInvoice.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim dts As New DataSet
            Dim i As Integer
            ' The untyped table takes the grid's header texts as its column names; two columns
            ' with the same header text would make Columns.Add throw a DuplicateNameException.
            dts.Tables.Add()
            For i = 0 To DataGridViewInvoice.ColumnCount - 1
                dts.Tables(0).Columns.Add(DataGridViewInvoice.Columns(i).HeaderText)
            Next
            Dim j As Integer
            Dim m As Integer
            For j = 0 To DataGridViewInvoice.RowCount - 1
                Dim r As DataRow = dts.Tables(0).NewRow
                For m = 0 To DataGridViewInvoice.Columns.Count - 1
                    ' Values are copied by position, so table column m always matches grid column
                    ' m.
                    r(m) = DataGridViewInvoice.Rows(j).Cells(m).Value
                Next
                dts.Tables(0).Rows.Add(r)
            Next

            Excel = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim WB As Microsoft.Office.Interop.Excel.Workbook = Excel.Workbooks.Add
            Dim WS As Microsoft.Office.Interop.Excel.Worksheet = WB.ActiveSheet
            With dts.Tables(0)
                Dim colno As Integer = 0
                Dim rowno As Integer = 0
                ' Excel's Cells are 1-based, so headers fill sheet row 1 and data row k lands on
                ' sheet row k+1.
                For Each column As System.Data.DataColumn In dts.Tables(0).Columns
                    colno += 1
                    Excel.Cells(1, colno) = column.ColumnName
                Next
                For Each row As System.Data.DataRow In dts.Tables(0).Rows
                    rowno += 1
                    colno = 0
                    For Each column As System.Data.DataColumn In dts.Tables(0).Columns
                        colno += 1
                        Excel.Cells(rowno + 1, colno) = row(column.ColumnName)
                    Next
                Next
            End With
            WS.Columns.AutoFit()
            ' The day-month-year format applies to sheet column C, which is the third grid column
            ' by position.
            WS.Range("C:C").NumberFormat = "DD-MM-YYYY"
            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the same place.
            Dim FileName As String = System.IO.Path.Combine(Excel.DefaultFilePath, "PurchaseInvoiceDetails.xls")
            Dim isfileisopen As Boolean = False
            Try
                ' OpenWrite creates the file if it does not exist yet, so the Exists check below
                ' then finds it and deletes it before SaveAs.
                Dim f As System.IO.FileStream = System.IO.File.OpenWrite(FileName)
                f.Close()

            Catch ex As Exception
                isfileisopen = False

            End Try

            If IO.File.Exists(FileName) Then
                IO.File.Delete(FileName)
            End If
            ' Because the old file was deleted first, SaveAs writes a fresh file without Excel
            ' asking about overwriting. If the delete throws, the outer catch reports the error
            ' and quits the still-hidden Excel.
            WB.SaveAs(FileName)
            ' The saved file is opened again in the same Excel instance, and that instance is made
            ' visible only after this line.
            Excel.Workbooks.Open(FileName)

            Excel.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Only an instance the user has not yet seen is quit, so a workbook already on
                ' screen stays open. Turning off DisplayAlerts stops Excel from asking to save the
                ' unsaved workbook.
                If Excel IsNot Nothing AndAlso Not Excel.Visible Then
                    Excel.DisplayAlerts = False
                    Excel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(Excel)
                End If
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Closing the form here leads to the FormClosed handler, which disposes it.
    ''' </summary>
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
