' Lists every purchase line of one medicine and type whose invoice date falls between two picked
' dates, adds up the purchased quantity, and can copy the resulting grid into an Excel workbook.
' Load opens the shared connection and resets the pickers and grid. Button1 runs the search and
' fills the grid, ending with a total row. ButtonExport1 then reads back whatever the grid holds,
' so an export reflects the last search, total row included.
Imports gp.vellenix.Data


Namespace gp
Public Class FormMedicinePurchaseDetails
    ''' <summary>
    ''' Its con is the one connection used here: Load opens it and the search adapter runs on it.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck
    ''' <summary>
    ''' Opens FormMedicineList as a modal dialog, so this form waits until that list is closed.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            FormMedicineList.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    
    ''' <summary>
    ''' Disposes the form as soon as it has closed; an error while disposing is ignored.
    ''' </summary>
    Private Sub FormMedicinePurchaseDetails_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Escape closes the form just as ButtonClose does, which then raises FormClosed and the
    ''' disposal above.
    ''' </summary>
    Private Sub FormMedicinePurchaseDetails_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormMedicinePurchaseDetails_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opening only when closed avoids the exception Open throws on an already open
            ' connection.
            If (objsqlhelper.con.State = ConnectionState.Closed) Then
                objsqlhelper.con.Open()
            End If
            ' Both dates start at today, so the first Show lists only today's invoices.
            ' Value, not Text: Mono's picker reads only a date in its own format, and a date's text here carries the time.
            invoicedatefrom.Value = Date.Now
            invoicedateto.Value = Date.Now
            DataGridView1.Rows.Clear()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Joins each purchase bill to its medicine lines, keeps lines inside the date range (both ends
    ''' inclusive) that match the name and type exactly, newest invoice first, then shows them with
    ''' a quantity total.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try

            Dim adp As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet

            ' Style 105 reads dd-mm-yyyy, so invoicedate and both parameters are compared as dates
            ' rather than as text.
            adp = New SqlClient.SqlDataAdapter("SELECT dbo.purchasebill.supplier as supplier, " _
            & "dbo.purchasebill.invoicedate as invoicedate, " _
            & "dbo.purchasemedicine.medicinename as medicinename, " _
            & "dbo.purchasemedicine.type as type, " _
            & "dbo.purchasemedicine.purchaseqnt as quantity, " _
            & "dbo.purchasemedicine.purchaserate as purchaserate, " _
            & "dbo.purchasemedicine.medmrp as salerate, " _
            & "dbo.purchasemedicine.batch as batch, " _
            & "dbo.purchasemedicine.expiry as expiry " _
            & "FROM  dbo.purchasebill " _
            & "INNER JOIN dbo.purchasemedicine ON dbo.purchasebill.id = dbo.purchasemedicine.purchaseid " _
            & "where CONVERT(datetime, invoicedate,105) " _
            & "between CONVERT(datetime, @datefrom,105) " _
            & "and CONVERT(datetime, @dateto,105) " _
            & "and medicinename=@medicinename " _
            & "and type=@type order by convert(datetime,invoicedate,105) desc", objsqlhelper.con)
            ' The pickers' displayed text goes to the server as a string, so it has to be in a
            ' form that style 105 can convert.
            adp.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Text)
            adp.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Text)
            ' Label2 holds the medicine name and Label4 the type to match.
            adp.SelectCommand.Parameters.AddWithValue("@medicinename", Label2.Text)
            adp.SelectCommand.Parameters.AddWithValue("@type", Label4.Text)

            ds.Clear()
            adp.Fill(ds)

            ' Clearing first makes grid row i line up with data row i in the loop below.
            DataGridView1.Rows.Clear()
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Cells("supplier").Value = ds.Tables(0).Rows(i).Item("supplier")
                DataGridView1.Rows(i).Cells("invoicedate").Value = ds.Tables(0).Rows(i).Item("invoicedate")


                ' The grid column named medicine takes the query's medicinename field.
                DataGridView1.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("medicinename")
                DataGridView1.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("type")
                DataGridView1.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("quantity")
                DataGridView1.Rows(i).Cells("purchaserate").Value = ds.Tables(0).Rows(i).Item("purchaserate")
                DataGridView1.Rows(i).Cells("salerate").Value = ds.Tables(0).Rows(i).Item("salerate")
                DataGridView1.Rows(i).Cells("batch").Value = ds.Tables(0).Rows(i).Item("batch")
                DataGridView1.Rows(i).Cells("expiry").Value = ds.Tables(0).Rows(i).Item("expiry")


            Next
            ' Val turns each quantity cell into a Double, so lines of 10 and 5 give a total of 15.
            Dim total As Double = 0
            Dim j As Integer
            For j = 0 To DataGridView1.Rows.Count - 1 Step 1


                total = total + Val(DataGridView1.Rows(j).Cells("quantity").Value)
            Next
            Dim lastrow As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the total gets a row of its own.
            lastrow = DataGridView1.Rows.Add()
            ' The label sits in the purchaserate column, beside the total in the quantity column.
            DataGridView1.Rows(lastrow).Cells("purchaserate").Value = "Total Quantity"
            DataGridView1.Rows(lastrow).Cells("quantity").Value = total
            Label5.Text = "Total Purchase Quantity : " & total
            adp.Dispose()
            ds.Dispose()

        Catch ex As Exception
            ' Any failure, such as a date that style 105 cannot convert, is shown as a message and
            ' the grid keeps whatever it held.
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub ButtonClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonExport1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonExport1.Click


        ' Any failure below, including Excel not being available, ends the export with a
        ' message.
        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            ' With nothing in the grid, no Excel instance is started.
            If DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()


            Dim col As Integer
            For col = 0 To DataGridView1.ColumnCount - 1 Step 1

                ' Columns are named by header text; a repeated header would fail here because
                ' DataTable column names must be unique.
                ds.Tables(0).Columns.Add(DataGridView1.Columns(col).HeaderText)
            Next

            Dim row As Integer
            Dim r As DataRow
            ' Every grid row is copied, including the total row the search appended.
            For row = 0 To DataGridView1.RowCount - 1 Step 1
                r = ds.Tables(0).NewRow
                Dim c As Integer
                For c = 0 To DataGridView1.Columns.Count - 1
                    r(c) = DataGridView1.Rows(row).Cells(c).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next

            ' Starts Excel through COM; if it cannot be created, the outer Catch shows the error.
            oExcel = New Microsoft.Office.Interop.Excel.Application
            Dim oBook As Microsoft.Office.Interop.Excel.Workbook
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
            oBook = oExcel.Workbooks.Add

            'Get a reference to worksheet that there you want to export data.
            oSheet = oBook.ActiveSheet

            Dim dt As System.Data.DataTable = ds.Tables(0)

            Dim colInt As Int32 = 0
            Dim rowInt As Int32 = 0

            For Each column As System.Data.DataColumn In dt.Columns
                'The foreach loops thru all columns in Data table dt
                colInt = colInt + 1
                ' Excel cells are 1-based, so headers fill row 1.
                oExcel.Cells(1, colInt) = column.ColumnName
            Next
            For Each dtrowItem As System.Data.DataRow In dt.Rows
                rowInt = rowInt + 1
                colInt = 0

                'The foreach loops thru all columns and returns all values from current row

                For Each column As System.Data.DataColumn In dt.Columns
                    colInt = colInt + 1
                    ' Data starts on row 2, one below the headers.
                    oExcel.Cells(rowInt + 1, colInt) = dtrowItem.Item(column.ColumnName)


                Next
            Next

            oSheet.Columns.AutoFit()
            ' Sheet column D gets a day-month-year number format.
            oSheet.Range("D:D").NumberFormat = "DD-MM-YYYY"

            ' The name is fixed, so each export replaces the file left by the previous one in
            ' Excel's default folder.
            Dim appname As String = System.IO.Path.Combine(oExcel.DefaultFilePath, "MedicineDetails.xls")
            Dim lResult As Boolean = False

            Try
                ' Opening the path for writing and closing it at once creates the file if absent;
                ' any error here is ignored and lResult stays False.
                Dim fsTestFile As System.IO.FileStream = System.IO.File.OpenWrite(appname)
                fsTestFile.Close()
                lResult = False

            Catch excError As Exception
                lResult = False

            End Try

            ' Removing the old file lets SaveAs write without asking about overwriting.
            If System.IO.File.Exists(appname) Then
                System.IO.File.Delete(appname)

            End If

            oBook.SaveAs(appname)
            ' The saved file is opened and Excel made visible, handing the workbook to the user
            ' with Excel still running.
            oExcel.Workbooks.Open(appname)
            oExcel.Visible = True
        Catch ex As Exception
            ' Only on failure: Excel is quit without prompts and its COM object released, and
            ' errors while doing so are ignored so the message still appears.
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
