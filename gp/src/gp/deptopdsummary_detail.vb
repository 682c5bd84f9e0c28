' Shows outpatient visit rows for one department, or for all of them, between two dates read from
' the form's labels, and lets the user print them or export them to Excel. On load, summary()
' fills the grid from the viewdeptdetail view and appends a Total row, and total() then sums the
' amounts above that row into lbltotal. Printing captures the grid control as one image. Export
' copies the grid cells into a DataTable and writes that table cell by cell into a new Excel
' workbook. The grid is the state these parts share, so print and export take whatever summary()
' left in it, including the Total row.
Imports gp.vellenix.Data
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Data.SqlClient
Namespace gp
Public Class deptopdsummary_detail
    ''' <summary>
    ''' Supplies the connection (con) passed to both data adapters in summary().
    ''' </summary>
    Dim sqlh As New SqlHelper
    Dim objclscommonfun
    Private objsqlhelper As New SqlHelper
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub
    ''' <summary>
    ''' Draws only what the grid control shows at its current width and height, placed at the page's
    ''' top-left corner; HasMorePages is never set, so one page prints.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Using printbmp As Bitmap = New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
            dgvopdsummary.DrawToBitmap(printbmp, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
            e.Graphics.DrawImage(printbmp, 0, 0)
        End Using
    End Sub

    ''' <summary>
    ''' Header texts become the DataTable column names, so two grid columns with the same header
    ''' text make Columns.Add throw, and the handler below shows that error.
    ''' </summary>
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim xcelapp As Excel.ApplicationClass = Nothing
        Try
            ' An empty grid exports nothing. An error during export is shown and a hidden Excel is quit.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            'Create the DataSet.
            Dim ds As DataSet = New DataSet()
            ds.Tables.Add()
            Dim col As Integer
            For col = 0 To dgvopdsummary.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(col).HeaderText)
            Next
            Dim datarow As DataRow
            Dim row As Integer
            For row = 0 To dgvopdsummary.RowCount - 1
                datarow = ds.Tables(0).NewRow
                For col = 0 To dgvopdsummary.Columns.Count - 1
                    ' Cells are copied by position, so table column col holds grid column col's
                    ' value.
                    datarow.Item(col) = dgvopdsummary.Rows(row).Cells(col).Value
                Next
                ds.Tables(0).Rows.Add(datarow)
            Next

            xcelapp = New Excel.ApplicationClass
            Dim xcelbook As Excel.Workbook
            xcelbook = xcelapp.Workbooks.Add
            Dim xcelsheet As Excel.Worksheet
            xcelsheet = xcelbook.ActiveSheet
            Dim dt As DataTable = ds.Tables(0)
            Dim column As DataColumn
            Dim col1 As Integer = 0
            Dim myrow As DataRow
            Dim y As Integer = 0
            ' Excel cells are 1-based: headers go in sheet row 1 and table row y goes in sheet row
            ' y + 1, so the first data row lands in row 2.
            For Each column In dt.Columns
                col1 = col1 + 1
                xcelapp.Cells(1, col1) = column.ColumnName
            Next
            For Each myrow In dt.Rows
                y = y + 1
                col1 = 0
                For Each column In dt.Columns
                    col1 = col1 + 1
                    xcelapp.Cells(y + 1, col1) = myrow.Item(column.ColumnName)
                Next
            Next
            xcelsheet.Columns.AutoFit()
            ' Formats the fourth sheet column, which is whichever grid column comes fourth in
            ' order.
            xcelsheet.Range("D:D").NumberFormat = "DD-MM-YYYY"
            Dim fs As FileStream
            Dim tpath As String
            Dim rightpath As Boolean = False
            ' Joined to Excel's default folder, where SaveAs puts the file.
            tpath = Path.Combine(xcelapp.DefaultFilePath, "departmentwisedetail.xls")
            ' Opening for write creates an empty file if none exists; any failure here is
            ' swallowed and the steps below still run.
            Try
                fs = File.OpenWrite(tpath)
                fs.Close()
            Catch ex As Exception
                rightpath = False
            End Try
            ' Removing an existing file first lets SaveAs write without Excel asking whether to
            ' replace it.
            If System.IO.File.Exists(tpath) Then
                System.IO.File.Delete(tpath)
            End If
            xcelbook.SaveAs(tpath)
            ' Reopens the saved file and shows Excel; once it is visible, the error handler below
            ' leaves this Excel instance running.
            xcelapp.Workbooks.Open(tpath)
            xcelapp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                If xcelapp IsNot Nothing AndAlso Not xcelapp.Visible Then
                    ' With alerts off, Quit does not stop to ask whether to save the new workbook.
                    xcelapp.DisplayAlerts = False
                    xcelapp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xcelapp)
                End If
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Releases a COM reference and forces a collection; setting obj to Nothing clears only this
    ''' ByVal copy, not the caller's variable.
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
    ''' <summary>
    ''' Both dates and the stored visitdate are parsed with SQL Server style 105 (day-month-year
    ''' text), and BETWEEN includes both end dates; label text that does not parse makes the fill
    ''' throw, and the message is shown.
    ''' </summary>
    Public Sub summary()
        Try
            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            Dim dt As DataTable
            Dim amt As Double
            Dim totalrow As Integer
            dt = New DataTable
            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            ' The exact text "All" lists every department sorted by name; any other label text is
            ' matched as one department name, with no ordering.
            If lbldept.Text = "All" Then
                da = New SqlClient.SqlDataAdapter("SELECT * from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by department ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
                ' Clearing first makes each newly added row's index equal i, which the cell
                ' assignments rely on.
                dgvopdsummary.Rows.Clear()
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(i).Cells("department").Value = ds.Tables(0).Rows(i)("department")
                    dgvopdsummary.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i)("name")
                    dgvopdsummary.Rows(i).Cells("patient").Value = ds.Tables(0).Rows(i)("PatientName")
                    dgvopdsummary.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i)("VisitDate")
                    dgvopdsummary.Rows(i).Cells("receipt").Value = ds.Tables(0).Rows(i)("receiptno")
                    dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i)("TotalAmount")
                Next
            Else
                da = New SqlClient.SqlDataAdapter("SELECT * from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and department = @department", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                da.SelectCommand.Parameters.AddWithValue("@department", lbldept.Text)
                ds.Clear()
                da.Fill(ds)
                dgvopdsummary.Rows.Clear()
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(i).Cells("department").Value = ds.Tables(0).Rows(i)("department")
                    dgvopdsummary.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i)("name")
                    dgvopdsummary.Rows(i).Cells("patient").Value = ds.Tables(0).Rows(i)("PatientName")
                    dgvopdsummary.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i)("VisitDate")
                    dgvopdsummary.Rows(i).Cells("receipt").Value = ds.Tables(0).Rows(i)("receiptno")
                    dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i)("TotalAmount")
                Next
            End If
            ' Val turns each amount into a number, and empty or non-numeric cells count as 0; for
            ' example, amounts 150 and 200.5 give 350.5.
            For k As Integer = 0 To dgvopdsummary.Rows.Count - 1
                amt = amt + Val(dgvopdsummary.Rows(k).Cells("amount").Value)
            Next
            totalrow = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            totalrow = dgvopdsummary.Rows.Add()
            dgvopdsummary.Rows(totalrow).Cells("receipt").Value = "Total"
            dgvopdsummary.Rows(totalrow).Cells("amount").Value = amt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Disposing on close means the report must be opened from a new instance to be shown again.
    ''' </summary>
    Private Sub deptopdsummary_detail_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub deptopdsummary_detail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the report like the Close button.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub deptopdsummary_detail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' summary() must run before total(), because total() skips the total row that summary()
            ' adds above the grid's new-row line.
            summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each += converts the cell Value to Double, and an empty cell counts as 0. For example, with
    ''' rows 100 and 250, then the Total row and the new-row line, RowCount is 4, the loop runs over
    ''' indexes 0 to 1, and lbltotal shows 350.
    ''' </summary>
    Public Sub total()
        Dim amt As Double = 0
        ' Stops at RowCount - 3 to skip the total row that summary() added and the empty new-row
        ' line below it. Including the total would double the figure.
        For i As Integer = 0 To dgvopdsummary.RowCount - 3
            amt += dgvopdsummary.Rows(i).Cells("amount").Value
        Next
        lbltotal.Text = amt
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        ' Any error raised while closing is ignored, so the button never shows a message.
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
