' Shows monthly collection figures from a database view in a grid, for one chosen year or for all
' years, and can export the grid to an Excel workbook. The Show button runs summary, which queries
' the view through the shared helper's connection, fills dgvaccount and appends a "Total" row.
' Export reads whatever the grid holds at that moment, including the Total row, into a DataTable
' and writes it to a new Excel workbook through COM interop. Escape or the Close button closes the
' form, and closing disposes it.
Namespace gp
Public Class FormMonthwiseCollection
    ''' <summary>
    ''' One helper instance serves both queries in summary; its connection goes straight to the
    ''' commands, and SqlDataAdapter.Fill opens a closed connection and closes it again itself.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Private Sub FormMonthwiseCollection_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormMonthwiseCollection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormMonthwiseCollection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The branch depends on the combo text: "ALL" reads every row, an empty text only prompts, and
    ''' any other text is sent as the year filter; any exception is shown in a message box.
    ''' </summary>
    Sub summary()

        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet

            If ComboBoxYear.Text <> "ALL" And ComboBoxYear.Text <> "" Then
                Dim cmd As New SqlClient.SqlCommand("select * from [viewmonthwisecollection] where year=@year  order by month asc", objshelper.con)
                cmd.Parameters.AddWithValue("@year", ComboBoxYear.Text)
                da = New SqlClient.SqlDataAdapter(cmd)
                ds.Clear()
                da.Fill(ds)
                ' The grid is cleared before refilling so repeated Show clicks don't stack
                ' results, and because it starts empty, the row added for record i sits at index
                ' i.
                dgvaccount.Rows.Clear()

                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1

                    dgvaccount.Rows.Add()
                    ' The label joins the month name and year, e.g. "March" and 2023 give
                    ' "March-2023"; a null in either column makes CStr throw, which ends in the
                    ' message box.
                    dgvaccount.Rows(i).Cells("month").Value = CStr(ds.Tables(0).Rows(i)("monthname")) & "-" & CStr(ds.Tables(0).Rows(i)("year"))
                    dgvaccount.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i)("receiptpaid")
                    dgvaccount.Rows(i).Cells("outstanding").Value = ds.Tables(0).Rows(i)("outstanding paid")
                Next

                Dim totalreceiptpaid As Double = 0
                Dim totaloutstanding As Double = 0

                ' Totals are summed from the grid cells rather than the dataset, and Val reads
                ' only the leading number of each value's text, e.g. paid cells 1200 and 800 give
                ' 2000.
                For k As Integer = 0 To dgvaccount.Rows.Count - 1
                    totalreceiptpaid = totalreceiptpaid + Val(dgvaccount.Rows(k).Cells("paid").Value)
                    totaloutstanding = totaloutstanding + Val(dgvaccount.Rows(k).Cells("outstanding").Value)
                Next

                Dim id As Integer = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                id = dgvaccount.Rows.Add()

                dgvaccount.Rows(id).Cells("month").Value = "Total"
                dgvaccount.Rows(id).Cells("paid").Value = totalreceiptpaid
                dgvaccount.Rows(id).Cells("outstanding").Value = totaloutstanding

            ElseIf ComboBoxYear.Text = "ALL" Then

                ' Ordering by year and then month keeps each year's months together before the
                ' next year starts.
                da = New SqlClient.SqlDataAdapter("select * from viewmonthwisecollection order by year,month asc", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                dgvaccount.Rows.Clear()

                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1

                    dgvaccount.Rows.Add()
                    dgvaccount.Rows(i).Cells("month").Value = CStr(ds.Tables(0).Rows(i)("monthname")) & "-" & CStr(ds.Tables(0).Rows(i)("year"))
                    dgvaccount.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i)("receiptpaid")
                    dgvaccount.Rows(i).Cells("outstanding").Value = ds.Tables(0).Rows(i)("outstanding paid")
                Next

                Dim totalreceiptpaid As Double = 0
                Dim totaloutstanding As Double = 0

                For k As Integer = 0 To dgvaccount.Rows.Count - 1
                    totalreceiptpaid = totalreceiptpaid + Val(dgvaccount.Rows(k).Cells("paid").Value)
                    totaloutstanding = totaloutstanding + Val(dgvaccount.Rows(k).Cells("outstanding").Value)
                Next

                Dim id As Integer = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                id = dgvaccount.Rows.Add()

                dgvaccount.Rows(id).Cells("month").Value = "Total"
                dgvaccount.Rows(id).Cells("paid").Value = totalreceiptpaid
                dgvaccount.Rows(id).Cells("outstanding").Value = totaloutstanding

            ElseIf ComboBoxYear.Text = "" Then
                ' Nothing is queried here, but the adapter and dataset below are still disposed.
                MessageBox.Show("Please select year")
            End If

            da.Dispose()
            ds.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' An empty grid returns before Excel is started; otherwise header texts become the DataTable
    ''' column names and every grid row, the Total row included, becomes a data row.
    ''' </summary>
    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim excelApplication As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            If dgvaccount.Columns.Count = 0 Or dgvaccount.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet()
            Dim i As Integer
            Dim j As Integer
            ds.Tables.Add()
            For i = 0 To dgvaccount.ColumnCount - 1
                ' Two grid columns with the same header text would make Columns.Add throw, ending
                ' the export in the message box.
                ds.Tables(0).Columns.Add(dgvaccount.Columns(i).HeaderText)
            Next
            For i = 0 To dgvaccount.RowCount - 1
                Dim dr As DataRow
                dr = ds.Tables(0).NewRow()

                For j = 0 To dgvaccount.Columns.Count - 1
                    ' Cells are copied by position, so DataTable column j always matches grid
                    ' column j.
                    dr(j) = dgvaccount.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next
            'Export To Excel
            excelApplication = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim excelWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
            Dim excelWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

            excelWorkBook = excelApplication.Workbooks.Add
            excelWorkSheet = excelWorkBook.ActiveSheet()

            Dim dt As System.Data.DataTable = ds.Tables(0)
            Dim iColumn As Integer = 0
            Dim iRow As Integer = 0

            For Each dc As System.Data.DataColumn In dt.Columns
                iColumn = iColumn + 1
                ' Excel cells are 1-based, so the counter is raised before use and the headers
                ' fill row 1 from column 1.
                excelApplication.Cells(1, iColumn) = dc.ColumnName
            Next


            For Each dr As System.Data.DataRow In dt.Rows
                iRow = iRow + 1
                iColumn = 0
                For Each dc As System.Data.DataColumn In dt.Columns
                    iColumn = iColumn + 1
                    ' The +1 moves the data below the header, so the first DataTable row lands on
                    ' Excel row 2.
                    excelApplication.Cells(iRow + 1, iColumn) = dr(dc.ColumnName)
                Next
            Next

            'Save As
            excelWorkSheet.Columns.AutoFit()
            ' Joined to Excel's default folder, where SaveAs puts a bare name.
            Dim path As String = System.IO.Path.Combine(excelApplication.DefaultFilePath, "MonthwiseCollection.xls")

            Dim kill As Boolean = False
            ' Opening the file for writing and closing it at once also creates it if it was
            ' missing; a failure is ignored and the delete and save below run anyway.
            Try
                Dim stream As System.IO.FileStream = System.IO.File.OpenWrite(path)
                stream.Close()
            Catch sioex As Exception
                kill = False
            End Try


            ' Removing any earlier export first lets SaveAs write to the same name each time.
            If System.IO.File.Exists(path) Then
                System.IO.File.Delete(path)
            End If

            excelWorkBook.SaveAs(path)
            ' After saving, the same path is opened again in that Excel instance, and making it
            ' visible hands Excel over to the user.
            excelApplication.Workbooks.Open(path)
            excelApplication.Visible = True


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Cleanup happens only if Excel was never shown; DisplayAlerts is turned off so
                ' Quit does not ask about the unsaved workbook, and errors during cleanup are
                ' ignored.
                If excelApplication IsNot Nothing AndAlso Not excelApplication.Visible Then
                    excelApplication.DisplayAlerts = False
                    excelApplication.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApplication)
                End If
            Catch
            End Try
        End Try
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Try

            ' summary reports its own errors in a message box, so this outer handler rarely sees
            ' one.
            summary()

        Catch ex As Exception

        End Try

    End Sub
End Class
End Namespace
