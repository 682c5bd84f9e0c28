' Lists patients from habitsummaryview whose registration date falls between two picked dates,
' counts "Yes" answers for smoking, alcohol and drug abuse, and stores those counts in one graph
' row. Show runs summary and then totalamount, which reads the grid that summary has just filled,
' so that order matters. After both succeed, the graph button appears and opens habitgraph_repot.
' Export copies the grid through a DataTable into a new Excel workbook, saves it in Excel's
' default folder and opens it. The load handler opens objsqlhelper's connection, and the update
' reuses it; summary reads through the separate sqlh helper.
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Imports Excel = Microsoft.Office.Interop.Excel
Namespace gp
Public Class habit_summary_rpt
    Dim sqlh As New SqlHelper
    Private objclscommonfun As Object
    Private objsqlhelper As New SqlHelper
    Dim sql As String = String.Empty

    Public Sub summary()
        Dim dat As New DataTable
        Dim da As New SqlDataAdapter
        Dim ds As New DataSet
        ' CONVERT style 105 reads dd-mm-yyyy, and the pickers' Text is passed as a string, so the
        ' picker display format has to match that style. BETWEEN includes both end dates.
        da = New SqlDataAdapter("SELECT * from habitsummaryview where CONVERT(datetime, Regdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) ", sqlh.con)
        da.SelectCommand.Parameters.AddWithValue("@fromdate", date1.Text)
        da.SelectCommand.Parameters.AddWithValue("@todate", date2.Text)
        ds.Clear()
        da.Fill(ds)
        ' Clearing first keeps grid row i aligned with dataset row i, so Rows(i) always addresses
        ' the row just added.
        dgvhabitgrid.Rows.Clear()
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step 1
            dgvhabitgrid.Rows.Add()
            dgvhabitgrid.Rows(i).Cells("pid").Value = ds.Tables(0).Rows(i).Item("id")
            dgvhabitgrid.Rows(i).Cells("pname").Value = ds.Tables(0).Rows(i).Item("PatientName")
            dgvhabitgrid.Rows(i).Cells("pregdate").Value = ds.Tables(0).Rows(i).Item("RegDate")
            dgvhabitgrid.Rows(i).Cells("psmoke").Value = ds.Tables(0).Rows(i).Item("smoke")
            dgvhabitgrid.Rows(i).Cells("palcohol").Value = ds.Tables(0).Rows(i).Item("alcohol")
            ' The drugabuse column lands in the ptobacco cell. totalamount counts it as tobacco
            ' and writes it back to drugabuse.
            dgvhabitgrid.Rows(i).Cells("ptobacco").Value = ds.Tables(0).Rows(i).Item("drugabuse")

        Next
    End Sub

    Private Sub habit_summary_rpt_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close frees the form and its controls, so showing it again needs a new
        ' instance.
        Me.Dispose()
    End Sub

    Private Sub habit_summary_rpt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub habit_summary_rpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened once here and left open, because totalamount's ExecuteNonQuery
        ' expects it to be open already.
        If objsqlhelper.con.State = ConnectionState.Closed Then
            objsqlhelper.con.Open()
        End If
        ' Both pickers start at today, so the first Show covers only today's registrations.
        date1.Value = DateTime.Now
        date2.Value = DateTime.Now

        ' Hidden until a Show finishes without error, so the graph cannot be opened before the
        ' graph row has been written.
        btngraph.Visible = False
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click

        Try
            summary()
            ' An exception from either call skips the line below, so the graph button stays
            ' hidden.
            totalamount()
            btngraph.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub totalamount()
        Try
            Dim totsmoke As Integer = 0
            Dim totalcohol As Integer = 0
            Dim tottobacco As Integer = 0
            Dim cmd As SqlCommand
            For i As Integer = 0 To dgvhabitgrid.Rows.Count - 1 Step 1

                ' Only cells equal to "Yes" are counted. Any other value, including an empty cell,
                ' adds nothing.
                If dgvhabitgrid.Rows(i).Cells("psmoke").Value = "Yes" Then
                    totsmoke = totsmoke + 1
                End If

                If dgvhabitgrid.Rows(i).Cells("palcohol").Value = "Yes" Then
                    totalcohol = totalcohol + 1
                End If


                If dgvhabitgrid.Rows(i).Cells("ptobacco").Value = "Yes" Then
                    tottobacco = tottobacco + 1
                End If
            Next

            lblsmoke.Text = totsmoke
            lblalcohol.Text = totalcohol
            lbltobacco.Text = tottobacco
            ' The total is the grid's row count less one. For example, a grid of 6 rows gives 5.
            lbltotal.Text = dgvhabitgrid.Rows.Count - 1
            ' Only the row with id 1 is overwritten, so each Show replaces the totals from the
            ' previous range. If that row is missing, nothing is saved, and any error here is
            ' passed on to the caller.
            sql = "UPDATE habit4_graph SET smoke = @smoke, alcohol = @alcohol, drugabuse = @drugabuse, totalpatient = @totalpatient, fromdate = @fromdate, todate = @todate where id = 1"
            cmd = New SqlCommand(sql, objsqlhelper.con)
            ' Values are taken from the label text, so the counts are sent as strings and the
            ' dates in the pickers' display format.
            cmd.Parameters.AddWithValue("@smoke", lblsmoke.Text)
            cmd.Parameters.AddWithValue("@alcohol", lblalcohol.Text)
            cmd.Parameters.AddWithValue("@drugabuse", lbltobacco.Text)
            cmd.Parameters.AddWithValue("@totalpatient", lbltotal.Text)
            cmd.Parameters.AddWithValue("@fromdate", date1.Text)
            cmd.Parameters.AddWithValue("@todate", date2.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Throw
        End Try

    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim xlap As Excel.Application = Nothing
        Try
            ' An empty grid returns here before Excel is started, so no stray Excel process is
            ' left behind.
            If dgvhabitgrid.Columns.Count = 0 Or dgvhabitgrid.Rows.Count = 0 Then
                Return
            End If
            Dim i As Integer
            Dim ds As DataSet = New DataSet

            ' Header texts become the column names, so the Excel headings match the grid. Two
            ' columns with the same header text would make Columns.Add throw.
            ds.Tables.Add()
            For i = 0 To dgvhabitgrid.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvhabitgrid.Columns(i).HeaderText)
            Next
            Dim r As DataRow
            For i = 0 To dgvhabitgrid.RowCount - 1
                r = ds.Tables(0).NewRow
                For j As Integer = 0 To dgvhabitgrid.Columns.Count - 1
                    r(j) = dgvhabitgrid.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next
            xlap = New Excel.Application
            Dim xlwk As Excel.Workbook = xlap.Workbooks.Add
            Dim xlst As Excel.Worksheet = xlwk.ActiveSheet
            Dim tbl As DataTable = ds.Tables(0)
            Dim col As DataColumn
            Dim row As DataRow
            Dim ci As Integer = 0
            Dim ri As Integer = 0
            '// Export Column Names
            For Each col In tbl.Columns
                ci += 1
                ' Excel cells are 1-based and row 1 holds the headings, so data row ri goes to
                ' sheet row ri+1. For example, the first data row is written to row 2.
                xlap.Cells(1, ci) = col.ColumnName
            Next
            '// Export Rows
            For Each row In tbl.Rows
                ri += 1
                ci = 0
                For Each col In tbl.Columns
                    ci += 1
                    xlap.Cells(ri + 1, ci) = row.Item(col.ColumnName)
                Next
            Next
            xlst.Columns.AutoFit()
            ' Column C is the third grid column, so the date format lands on whatever column is
            ' third in the grid's order.
            xlst.Range("C:C").NumberFormat = "DD-MM-YYYY"
            Dim sSavePath As String = System.IO.Path.Combine(xlap.DefaultFilePath, "habit_summary.xls")
            Dim bExportSuccess As Boolean = False
            Try
                ' Opening and closing a write stream fails if the path is not writable, but that
                ' error is swallowed here, so the save below still runs.
                Dim Fs As System.IO.FileStream = System.IO.File.OpenWrite(sSavePath)
                Fs.Close()
            Catch ex As Exception
                bExportSuccess = False
            End Try
            ' An existing file is removed first so SaveAs does not stop to ask about overwriting.
            ' The path is in Excel's default folder, where SaveAs puts the file.
            If System.IO.File.Exists(sSavePath) Then
                System.IO.File.Delete(sSavePath)
            End If
            xlwk.SaveAs(sSavePath)
            xlap.Workbooks.Open(sSavePath)
            ' Excel is shown only at the very end, so the catch can detect an unfinished export by
            ' Visible still being False.
            xlap.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Excel is quit only if it is not yet visible, so a window the user can already
                ' see stays open. Errors during cleanup are ignored.
                If xlap IsNot Nothing AndAlso Not xlap.Visible Then
                    xlap.DisplayAlerts = False
                    xlap.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlap)
                End If
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Setting obj to Nothing changes only this ByVal parameter, not the caller's variable.
    ''' GC.Collect runs whether or not the release succeeded.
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

    Private Sub btngraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngraph.Click
        Try
            ' This uses the form's default instance. Any error opening it is reported in a message
            ' box.
            habitgraph_repot.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
End Namespace
