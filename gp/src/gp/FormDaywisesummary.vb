' Shows a day-by-day summary of receipt totals between the two dates held in lbldate1 and
' lbldate2, with a grand-total row at the end. Load opens the shared connection in objshelper and
' then calls summary, which fills dgvopdsummary. That grid is then the only source for the totals,
' the printed page and the Excel export. Export copies the grid into a DataTable, writes it cell
' by cell into a new workbook, saves it to Excel's default folder and hands the visible Excel
' window to the user.
Imports System.Data.SqlClient
Imports System.Reflection
Imports gp.vellenix.Data
Imports System.Drawing.Printing
Namespace gp
Public Class FormDaywisesummary

    ''' <summary>
    ''' Its connection is opened in Load and then used by summary's data adapter.
    ''' </summary>
    Dim objshelper As New SqlHelper

    ''' <summary>
    ''' Errors from disposing are swallowed so closing the form never shows a message.
    ''' </summary>
    Private Sub FormDaywisesummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormDaywisesummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormDaywisesummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only when it is closed, so reloading the form does not try
            ' to open it twice.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            Call summary()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub summary()
        Try
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            ' The CONVERT calls with style 105 read dd-mm-yyyy text, so the range check and the
            ' ordering are by real date and not by text. Grouping stays on the raw visitdate
            ' value. BETWEEN includes both end dates.
            adp = New SqlDataAdapter("select visitdate, sum(totalamount) as totalamount, sum(paid) as paid, sum(unpaid) as unpaid from daywisereceipt where " & _
                                                      "CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by visitdate order by convert(datetime, visitdate,105)", objshelper.con)
            ' The label text goes in as a parameter and is converted on the server, so both labels
            ' must hold dd-mm-yyyy text or the query fails and its message is shown.
            adp.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
            adp.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
            ds.Clear()
            adp.Fill(ds)
            Dim i, j As Integer
            ' Grid row i is filled from table row i, so this assumes the grid holds no data rows
            ' before summary runs.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                ' The serial number is 1-based, while the loop index starts at 0.
                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("receiptdate").Value = ds.Tables(0).Rows(i).Item("VisitDate")
                dgvopdsummary.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i).Item("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i).Item("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value = ds.Tables(0).Rows(i).Item("unpaid")
            Next i
            Dim tot1, tot2, tot3 As Double
            tot1 = 0
            tot2 = 0
            tot3 = 0
            ' Totals are summed from the grid cells and not from the DataSet. With rows of
            ' 100/60/40 and 50/50/0, the totals are 150, 110 and 40.
            For i = 0 To dgvopdsummary.Rows.Count - 1
                tot1 = tot1 + Val(dgvopdsummary.Rows(i).Cells("totalamount").Value)
                tot2 = tot2 + Val(dgvopdsummary.Rows(i).Cells("paid").Value)
                tot3 = tot3 + Val(dgvopdsummary.Rows(i).Cells("unpaid").Value)
            Next
            j = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            j = dgvopdsummary.Rows.Add()
            ' Only the grand total amount is shown outside the grid.
            lbltotal.Text = tot1
            ' The Total row has no srno, which sets it apart from the numbered day rows.
            dgvopdsummary.Rows(j).Cells("receiptdate").Value = "Total"
            dgvopdsummary.Rows(j).Cells("totalamount").Value = tot1
            dgvopdsummary.Rows(j).Cells("paid").Value = tot2
            dgvopdsummary.Rows(j).Cells("unpaid").Value = tot3

            adp.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' DrawToBitmap captures the grid at its on-screen size, so only rows visible in the
        ' control reach the page. HasMorePages is never set, so at most one page prints.
        Dim bm As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bm, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bm, 0, 0)
        bm.Dispose()

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim ExcelApplication As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' With no columns or rows there is nothing to export, and Excel is never started.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()


            Dim i, j As Integer
            For i = 0 To dgvopdsummary.ColumnCount - 1
                ' Header texts become the DataTable column names. Two equal headers would make
                ' Columns.Add throw, which ends in the message box.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next
            Dim cr As DataRow
            ' RowCount includes the Total row, so the exported sheet ends with the totals too.
            For i = 0 To dgvopdsummary.RowCount - 1
                cr = ds.Tables(0).NewRow
                For j = 0 To dgvopdsummary.Columns.Count - 1
                    ' Cells are copied by position, so table column j matches grid column j.
                    cr(j) = dgvopdsummary.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(cr)
            Next


            ExcelApplication = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim ExcelWorkBook As Microsoft.Office.Interop.Excel.Workbook = ExcelApplication.Workbooks.Add
            Dim ExcelWorksheet As Microsoft.Office.Interop.Excel.Worksheet = CType(ExcelWorkBook.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)

            Dim dt As DataTable = ds.Tables(0)
            Dim drow As DataRow
            Dim dcol As DataColumn
            Dim colcount As Integer = 0
            Dim rowcount As Integer = 0

            For Each dcol In dt.Columns
                ' First Of All Get The Desired Column name
                colcount = colcount + 1
                ' Excel cells are 1-based, and row 1 holds the headers.
                ExcelApplication.Cells(1, colcount) = dcol.ColumnName

            Next

            ' Time To Write The DataTable Into The Excel

            For Each drow In dt.Rows
                rowcount = rowcount + 1
                colcount = 0
                For Each dcol In dt.Columns
                    colcount = colcount + 1
                    ' Data starts one row below the headers. The first DataTable row, with
                    ' rowcount 1, goes to Excel row 2.
                    ExcelApplication.Cells(rowcount + 1, colcount) = drow(dcol.ColumnName)

                Next

            Next


            ExcelWorksheet.Columns.AutoFit()
            ' Column B is the second grid column. It is formatted as day-month-year after the
            ' values are written.
            ExcelWorksheet.Range("B:B").NumberFormat = "DD-MM-YYYY"

            ' The name is joined to Excel's default folder, so File.Exists, File.Delete and Excel all
            ' use the same full path.
            Dim strFileName As String = System.IO.Path.Combine(ExcelApplication.DefaultFilePath, "daywiseaccountsummarydata.xls")

            Dim Successful As Boolean = False

            ' 1. Check If the Excel File is Closed (Don't check if open,
            '    as triggering Excel to close the file can cause a race 
            '    condition if the user is also closing the File).
            ' 

            Try
                Dim strm As System.IO.FileStream = System.IO.File.OpenWrite(strFileName)
                strm.Close()

            Catch ex As Exception
                Successful = False
            End Try

            ' Now that we know the file is closed we can safely delete it if it already exists
            '
            If System.IO.File.Exists(strFileName) Then
                ' Removing the old export first means SaveAs does not find an existing file at
                ' that path.
                System.IO.File.Delete(strFileName)
            End If


            ' Save Made On this File 

            ExcelWorkBook.SaveAs(strFileName, _
            Missing.Value, Missing.Value, _
Missing.Value, Missing.Value, Missing.Value, _
Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, _
    Missing.Value, Missing.Value, Missing.Value, _
   Missing.Value, Missing.Value)

            ' The saved file is opened in the same Excel instance that built it.
            ExcelApplication.Workbooks.Open(strFileName, Missing.Value, Missing.Value, Missing.Value, _
Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, _
Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)

            ' Once Excel is visible, the user owns it, and nothing here quits or releases it.
            ExcelApplication.Visible = True


        Catch ex As Exception
            ' Cleanup runs only when the failure came before Excel was made visible. DisplayAlerts
            ' is switched off so Quit does not ask to save the unsaved workbook.
            If ExcelApplication IsNot Nothing Then
                Try
                    If Not ExcelApplication.Visible Then
                        ExcelApplication.DisplayAlerts = False
                        ExcelApplication.Quit()
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(ExcelApplication)
                    End If
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
End Namespace
