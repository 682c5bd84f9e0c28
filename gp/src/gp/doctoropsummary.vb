' A form that shows the amount billed per name in a date range: summary() queries viewdeptdetail,
' fills the grid dgvopdsummary and appends a Total row, then total() sums the grid again into
' lbltotal. The labels lbldept, lbldate1 and lbldate2 must already hold the filter and the dates
' when the form loads, since Load runs summary() and then total() in that order. The grid is the
' shared state for the other actions: printing draws it as a picture, and export copies it cell by
' cell into a new Excel workbook.
Imports System.Data.SqlClient

Imports System.Drawing.Printing

Imports System.IO

Imports Microsoft.Office.Interop


Imports gp.vellenix.Data

Namespace gp
Public Class doctoropsummary

    ''' <summary>
    ''' Its connection is handed to each data adapter in summary().
    ''' </summary>
    Dim sqlh As New SqlHelper
    Dim objclscommonfun

    Dim objsqlhelper As New SqlHelper


    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click


        ' HasMorePages is never set, so PrintPage runs once and the job is a single page.
        PrintDocument1.Print()

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The grid is drawn at its current on-screen size and placed at the page's top-left
        ' corner, so only what fits that size is printed.
        Dim bm As Bitmap = New Bitmap(Me.dgvopdsummary.Width, Me.dgvopdsummary.Height)

        Me.dgvopdsummary.DrawToBitmap(bm, New Rectangle(0, 0, dgvopdsummary.Width, Me.dgvopdsummary.Height))

        e.Graphics.DrawImage(bm, 0, 0)
        bm.Dispose()

    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click

        Dim xlapp As Excel.ApplicationClass = Nothing
        Try
            ' Exports nothing when the grid has no columns or no rows.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            ' Columns take the grid's header text as their names, so two columns with the same
            ' header text would throw and end in the outer Catch.
            Dim newds As New DataSet

            newds.Tables.Add()

            For i As Integer = 0 To dgvopdsummary.ColumnCount - 1
                newds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next

            For i As Integer = 0 To dgvopdsummary.RowCount - 1
                Dim NewRow As DataRow = newds.Tables(0).NewRow
                For c As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    NewRow(c) = dgvopdsummary.Rows(i).Cells(c).Value
                Next
                newds.Tables(0).Rows.Add(NewRow)
            Next


            xlapp = New Excel.ApplicationClass
            Dim xlworkbook1 As Excel.Workbook
            Dim xlWorkSheet1 As Excel.Worksheet

            xlworkbook1 = xlapp.Workbooks.Add

            xlWorkSheet1 = xlworkbook1.ActiveSheet
            With newds.Tables(0)

                Dim colcount As Integer = 0
                Dim Rowcount As Integer = 0
                For Each col As DataColumn In .Columns

                    colcount = colcount + 1

                    ' Excel cells are 1-based: headers fill row 1 and data starts at row 2, so the
                    ' first DataRow (Rowcount 1) goes to sheet row 2.
                    xlapp.Cells(1, colcount) = col.ColumnName

                Next

                For Each row As DataRow In .Rows
                    Rowcount = Rowcount + 1
                    colcount = 0
                    For Each col As DataColumn In .Columns

                        colcount = colcount + 1

                        xlapp.Cells(Rowcount + 1, colcount) = row(col.ColumnName)

                    Next

                Next

            End With
            xlWorkSheet1.Columns.AutoFit()


            ' The name is made absolute against Excel's own folder, where SaveAs puts a bare name.
            Dim FilePath As String = Path.Combine(xlapp.DefaultFilePath, "doctorwise_opd_summary.xls")

            Dim IsOpen As Boolean = False

            Try
                Dim F As FileStream = File.OpenWrite(FilePath)
                F.Close()
            Catch ex As Exception
                IsOpen = False
            End Try

            ' An existing file is deleted first so SaveAs does not stop to ask about overwriting
            ' it.
            If System.IO.File.Exists(FilePath) = True Then
                System.IO.File.Delete(FilePath)
            End If

            xlworkbook1.SaveAs(FilePath)

            xlapp.Workbooks.Open(FilePath)

            ' On success Excel stays open for the user and is neither quit nor released here.
            xlapp.Visible = True
        Catch ex As Exception
            If xlapp IsNot Nothing Then
                Try
                    ' Alerts are turned off so Quit cannot block on a save prompt for the unsaved
                    ' workbook.
                    xlapp.DisplayAlerts = False
                    xlapp.Quit()
                Catch
                End Try
                releaseObject(xlapp)
            End If
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Drops the COM reference, then GC.Collect runs in Finally whether or not the release failed.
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
    ''' "All" in lbldept returns one row per name in name order; any other text filters on that
    ''' exact name. Both dates and visitdate are converted with SQL Server style 105 (dd-mm-yyyy),
    ''' so the labels must use that layout.
    ''' </summary>
    Public Sub summary()

        Try
            Dim dt = New DataTable()
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim total As Double


            If lbldept.Text = "All" Then
                da = New SqlClient.SqlDataAdapter("SELECT name, sum(totalamount) as amount from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by name order by name ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
                ' Cells are set through index i, which matches the added row only because the grid
                ' was emptied just before.
                dgvopdsummary.Rows.Clear()

                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i)("name")
                    dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i)("amount")

                Next
            Else
                ' Grouping a single name gives at most one row.
                da = New SqlClient.SqlDataAdapter("SELECT name, sum(totalamount) as amount from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and name = @name group by name", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                da.SelectCommand.Parameters.AddWithValue("@name", lbldept.Text)
                ds.Clear()
                da.Fill(ds)
                dgvopdsummary.Rows.Clear()

                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i)("name")
                    dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i)("amount")

                Next


            End If

            ' Sums the query rows before the Total row exists. For example, amounts of 150 and 250
            ' give a Total row of 400.
            For i As Integer = 0 To dgvopdsummary.Rows.Count - 1
                total += Val(dgvopdsummary.Rows(i).Cells("amount").Value)
            Next

            Dim a As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            a = dgvopdsummary.Rows.Add()
            dgvopdsummary.Rows(a).Cells("doctor").Value = "Total"
            dgvopdsummary.Rows(a).Cells("amount").Value = total

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
       
    End Sub

    ''' <summary>
    ''' Must run after summary(); stopping at RowCount - 3 leaves out the Total row and the empty
    ''' new-row line below it, so the Total is not counted twice.
    ''' </summary>
    Sub total()
        Dim tot As Double = 0
        For i As Integer = 0 To dgvopdsummary.RowCount - 3
            ' With two data rows, RowCount is 4 (data, Total, new-row line), so i runs from 0 to
            ' 1.
            tot = tot + dgvopdsummary.Rows(i).Cells("amount").Value
        Next

        ' Ends up with the same figure as the grid's Total row.
        lbltotal.Text = tot
    End Sub

    Private Sub doctoropsummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Frees the form's controls as soon as it closes, so this instance is not shown again.
        Me.Dispose()
    End Sub

    Private Sub doctoropsummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub doctoropsummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' total() depends on the Total row that summary() appends, so this order matters.
            summary()
            total()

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
End Class
End Namespace
