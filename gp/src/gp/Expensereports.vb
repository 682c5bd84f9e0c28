' Builds a Windows Forms expense report that filters the expense table by date range, category and
' particular, shows the rows in a grid with a summed amount, and exports them to Excel. On load
' the form opens the shared connection held by the SqlHelper field and fills both combo boxes. The
' search handler uses that connection, and so does the export handler, which first reruns the
' search. After that it copies whatever the grid holds into a new workbook and saves it.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Namespace gp
Public Class Expensereports
    ''' <summary>
    ''' Shared helper whose connection is used by every query here, by the adapters and by the
    ''' category-driven refill of particulars.
    ''' </summary>
    Dim sqlhe As New SqlHelper
    Private Sub btnsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsearch.Click

        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' Picking "All" in either box drops both filters, so only the date range applies; the
            ' next branches handle one blank box by filtering on the other alone.
            If cmbparticular.Text = "All" Or cmbcategory.Text = "All" Then
                da = New SqlDataAdapter("SELECT distinct dbo.expense.* FROM dbo.categorymaster RIGHT OUTER JOIN dbo.descriptionmaster ON dbo.categorymaster.category = dbo.descriptionmaster.category RIGHT OUTER JOIN dbo.expense ON dbo.descriptionmaster.description = dbo.expense.particular where CONVERT(datetime,expdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) GROUP BY dbo.expense.id, dbo.expense.expdate, dbo.expense.particular, dbo.expense.qnt, dbo.expense.unit, dbo.expense.amount, dbo.expense.total, dbo.descriptionmaster.id, dbo.descriptionmaster.description, dbo.descriptionmaster.category", sqlhe.con)
            ElseIf cmbparticular.Text = "" Then
                da = New SqlDataAdapter("SELECT dbo.expense.* FROM dbo.categorymaster RIGHT OUTER JOIN dbo.descriptionmaster ON dbo.categorymaster.category = dbo.descriptionmaster.category RIGHT OUTER JOIN dbo.expense ON dbo.descriptionmaster.description = dbo.expense.particular where categorymaster.category=@category and CONVERT(datetime,expdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) GROUP BY dbo.expense.id, dbo.expense.expdate, dbo.expense.particular, dbo.expense.qnt, dbo.expense.unit, dbo.expense.amount, dbo.expense.total, dbo.descriptionmaster.id, dbo.descriptionmaster.description, dbo.descriptionmaster.category", sqlhe.con)
            ElseIf cmbcategory.Text = "" Then
                da = New SqlDataAdapter("SELECT dbo.expense.* FROM dbo.categorymaster RIGHT OUTER JOIN dbo.descriptionmaster ON dbo.categorymaster.category = dbo.descriptionmaster.category RIGHT OUTER JOIN dbo.expense ON dbo.descriptionmaster.description = dbo.expense.particular where dbo.descriptionmaster.description=@particular and CONVERT(datetime,expdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) GROUP BY dbo.expense.id, dbo.expense.expdate, dbo.expense.particular, dbo.expense.qnt, dbo.expense.unit, dbo.expense.amount, dbo.expense.total, dbo.descriptionmaster.id, dbo.descriptionmaster.description, dbo.descriptionmaster.category", sqlhe.con)
            Else
                da = New SqlDataAdapter("SELECT dbo.expense.* FROM dbo.categorymaster RIGHT OUTER JOIN dbo.descriptionmaster ON dbo.categorymaster.category = dbo.descriptionmaster.category RIGHT OUTER JOIN dbo.expense ON dbo.descriptionmaster.description = dbo.expense.particular where categorymaster.category=@category and dbo.descriptionmaster.description=@particular and CONVERT(datetime,expdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) GROUP BY dbo.expense.id, dbo.expense.expdate, dbo.expense.particular, dbo.expense.qnt, dbo.expense.unit, dbo.expense.amount, dbo.expense.total, dbo.descriptionmaster.id, dbo.descriptionmaster.description, dbo.descriptionmaster.category", sqlhe.con)
            End If
            ' Style 105 in the SQL parses dd-mm-yyyy text, so these picker Text values must be
            ' displayed in that form for the range to match.
            da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpfrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@todate", dtpto.Text)
            ' All four parameters are added whichever query was chosen; each query reads only the
            ' ones it references.
            da.SelectCommand.Parameters.AddWithValue("@category", cmbcategory.Text)
            da.SelectCommand.Parameters.AddWithValue("@particular", cmbparticular.Text)
            ds.Clear()
            da.Fill(ds)
            DataGridView1.DataSource = ds.Tables(0)
            ' Hides the first column of the result from view, but the export below still copies
            ' it.
            DataGridView1.Columns.Item(0).Visible = False

            ' A separate Try keeps a bad amount value from clearing the grid; on failure the label
            ' keeps its previous text.
            Try
                Dim amount As Double = 0.0
                For x As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Sums the value at index 6 of each row, for example 100 and 250.5 give 350.5;
                    ' a DBNull here throws and ends the sum.
                    amount += ds.Tables(0).Rows(x)(6)
                Next
                lblamount.Text = amount

            Catch ex As Exception

            End Try
        Catch ex As Exception
            DataGridView1.DataSource = Nothing
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Expensereports_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Disposes the form after closing so its controls are released when the window goes
            ' away.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Expensereports_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Escape acts as a shortcut to close the report.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Expensereports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened once here and stays open for the form's later queries; a
            ' failure is ignored, leaving the combo fills to report it.
            If sqlhe.con.State = ConnectionState.Closed Then
                sqlhe.con.Open()
            End If
        Catch ex As Exception

        End Try
        Try
            ' Both lists start with the entry "All" so the search can be run unfiltered.
            fillcmba(cmbcategory, "select distinct category from categorymaster")
            fillcmba(cmbparticular, "select distinct description from descriptionmaster")
        Catch ex As Exception

        End Try
    End Sub


    Private Sub cmbcategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbcategory.SelectedIndexChanged
        Try
            ' Narrows the particular list to the chosen category; single quotes are doubled so a
            ' name containing one stays a valid SQL literal.
            sqlhe.cmbfill(cmbparticular, "select distinct description from descriptionmaster where category='" & cmbcategory.Text.Replace("'", "''") & "'")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Replaces a combo's items with "All" followed by the first column of each row from the query,
    ''' and clears any typed text first.
    ''' </summary>
    Function fillcmba(ByVal cmb As System.Windows.Forms.ComboBox, ByVal qry As String)
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter(qry, sqlhe.con)
            ds.Clear()
            da.Fill(ds)
            cmb.Items.Clear()
            cmb.Text = ""
            cmb.Items.Add("All")
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmb.Items.Add(ds.Tables(0).Rows(i)(0))
            Next
            ds.Dispose()
            da.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim objExcel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try

            ' Reruns the search so the export matches the current filters. A failed search shows
            ' its error and clears the grid, so nothing stale is exported.
            btnsearch_Click(e, e)
            ' Stops if the search left no columns or rows, which includes the case where it failed
            ' and cleared the grid.
            If DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim Ds As New DataSet()
            Ds.Tables.Add()
            Dim dr2 As DataRow
            ' Grid header texts become the table's column names and then the sheet's first row, so
            ' they must be unique within the grid.
            For j As Integer = 0 To DataGridView1.ColumnCount - 1
                Ds.Tables(0).Columns.Add(DataGridView1.Columns(j).HeaderText)
            Next
            For m As Integer = 0 To DataGridView1.RowCount - 1
                dr2 = Ds.Tables(0).NewRow()
                For n As Integer = 0 To DataGridView1.Columns.Count - 1
                    ' Copies cells by position, hidden first column included, so sheet columns
                    ' match grid order.
                    dr2(n) = DataGridView1.Rows(m).Cells(n).Value
                Next
                Ds.Tables(0).Rows.Add(dr2)
            Next

            objExcel = New Microsoft.Office.Interop.Excel.ApplicationClass

            Dim objWorkBook As Microsoft.Office.Interop.Excel.Workbook = objExcel.Workbooks.Add
            Dim objWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = objWorkBook.ActiveSheet

            Dim dt As DataTable = Ds.Tables(0)
            Dim icol As Integer = 0
            Dim irow As Integer = 0
            Dim col As DataColumn
            Dim dr As DataRow

            For Each col In dt.Columns
                icol = icol + 1
                ' Excel cells are 1-based; the header goes in row 1 and data starts at row 2, so
                ' the third grid row lands in sheet row 4.
                objExcel.Cells(1, icol) = col.ColumnName
            Next
            For Each dr In dt.Rows
                irow = irow + 1
                icol = 0
                For Each col In dt.Columns
                    icol = icol + 1
                    objExcel.Cells(irow + 1, icol) = dr(col.ColumnName)
                Next
            Next
            objWorkSheet.Columns.AutoFit()
            ' Column B receives the second grid column, which is formatted as a day-month-year
            ' date.
            objWorkSheet.[Range]("B:B").NumberFormat = "DD-MM-YYYY"
            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the same place.
            Dim Filename As String = IO.Path.Combine(objExcel.DefaultFilePath, "ExpenseReports.xls")
            Dim IsFileWritable As Boolean = False
            Try
                Dim Writer As IO.FileStream = IO.File.OpenWrite(Filename)
                Writer.Close()
            Catch ex As Exception
                IsFileWritable = False
            End Try
            ' Deleting an existing file first lets SaveAs write without stopping at an overwrite
            ' prompt.
            If IO.File.Exists(Filename) Then
                IO.File.Delete(Filename)
            End If
            objWorkBook.SaveAs(Filename)
            ' Reopens the saved file and shows Excel so the user sees the finished report.
            objExcel.Workbooks.Open(Filename)
            objExcel.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
            Try
                ' Only a hidden instance is quit and released, so a failure after Excel was shown
                ' leaves the user's window open.
                If objExcel IsNot Nothing AndAlso Not objExcel.Visible Then
                    objExcel.DisplayAlerts = False
                    objExcel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objExcel)
                End If
            Catch
            End Try
        End Try
    End Sub
End Class
End Namespace
