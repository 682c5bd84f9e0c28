' Shows each user's summed receipt amounts for a date range in a grid, then lets the user print
' the grid or export it to Excel. On load, summary() queries the receipt view, using the label
' dates and the doctor field, fills the grid and appends a Total row. total() then re-sums the
' data rows into lbltotal. Callers must set doctor and the date labels before the form loads,
' because Load reads them straight away.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Namespace gp
Public Class FormUserwiseSummary
    ''' <summary>
    ''' Connection used by both queries in summary().
    ''' </summary>
    Private sqlh As New vellenix.Data.SqlHelper
    Dim objclscommonfun
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' "All" returns every user; any other value is matched exactly against Username.
    ''' </summary>
    Public doctor As String
    Public descriptiondata As String


    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub


    ''' <summary>
    ''' Prints a single page: an image of the grid control at its on-screen size, placed at the
    ''' page's top-left corner.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Using bmp As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
            dgvopdsummary.DrawToBitmap(bmp, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
            e.Graphics.DrawImage(bmp, 0, 0)
        End Using
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim app As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            ' An empty grid returns here, before Excel is started.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()
            Dim r As DataRow
            For i As Integer = 0 To dgvopdsummary.ColumnCount - 1
                ' Columns are named by header text, so two equal headers make Add throw; the outer
                ' Catch then reports it before any Excel instance exists.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next
            ' Every grid row is copied, including the Total row.
            For j As Integer = 0 To dgvopdsummary.RowCount - 1
                r = ds.Tables(0).NewRow()
                For l As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    r(l) = dgvopdsummary.Rows(j).Cells(l).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next

            app = New Microsoft.Office.Interop.Excel.Application
            Dim workBook As Microsoft.Office.Interop.Excel.Workbook = app.Workbooks.Add(Type.Missing)
            Dim workSheet As Microsoft.Office.Interop.Excel.Worksheet = workBook.ActiveSheet
            Dim table As DataTable = ds.Tables(0)
            Dim c, R1 As Integer
            R1 = 0
            ' Excel cells are 1-based: row 1 holds the headers, and data row R1 goes to row R1 +
            ' 1, so the first data row lands in row 2.
            For Each column As DataColumn In table.Columns
                c = c + 1
                app.Cells(1, c) = column.ColumnName
            Next
            For Each row As DataRow In table.Rows
                R1 = R1 + 1
                c = 0
                For Each column As DataColumn In table.Columns
                    c = c + 1
                    app.Cells(R1 + 1, c) = row(column.ColumnName)
                Next
            Next
            workSheet.Columns.AutoFit()
            ' Fixed file name in Excel's default folder, so each export replaces the previous one.
            Dim file As String = System.IO.Path.Combine(app.DefaultFilePath, "userwise_receiptsummary.xls")
            Dim result As Boolean = False
            Dim fs As System.IO.FileStream
            Try
                fs = System.IO.File.OpenWrite(file)
                fs.Close()
            Catch ex As Exception
                result = False
            End Try
            ' Deleting the old file first stops SaveAs from asking whether to overwrite it.
            If System.IO.File.Exists(file) Then
                System.IO.File.Delete(file)
            End If
            workBook.SaveAs(file)
            app.Workbooks.Open(file)
            app.Visible = True
        Catch ex As Exception
            ' On failure, the hidden Excel instance is quit without prompts and its COM reference
            ' is released. Cleanup errors are swallowed so the original message still reaches the
            ' user.
            If app IsNot Nothing Then
                Try
                    app.DisplayAlerts = False
                    app.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(app)
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try

    End Sub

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
    ''' Both dates and visitdate are parsed with SQL Server style 105 (dd-mm-yyyy), so the label
    ''' text must use that form; BETWEEN includes both end dates. Result row i is written to grid
    ''' row i, which assumes the grid starts empty.
    ''' </summary>
    Public Sub summary()
        Try
            Dim dt As New DataTable()
            Dim da As New System.Data.SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            If doctor = "All" Then
                da = New System.Data.SqlClient.SqlDataAdapter("SELECT Username, sum(TotalAmount) as TotalAmount,[Name] from viewuserwisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by Username,[Name] order by Username ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
            Else
                da = New System.Data.SqlClient.SqlDataAdapter("SELECT Username, sum(TotalAmount) as TotalAmount,[Name] from viewuserwisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and Username=@doctor group by Username,[Name] order by Username ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ' A Nothing doctor is sent as an empty string, which matches only blank usernames.
                da.SelectCommand.Parameters.AddWithValue("@doctor", If(doctor, String.Empty))
                ds.Clear()
                da.Fill(ds)
            End If


            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("description").Value = ds.Tables(0).Rows(i).Item("Username")
                dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i).Item("TotalAmount")
                dgvopdsummary.Rows(i).Cells("doctorname").Value = ds.Tables(0).Rows(i).Item("Name")
            Next
            Dim sum As Double
            ' Val turns text that isn't numeric, or an empty cell, into 0. Example: amounts 1200.5
            ' and 300 give a sum of 1500.5.
            For j As Integer = 0 To dgvopdsummary.Rows.Count - 1
                sum = sum + Val(dgvopdsummary.Rows(j).Cells("amount").Value)
            Next
            Dim k As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            k = dgvopdsummary.Rows.Add()
            dgvopdsummary.Rows(k).Cells("description").Value = "Total"
            dgvopdsummary.Rows(k).Cells("amount").Value = sum

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The loop adds the amount cells through late-bound addition and writes the result to
    ''' lbltotal. Any error is swallowed, leaving the label unchanged. Example: two data rows, the
    ''' Total row and the new-row line give RowCount 4, so rows 0 and 1 are summed. With no data,
    ''' RowCount is 2, the loop never runs and the label shows 0.
    ''' </summary>
    Public Sub total()
        Try
            Dim sum As Double = 0
            Dim i As Integer
            ' Stops at RowCount - 3 to skip the Total row from summary(), which would otherwise
            ' double the figure, and the empty new-row line below it.
            For i = 0 To dgvopdsummary.RowCount - 3
                sum = sum + dgvopdsummary.Rows(i).Cells("amount").Value
            Next
            lbltotal.Text = sum
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Releases the form's resources once it has closed; errors are ignored.
    ''' </summary>
    Private Sub FormUserwiseSummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormUserwiseSummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' summary() has to run before total(), because total() reads the rows that summary() adds.
    ''' </summary>
    Private Sub FormUserwiseSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosed, which disposes it.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
