' Loads paid amounts for a date range into a grid, grouped by payment mode, name and visit date,
' adds a Total row, and shows the grand total in a label. On load, summary() queries the
' viewuserwisereceipt view over the connection of sqlh and fills dgvopdsummary, then total() reads
' the same grid back. The public doctor field chooses the filter: "All" returns every payment
' mode, and any other value is matched against paymentmode. The grid is also the source for
' printing, which draws it as an image, and for export, which copies its cells into a new Excel
' workbook and opens it.
Imports System.Data.SqlClient

Namespace gp
Public Class FormPaymentmodeSummary
    Dim sqlh As New vellenix.Data.SqlHelper
    Private objclscommonfun
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Read by summary() as the paymentmode filter, so it must be set before the form loads; a
    ''' value of Nothing is not equal to "All" and is sent as an empty string.
    ''' </summary>
    Public doctor As String
    Public descriptiondata As String


    Private Sub FormPaymentmodeSummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormPaymentmodeSummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Windows.Forms.Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormPaymentmodeSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' summary() must run before total(), because total() skips the Total row that summary()
            ' adds above the grid's new-row line.
            summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Captures the grid as it appears on screen at its current size, so the page shows only
        ' what fits inside the control's bounds.
        Dim bmp As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bmp, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bmp, 0, 0)
        bmp.Dispose()
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim excelapp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            Dim Ds As DataSet
            ' An empty grid exits before Excel is started, so no workbook is created.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Ds = New DataSet
            Ds.Tables.Add()
            ' Header texts become the DataTable column names; two equal header texts would make
            ' Columns.Add throw, which the outer Catch shows in a message box.
            For c As Integer = 0 To dgvopdsummary.ColumnCount - 1
                Ds.Tables(0).Columns.Add(dgvopdsummary.Columns(c).HeaderText)
            Next
            ' Every grid row is copied, the Total row included, so the sheet carries the same
            ' lines as the screen.
            For j As Integer = 0 To dgvopdsummary.RowCount - 1
                Dim row As DataRow
                row = Ds.Tables(0).NewRow
                For i As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    row(i) = dgvopdsummary.Rows(j).Cells(i).Value
                Next
                Ds.Tables(0).Rows.Add(row)
            Next
            excelapp = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim workbook As Microsoft.Office.Interop.Excel.Workbook
            Dim sheet As Microsoft.Office.Interop.Excel.Worksheet
            workbook = excelapp.Workbooks.Add
            sheet = workbook.ActiveSheet
            Dim DT As DataTable = Ds.Tables(0)
            Dim iColIndex As Integer = 0
            Dim iRowIndex As Integer = 0
            For Each col As DataColumn In DT.Columns
                iColIndex = iColIndex + 1
                ' Excel cells are 1-based, and row 1 holds the headers.
                excelapp.Cells(1, iColIndex) = col.ColumnName
            Next
            For Each row As DataRow In DT.Rows
                iRowIndex = iRowIndex + 1
                iColIndex = 0
                For Each col As DataColumn In DT.Columns
                    iColIndex = iColIndex + 1
                    ' Data starts one row below the headers: the first DataRow (iRowIndex 1) goes
                    ' to Excel row 2, the second to row 3.
                    excelapp.Cells(iRowIndex + 1, iColIndex) = row(col.ColumnName)
                Next
            Next
            sheet.Columns.AutoFit()
            Dim path As String = System.IO.Path.Combine(excelapp.DefaultFilePath, "paymentmode_receiptsummary.xls")
            Dim book1 As Boolean = False
            Try
                Dim testFile As System.IO.FileStream = System.IO.File.OpenWrite(path)
                testFile.Close()
            Catch ex As Exception
                book1 = False
            End Try
            ' Removing an existing file first lets SaveAs write to the fixed name without stopping
            ' at an overwrite question.
            If (System.IO.File.Exists(path)) Then
                System.IO.File.Delete(path)
            End If
            workbook.SaveAs(path, Type.Missing, _
   Type.Missing, Type.Missing, Type.Missing, Type.Missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Type.Missing, Type.Missing, _
        Type.Missing, Type.Missing, Type.Missing)
            ' The saved file is opened again and Excel is made visible, leaving the user with the
            ' workbook on disk and the sheet on screen.
            excelapp.Workbooks.Open(path, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            excelapp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Excel is quit only while still hidden, so a failure after the workbook is shown
                ' leaves it open for the user.
                If excelapp IsNot Nothing AndAlso Not excelapp.Visible Then
                    excelapp.DisplayAlerts = False
                    excelapp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelapp)
                End If
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Releases a COM reference and then forces a garbage collection in Finally, which runs whether
    ''' or not the release succeeded.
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

    Public Sub summary()
        Try
            Dim dt As New DataTable
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet()
            ' Both queries sum paid per paymentmode, Name and VisitDate, giving one grid row per
            ' such combination, ordered by date.
            If doctor = "All" Then
                da = New SqlDataAdapter("SELECT paymentmode, sum(paid) as PaidAmount,[Name], VisitDate " & _
                                        "from viewuserwisereceipt " & _
                                        "where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) " & _
                                        "group by paymentmode,[Name],VisitDate " & _
                                        "order by CONVERT(datetime, VisitDate,105) ASC", sqlh.con)
                ' Style 105 parses dates as dd-mm-yyyy, so both labels and the view's visitdate
                ' text must be in that form or CONVERT fails and the error is shown.
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
            Else
                da = New SqlDataAdapter("SELECT paymentmode, sum(paid) as PaidAmount,[Name],VisitDate " & _
                                        "from viewuserwisereceipt " & _
                                        "where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) " & _
                                        "and paymentmode=@paymentmode " & _
                                        "group by paymentmode,[Name],VisitDate " & _
                                        "order by CONVERT(datetime, VisitDate,105) ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ' If() turns a Nothing filter into an empty string, so the parameter still
                ' receives a string value.
                da.SelectCommand.Parameters.AddWithValue("@paymentmode", If(doctor, String.Empty))
                ds.Clear()
                da.Fill(ds)
            End If
            Dim y As Integer
            ' Assumes the grid has no data rows yet, as on load: each added row is addressed by y,
            ' not by the index Rows.Add returns.
            For y = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(y).Cells("description").Value = ds.Tables(0).Rows(y).Item("paymentmode")
                dgvopdsummary.Rows(y).Cells("amount").Value = ds.Tables(0).Rows(y).Item("PaidAmount")
                dgvopdsummary.Rows(y).Cells("doctorname").Value = ds.Tables(0).Rows(y).Item("Name")
                dgvopdsummary.Rows(y).Cells("visitdate").Value = ds.Tables(0).Rows(y).Item("VisitDate")
            Next y
            'this loop is used for adding all the total amount.
            Dim s As Double
            ' Val yields 0 for the empty new-row line and for empty cells, so looping over every
            ' grid row does not change the sum.
            For y = 0 To dgvopdsummary.Rows.Count - 1
                s += Val(dgvopdsummary.Rows(y).Cells("amount").Value)
            Next y
            Dim i As Integer
            i = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            i = dgvopdsummary.Rows.Add()
            dgvopdsummary.Rows(i).Cells("description").Value = "Total"
            dgvopdsummary.Rows(i).Cells("amount").Value = s

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub total()
        Try
            Dim sum As Double
            sum = 0
            Dim k As Integer
            ' The loop stops at RowCount - 3 to leave out the Total row that summary() added and the
            ' empty new-row line below it. Without that, the label would show double the amount.
            For k = 0 To dgvopdsummary.RowCount - 3
                ' With three data rows of 100, 250 and 50, RowCount is 5 (three data rows, Total,
                ' new row), so k runs 0 to 2 and the sum is 400.
                sum = sum + dgvopdsummary.Rows(k).Cells("amount").Value
            Next k
            ' Any error here is swallowed, and the label keeps whatever text it had before.
            lbltotal.Text = sum
        Catch ex As Exception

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
