' Lists medicines bought from suppliers within an invoice date range and can export the list to an
' Excel workbook. Load opens the helper's shared connection, fills the supplier combo with "ALL"
' followed by the CompMast names, and sets both date pickers to today. Button1 joins purchase
' bills to their medicine lines, filters by the picker dates and optionally by one supplier, and
' copies each result row into the grid cell by cell. The export reads back whatever the grid
' currently holds, so it reflects the last search. The connection stays open for the life of the
' form and is closed when the form closes.
Namespace gp
Public Class FormSupplierMedicineDetails
    ''' <summary>
    ''' The helper's single connection is reused by every query on the form, so the queries rely on
    ''' Load having opened it.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck
    Private Sub FormSupplierMedicineDetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Closing only when not already Closed keeps a connection that failed to open from
            ' raising an error on close.
            If objsqlhelper.con.State <> ConnectionState.Closed Then
                objsqlhelper.con.Close()
            End If
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormSupplierMedicineDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormSupplierMedicineDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The Closed check avoids calling Open on a connection that is already open, which
            ' would throw.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            ' companydata catches and shows its own errors, so the pickers and the grid are still
            ' reset if the company query fails.
            companydata()
            ' Both pickers start at today, so the first Show covers a single day.
            ' Value, not Text: Mono's picker reads only a date in its own format, and a date's text here carries the time.
            Me.invoicedatefrom.Value = DateTime.Now
            Me.invoicedateto.Value = DateTime.Now
            Me.DataGridView1.Rows.Clear()
        Catch ex As Exception
        End Try
    End Sub
    Sub companydata()
        Try
            Dim da As New SqlClient.SqlDataAdapter, ds As New DataSet, ii As Integer
            da = New SqlClient.SqlDataAdapter("Select Name from CompMast order by Name ASC", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            Me.ComboBoxCompany.Items.Clear()
            ' "ALL" is added before the sorted names, so it sits at index 0, and Button1 reads it
            ' as no supplier filter.
            Me.ComboBoxCompany.Items.Add("ALL")
            ' With no company rows the loop runs from 0 to -1 and adds nothing, which leaves only
            ' "ALL" in the list.
            For ii = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxCompany.Items.Add(ds.Tables(0).Rows(ii).Item("Name"))
            Next
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim da As New SqlClient.SqlDataAdapter, ds As New DataSet, i As Integer
            ' Empty text is handled like "ALL", so a blank combo searches every supplier.
            If Me.ComboBoxCompany.Text = "ALL" Or Me.ComboBoxCompany.Text = "" Then
                ' The stored invoicedate and both parameters are converted with style 105
                ' (dd-mm-yyyy), so BETWEEN compares real dates, not strings, and the newest
                ' invoice comes first.
                da = New SqlClient.SqlDataAdapter("SELECT dbo.purchasebill.supplier as supplier, dbo.purchasebill.invoicedate as invoicedate, dbo.purchasemedicine.medicinename as medicinename, dbo.purchasemedicine.type as type, dbo.purchasemedicine.purchaseqnt as quantity, dbo.purchasemedicine.purchaserate as purchaserate, dbo.purchasemedicine.medmrp as salerate, dbo.purchasemedicine.batch as batch, dbo.purchasemedicine.expiry as expiry FROM  dbo.purchasebill INNER JOIN dbo.purchasemedicine ON dbo.purchasebill.id = dbo.purchasemedicine.purchaseid where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) order by convert(datetime,invoicedate,105) desc", objsqlhelper.con)
                ' The picker's Text goes to the server as a string and is parsed with style 105,
                ' so the picker must display day-month-year for the range to match.
                da.SelectCommand.Parameters.AddWithValue("@datefrom", Me.invoicedatefrom.Text)
                da.SelectCommand.Parameters.AddWithValue("@dateto", Me.invoicedateto.Text)

                ds.Clear()
                da.Fill(ds)
            ElseIf Me.ComboBoxCompany.Text <> "" And Me.ComboBoxCompany.Text <> "ALL" Then
                da = New SqlClient.SqlDataAdapter("SELECT dbo.purchasebill.supplier as supplier, dbo.purchasebill.invoicedate as invoicedate, dbo.purchasemedicine.medicinename as medicinename, dbo.purchasemedicine.type as type, dbo.purchasemedicine.purchaseqnt as quantity, dbo.purchasemedicine.purchaserate as purchaserate, dbo.purchasemedicine.medmrp as salerate, dbo.purchasemedicine.batch as batch, dbo.purchasemedicine.expiry as expiry FROM  dbo.purchasebill INNER JOIN dbo.purchasemedicine ON dbo.purchasebill.id = dbo.purchasemedicine.purchaseid where CONVERT(datetime, invoicedate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) and supplier=@supplier order by convert(datetime,invoicedate,105) desc", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@datefrom", Me.invoicedatefrom.Text)
                da.SelectCommand.Parameters.AddWithValue("@dateto", Me.invoicedateto.Text)
                ' The supplier must equal the combo text exactly, whether it was picked from
                ' CompMast or typed in.
                da.SelectCommand.Parameters.AddWithValue("@supplier", Me.ComboBoxCompany.Text)

                ds.Clear()
                da.Fill(ds)
            End If
            ' Clearing first means a new search replaces the old rows instead of adding to them.
            Me.DataGridView1.Rows.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Me.DataGridView1.Rows.Add()
                Me.DataGridView1.Rows(i).Cells("supplier").Value = ds.Tables(0).Rows(i).Item("supplier")
                Me.DataGridView1.Rows(i).Cells("invoicedate").Value = ds.Tables(0).Rows(i).Item("invoicedate")
                ' The grid column is named "medicine", but the query column is "medicinename"; the
                ' other cells use matching names.
                Me.DataGridView1.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("medicinename")
                Me.DataGridView1.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("type")
                Me.DataGridView1.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("quantity")
                Me.DataGridView1.Rows(i).Cells("purchaserate").Value = ds.Tables(0).Rows(i).Item("purchaserate")
                Me.DataGridView1.Rows(i).Cells("salerate").Value = ds.Tables(0).Rows(i).Item("salerate")
                Me.DataGridView1.Rows(i).Cells("batch").Value = ds.Tables(0).Rows(i).Item("batch")
                Me.DataGridView1.Rows(i).Cells("expiry").Value = ds.Tables(0).Rows(i).Item("expiry")
            Next
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonExport1_Click(sender As Object, e As EventArgs) Handles ButtonExport1.Click
        Dim oExcel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' Return here exits before Excel is created, so an empty grid produces no workbook.
            If Me.DataGridView1.Columns.Count = 0 Or Me.DataGridView1.Rows.Count = 0 Then Return


            Dim copy As New DataSet()
            copy.Tables.Add()

            For c As Integer = 0 To Me.DataGridView1.ColumnCount - 1
                ' Header texts become DataTable column names, so two grid columns with the same
                ' header make Columns.Add throw a duplicate-name error, and that error reaches the
                ' message box.
                copy.Tables(0).Columns.Add(Me.DataGridView1.Columns(c).HeaderText)
            Next

            For r As Integer = 0 To Me.DataGridView1.RowCount - 1
                Dim NewRow As DataRow = copy.Tables(0).NewRow()

                For cCopy As Integer = 0 To Me.DataGridView1.Columns.Count - 1
                    NewRow(cCopy) = Me.DataGridView1.Rows(r).Cells(cCopy).Value
                Next

                copy.Tables(0).Rows.Add(NewRow)
            Next

            ' Open the Excel application..
            oExcel = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim oBook As Microsoft.Office.Interop.Excel.Workbook = oExcel.Workbooks.Add(System.Reflection.Missing.Value)

            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = oBook.ActiveSheet()


            Dim dataTable As DataTable = copy.Tables(0)

            Dim i As Integer = 0
            Dim j As Integer = 0

            For Each col As DataColumn In dataTable.Columns
                i = i + 1
                ' Cells are 1-based, so the headers fill row 1 from column 1, and they go to the
                ' active sheet of the new workbook.
                oExcel.Cells(1, i) = col.ColumnName
            Next

            For Each row As DataRow In dataTable.Rows
                j = j + 1
                i = 0
                For Each col As DataColumn In dataTable.Columns
                    i = i + 1
                    ' Data row j is written to sheet row j+1, so the first data row (j=1) lands on
                    ' row 2, just under the headers.
                    oExcel.Cells(j + 1, i) = row(col.ColumnName)
                Next
            Next


            oSheet.Columns.AutoFit()
            ' Column B, the second exported column, gets a day-month-year format to match the
            ' style-105 invoice dates.
            oSheet.Range("B:B").NumberFormat = "DD-MM-YYYY"

            ' The file goes into Excel's default folder, so the delete and the save use the same path.
            Dim strFile As String = System.IO.Path.Combine(oExcel.DefaultFilePath, "SupplierItemDetails.xls")
            Dim bFileOK As Boolean = False

            Try
                ' Opening the file for writing and closing it at once tests access, and a failure
                ' is caught so the export goes on.
                Dim fs As System.IO.FileStream = System.IO.File.OpenWrite(strFile)
                fs.Close()
            Catch ex As Exception
                bFileOK = False
            End Try

            ' Deleting any older file first lets SaveAs write the path without an overwrite
            ' prompt.
            If System.IO.File.Exists(strFile) Then System.IO.File.Delete(strFile)

            oBook.SaveAs(strFile)

            ' On success Excel is made visible and left running for the user, and its object is
            ' not released here.
            oExcel.Workbooks.Open(strFile)
            oExcel.Visible = True
        Catch ex As Exception
            ' On failure, alerts are turned off so Quit does not ask to save, and the COM object
            ' is released. This cleanup sits in its own Try so the original error message is still
            ' shown.
            If oExcel IsNot Nothing Then
                Try
                    oExcel.DisplayAlerts = False
                    oExcel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(oExcel)
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
End Namespace
