' Lists receipts from viewuserwisereceipt whose visit date falls between the dates in two labels,
' fills the grid and adds a totals row, then lets the user print the grid or export it to Excel.
' Load opens the connection held by objshelper and calls summary, which reads the rows and adds
' the totals. Print and export both read the grid, not the database, so they show whatever summary
' put there, totals row included.
Imports System.IO
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Namespace gp
Public Class FormDaywisedetails


    ''' <summary>
    ''' Holds the connection used by summary. Load opens it only when it is closed, and nothing in
    ''' this form closes it.
    ''' </summary>
    Dim objshelper As New SqlHelper


    Private Sub FormDaywisedetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Exceptions from Dispose are swallowed, so closing the form never shows an error.
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub


    ' form close on escape keydown
    Private Sub FormDaywisedetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If e.KeyCode = Keys.Escape Then
                ' Close raises FormClosed, which in turn disposes the form.
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormDaywisedetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' summary catches its own errors, so this handler's message box mainly reports a
            ' failure to open the connection.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            Call summary()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
     
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        ' Printing uses the default printer settings, and only one page prints because PrintPage
        ' never sets HasMorePages.
        PrintDocument1.Print()
    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The bitmap is the size of the grid control, so rows scrolled out of view are not on the
        ' printout.
        Dim bm As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bm, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bm, 0, 0)
        bm.Dispose()
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim excelApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            Dim flag As Boolean
            ' Export stops quietly when the grid has no columns or no rows.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim sdr As Integer
            Dim dataSetWorksheet = New DataSet()
            dataSetWorksheet.Tables.Add()
            For sdr = 0 To dgvopdsummary.ColumnCount - 1
                ' Header texts become the DataTable column names, so they must be distinct.
                ' Columns added by name alone are String-typed, so each cell value is stored as
                ' text.
                dataSetWorksheet.Tables(0).Columns.Add(dgvopdsummary.Columns(sdr).HeaderText)
            Next
            For sr = 0 To dgvopdsummary.RowCount - 1
                Dim Row As DataRow = dataSetWorksheet.Tables(0).NewRow
                For sdrw = 0 To dgvopdsummary.Columns.Count - 1
                    Row(sdrw) = dgvopdsummary.Rows(sr).Cells(sdrw).Value
                Next
                dataSetWorksheet.Tables(0).Rows.Add(Row)
            Next
            excelApp = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim excelWkBk As Microsoft.Office.Interop.Excel.Workbook
            excelWkBk = excelApp.Workbooks.Add
            Dim excelWkSht As Microsoft.Office.Interop.Excel.Worksheet
            excelWkSht = excelWkBk.ActiveSheet
            Dim diTable As DataTable = dataSetWorksheet.Tables(0)
            'Reading the content of the DataTable and assigning it to the cells of the Spread Sheet.
            Dim dc As DataColumn
            Dim dr As DataRow
            Dim colIndex As Integer = 0
            Dim rowIndex As Integer = 0
            ' Excel cells are 1-based and the header fills sheet row 1. The first DataRow
            ' (rowIndex 1) is written to row rowIndex + 1 = 2. excelApp.Cells refers to the active
            ' sheet, which is excelWkSht.
            For Each dc In diTable.Columns
                colIndex = colIndex + 1
                excelApp.Cells(1, colIndex) = dc.ColumnName
            Next

            For Each dr In diTable.Rows
                rowIndex = rowIndex + 1
                colIndex = 0
                For Each dc In diTable.Columns
                    colIndex = colIndex + 1
                    excelApp.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                Next
            Next

            excelWkSht.Columns.AutoFit()
            ' Column E is the fifth grid column in display order, so this format follows whichever
            ' column the designer put fifth.
            excelWkSht.Range("E:E").NumberFormat = "DD-MM-YYYY"
            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the same place.
            Dim path As String = System.IO.Path.Combine(excelApp.DefaultFilePath, "dayrwiseaccountdetails.xls")

            flag = False
            Try

                ' Opening for write creates the file if it is absent. Any failure is ignored here,
                ' and the delete and SaveAs that follow decide whether the export succeeds.
                Dim filestream As FileStream = System.IO.File.OpenWrite(path)
                filestream.Close()
                
            Catch excepFile As Exception
               
                flag = False
            End Try
            'To delete the existing file.
            If System.IO.File.Exists(path) Then
                ' Removing the old file first means SaveAs writes to a path that no longer exists.
                System.IO.File.Delete(path)

            End If
            excelWkBk.SaveAs(path)
            ' On success Excel is left running and visible for the user, and the COM reference is
            ' not released.
            excelApp.Workbooks.Open(path)
            excelApp.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Cleanup runs only when Excel was started but never shown. DisplayAlerts is
                ' turned off so that Quit does not prompt about the unsaved workbook.
                If excelApp IsNot Nothing AndAlso Not excelApp.Visible Then
                    excelApp.DisplayAlerts = False
                    excelApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
                End If
            Catch
            End Try

        End Try
    End Sub

    ''' <summary>
    ''' Releases a COM reference, and the Finally block forces a garbage collection whether or not
    ''' the release threw.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
            MessageBox.Show("Exception occured while releasing object " + ex.ToString())
        Finally
            GC.Collect()
        End Try
    End Sub
    Sub summary()
        Try
            Dim dt As New DataTable
            Dim dr As New SqlDataAdapter
            Dim ds As New DataSet
            ' Style 105 in CONVERT is dd-mm-yyyy, so both label texts and the stored visitdate
            ' must use that form, for example 05-03-2023. The between test includes both end
            ' dates, and rows come back ordered by receiptno.
            dr = New SqlDataAdapter("SELECT Username, receiptno, VisitDate, grossamount, discount, totalamount, paid, unpaid, paymentmode, remarks, patientname, patientid, [Name] from viewuserwisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by receiptno asc", objshelper.con)
            dr.SelectCommand.Parameters.AddWithValue("@date1", Me.lbldate1.Text)
            dr.SelectCommand.Parameters.AddWithValue("@date2", Me.lbldate2.Text)
            ds.Clear()
            dr.Fill(ds)
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Rows(i) assumes each new row lands at index i, which holds only when the grid
                ' starts empty. Calling summary a second time would overwrite the old rows instead
                ' of replacing the list. srno is 1-based.
                dgvopdsummary.Rows.Add()

                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("receiptno").Value = ds.Tables(0).Rows(i)("receiptno")
                dgvopdsummary.Rows(i).Cells("receiptdate").Value = ds.Tables(0).Rows(i)("VisitDate")
                dgvopdsummary.Rows(i).Cells("grossamount").Value = ds.Tables(0).Rows(i)("grossamount")
                dgvopdsummary.Rows(i).Cells("discount").Value = ds.Tables(0).Rows(i)("discount")
                dgvopdsummary.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i)("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i)("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value = ds.Tables(0).Rows(i)("unpaid")
                dgvopdsummary.Rows(i).Cells("paymentmode").Value = ds.Tables(0).Rows(i)("paymentmode")
                dgvopdsummary.Rows(i).Cells("remarks").Value = ds.Tables(0).Rows(i)("remarks")
                dgvopdsummary.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i)("patientname")
                dgvopdsummary.Rows(i).Cells("patientid").Value = ds.Tables(0).Rows(i)("patientid")
                dgvopdsummary.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i)("Name")
                dgvopdsummary.Rows(i).Cells("username").Value = ds.Tables(0).Rows(i)("Username")
               

            Next
            Dim ctot As Double = 0
            Dim tdisc As Double = 0
            Dim cgross As Double = 0
            Dim cpaid As Double = 0
            Dim unpaid As Double = 0
            ' Val reads the leading number in each cell's text and treats non-numeric text as 0.
            ' For example, totalamount cells of 100 and 250.5 give ctot = 350.5.
            For n As Integer = 0 To dgvopdsummary.Rows.Count - 1
                ctot += Val(dgvopdsummary.Rows(n).Cells("totalamount").Value)
                tdisc += Val(dgvopdsummary.Rows(n).Cells("discount").Value)
                cgross += Val(dgvopdsummary.Rows(n).Cells("grossamount").Value)
                cpaid += Val(dgvopdsummary.Rows(n).Cells("paid").Value)
                unpaid += Val(dgvopdsummary.Rows(n).Cells("unpaid").Value)
            Next
            Dim ID As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            ID = Me.dgvopdsummary.Rows.Add()
            ' The label shows the same totalamount sum that is written into the totals row below
            ' it.
            Me.lbltotal.Text = ctot
            ' "Total" goes in the date column. srno, receipt and patient cells stay empty in this
            ' row, but print and export still include it as ordinary data.
            Me.dgvopdsummary.Rows(ID).Cells("receiptdate").Value = "Total"
            Me.dgvopdsummary.Rows(ID).Cells("totalamount").Value = ctot
            Me.dgvopdsummary.Rows(ID).Cells("grossamount").Value = cgross
            Me.dgvopdsummary.Rows(ID).Cells("discount").Value = tdisc
            Me.dgvopdsummary.Rows(ID).Cells("paid").Value = cpaid
            Me.dgvopdsummary.Rows(ID).Cells("unpaid").Value = unpaid
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
