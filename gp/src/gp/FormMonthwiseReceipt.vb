' Shows receipt totals per month in a grid and can export that grid to an Excel workbook. Clicking
' Show runs summary, which reads ViewMonthwiseReceipt through the SqlHelper connection, either for
' the year in ComboBoxYear or for every year when it reads ALL. It fills one grid row per month
' and appends a Total row. Export copies whatever the grid holds at that moment, Total row
' included, so nothing useful is exported until Show has run.
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data
Imports System.IO
Imports gp.vellenix.Data
Namespace gp
Public Class FormMonthwiseReceipt

    ''' <summary>
    ''' Provides the connection that both queries in summary use.
    ''' </summary>
    Dim objshelper As New SqlHelper
    ''' <summary>
    ''' summary shows its own errors in a message box, so this catch only keeps the click handler
    ''' from throwing.
    ''' </summary>
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Try
            summary()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub FormMonthwiseReceipt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub FormMonthwiseReceipt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Closing here raises FormClosed, which disposes the form.
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub FormMonthwiseReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Picks one of three cases from ComboBoxYear.Text: any text other than ALL or empty filters by
    ''' year, ALL reads every row, and empty asks the user to choose a year.
    ''' </summary>
    Sub summary()
        Try

            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            ' The combo text goes in as the @year parameter, so text matching no year leaves only
            ' a Total row of 0.
            If ComboBoxYear.Text <> "ALL" And ComboBoxYear.Text <> "" Then
                da = New SqlClient.SqlDataAdapter("select * from [ViewMonthwiseReceipt] where year=@year  order by month asc", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@year", ComboBoxYear.Text)
                ds.Clear()
                da.Fill(ds)
                ' Clearing first stops a second Show from stacking rows on the old result, and
                ' keeps grid row i paired with dataset row i.
                dgvaccount.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvaccount.Rows.Add()
                    ' The label joins monthname and year with a hyphen, so a monthname of M and a
                    ' year of Y give M-Y.
                    dgvaccount.Rows(i).Cells("month").Value = CStr(ds.Tables(0).Rows(i)("monthname")) & "-" & CStr(ds.Tables(0).Rows(i)("year"))
                    dgvaccount.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i)("totalamount")

                Next
                ' The total is summed from the grid cells rather than the dataset, with Val
                ' turning each cell into a Double; months of 150 and 250.5 give a Total of 400.5.
                Dim y As Double = 0
                For i = 0 To dgvaccount.Rows.Count - 1
                    y = y + Val(dgvaccount.Rows(i).Cells("totalamount").Value)
                Next
                Dim s As Integer = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                s = dgvaccount.Rows.Add()
                dgvaccount.Rows(s).Cells("month").Value = "Total"
                dgvaccount.Rows(s).Cells("totalamount").Value = y
                da.Dispose()
                ds.Dispose()
            ElseIf ComboBoxYear.Text = "ALL" Then
                ' Same filling as the single-year branch but with no parameter; ordering by year,
                ' then month keeps each year's months together.
                da = New SqlClient.SqlDataAdapter("select * from ViewMonthwiseReceipt order by year,month asc", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                dgvaccount.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvaccount.Rows.Add()
                    dgvaccount.Rows(i).Cells("month").Value = CStr(ds.Tables(0).Rows(i)("monthname")) & "-" & CStr(ds.Tables(0).Rows(i)("year"))
                    dgvaccount.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i)("totalamount")

                Next
                Dim y As Double = 0
                For i = 0 To dgvaccount.Rows.Count - 1
                    y = y + Val(dgvaccount.Rows(i).Cells("totalamount").Value)
                Next
                Dim s As Integer = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                s = dgvaccount.Rows.Add()
                dgvaccount.Rows(s).Cells("month").Value = "Total"
                dgvaccount.Rows(s).Cells("totalamount").Value = y
                da.Dispose()
                ds.Dispose()
            ElseIf ComboBoxYear.Text = "" Then
                MessageBox.Show("Please select year")
            End If

        Catch ex As Exception
            ' A failure part way through leaves the grid as far as it got.
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Copies the grid, Total row included, into a new workbook, saves it as MonthwiseReceipt.xls
    ''' and shows Excel. Any failure is shown in a message box.
    ''' </summary>
    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim app As Excel.Application = Nothing
        Try
            If dgvaccount.Columns.Count = 0 Or dgvaccount.Rows.Count = 0 Then Exit Sub

            Dim dt As New DataSet
            dt.Tables.Add() ' creating datatable
            For i As Integer = 0 To dgvaccount.ColumnCount - 1   ' creating columns into datatable as per datagrid
                ' Header texts become the table's column names and later the sheet's first row;
                ' two identical header texts would make Columns.Add throw.
                dt.Tables(0).Columns.Add(dgvaccount.Columns(i).HeaderText)
            Next
            'appending data into datatable from datagrid
            For i As Integer = 0 To dgvaccount.RowCount - 1
                Dim dr As DataRow
                dr = dt.Tables(0).NewRow()
                For k As Integer = 0 To dgvaccount.Columns.Count - 1
                    ' Cells are copied by position, so table column k matches grid column k.
                    dr(k) = dgvaccount.Rows(i).Cells(k).Value
                Next
                dt.Tables(0).Rows.Add(dr)
            Next
            app = New Excel.Application
            Dim Book As Excel.Workbook
            Dim Sheet As Excel.Worksheet
            Book = app.Workbooks.Add
            Sheet = Book.ActiveSheet
            With dt.Tables(0)
                Dim column As Integer = 0
                For Each col As DataColumn In .Columns
                    column += 1
                    app.Cells(1, column) = col.ColumnName
                Next

                ' Sheet rows and columns count from 1 and row 1 holds the headers, so the n-th
                ' grid row lands in sheet row n+1.
                Dim row As Integer = 0
                For Each r As DataRow In .Rows
                    row += 1
                    column = 0
                    For Each col As DataColumn In .Columns
                        column += 1
                        app.Cells(row + 1, column) = r(col.ColumnName)
                    Next
                Next
            End With
            Sheet.Columns.AutoFit()
            ' The workbook always goes to Excel's default file path under one fixed name.
            Dim strName As String = Path.Combine(app.DefaultFilePath, "MonthwiseReceipt.xls")
            Dim NewFile As Boolean = False
            Try
                Dim fs As FileStream = File.OpenWrite(strName)
                fs.Close()
            Catch ex As Exception
                NewFile = False
            End Try

            ' Deleting an existing file first lets SaveAs write the name without an overwrite
            ' prompt.
            If File.Exists(strName) = True Then
                File.Delete(strName)
            End If

            Book.SaveAs(strName)
            ' Excel is left running and visible so the user can work with the saved sheet.
            app.Workbooks.Open(strName)
            app.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Excel is quit and released only if it was never shown, so a window the user already
            ' sees stays open; turning DisplayAlerts off stops a save prompt during Quit.
            If app IsNot Nothing AndAlso Not app.Visible Then
                Try
                    app.DisplayAlerts = False
                    app.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(app)
                Catch
                End Try
            End If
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
