Imports System.Data.SqlClient
Imports gp.vellenix.Data
Imports System.IO 'Importing System.IO namespace 
Imports Microsoft.Office.Interop.Excel
Namespace gp
Public Class FormInPatientOperation
    Dim sqlh As New gp.vellenix.Data.SqlHelper
#Region "load city in grid"

    ''' <summary>
    ''' Fills the patient grid with view rows whose operation date DOO falls in the picked range,
    ''' both ends included. It then refreshes the operation summary grid. Both pickers' text is
    ''' parsed by SQL style 105 as dd-mm-yyyy, so their display format has to match or the
    ''' conversion fails.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet

            ' An empty operation box means no operation filter. Any other text adds a LIKE
            ' condition that matches the trimmed text anywhere in OperationName, so "hern" finds
            ' "Hernia Repair".
            If TextBoxOperation.Text = "" Then

                ' DOO is converted on every row before comparing, and rows are ordered by patient
                ' and then by real date rather than by the stored text.
                da = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOO,105) between CONVERT(datetime, @date1,105)" & " and CONVERT(datetime, @date2,105)" & " order by PatientId,CONVERT(datetime, DOO,105) asc", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                ds.Clear()
                da.Fill(ds)
                ' Clearing the data source first makes the grid rebuild its columns from the new
                ' table instead of keeping the previous layout.
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)
            ElseIf TextBoxOperation.Text <> "" Then
                da = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOO,105) between CONVERT(datetime, @date1,105)" & " and CONVERT(datetime, @date2,105)" & " and OperationName like " & "'%' + @operation + '%'" & " order by PatientId,CONVERT(datetime, DOO,105) asc", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                da.SelectCommand.Parameters.AddWithValue("@operation", TextBoxOperation.Text.Trim)
                ds.Clear()
                da.Fill(ds)
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)
            End If
            ' Subtracts one for the grid's trailing new-row placeholder, so 5 fetched rows plus
            ' the placeholder show 5.
            lbltotalpatient.Text = dgvpatient.Rows.Count - 1

            ' The summary uses the same operation box, so both grids stay in step after each
            ' search.
            loadcitysummary()
            ds.Dispose()
            da.Dispose()

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "load city summary in grid"

    ''' <summary>
    ''' Counts rows per OperationName in the view, skipping rows with an empty DOO. It is not
    ''' limited by the date pickers, so its totals cover every date. With text in the box, only
    ''' operation names containing that text are grouped.
    ''' </summary>
    Public Sub loadcitysummary()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            If TextBoxOperation.Text = "" Then
                da = New SqlDataAdapter("select count(OperationName) As Total, OperationName from ViewInPatientSummary where DOO <> '' group by OperationName", sqlh.con)
                ds.Clear()
                da.Fill(ds)
                dgvcity.DataSource = Nothing
                dgvcity.DataSource = ds.Tables(0)
            ElseIf TextBoxOperation.Text <> "" Then
                da = New SqlDataAdapter("select count(OperationName) As Total, OperationName from ViewInPatientSummary where OperationName like " & "'%' + @operation + '%'" & " and DOO <> '' group by OperationName", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@operation", TextBoxOperation.Text.Trim)
                ds.Clear()
                da.Fill(ds)
                dgvcity.DataSource = Nothing
                dgvcity.DataSource = ds.Tables(0)
            End If

            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Disposing on close releases the form's controls and components, so each opening needs a new
    ''' form instance.
    ''' </summary>
    Private Sub FormInPatientOperation_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form. Keys pressed inside child controls reach this handler only when the
    ''' form's KeyPreview is on.
    ''' </summary>
    Private Sub FormInPatientOperation_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both pickers start at today, so a first search without changes covers a single day. The
    ''' empty box selects the unfiltered query.
    ''' </summary>
    Private Sub FormInPatientOperation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            date1.Value = Date.Now
            date2.Value = Date.Now
            TextBoxOperation.Text = ""
        Catch ex As Exception

        End Try
    End Sub

#Region "Exporting the data to an excel sheet"

    ''' <summary>
    ''' Copies the patient grid into a new table, writes it to a new Excel workbook, saves it under
    ''' Excel's default folder and leaves Excel open on it. An empty grid exits before Excel is
    ''' started.
    ''' </summary>
    Private Sub ButtonExport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport1.Click
        Dim excelApp As ApplicationClass = Nothing
        Try
            If (dgvpatient.Columns.Count = 0 Or dgvpatient.Rows.Count = 0) Then
                Exit Sub
            End If

            ' Table columns take the grid header texts as names. Two columns with the same header
            ' text would make Columns.Add throw, which stops the export with a message.
            Dim dt As New DataSet
            dt.Tables.Add()
            For i As Integer = 0 To dgvpatient.ColumnCount - 1
                dt.Tables(0).Columns.Add(dgvpatient.Columns(i).HeaderText)
            Next
            For j As Integer = 0 To dgvpatient.RowCount - 1
                ' The placeholder row for user entry has no data and is skipped, so only real rows
                ' are exported.
                If dgvpatient.Rows(j).IsNewRow Then Continue For
                Dim dtr As DataRow
                dtr = dt.Tables(0).NewRow()
                For k As Integer = 0 To dgvpatient.Columns.Count - 1
                    ' Cells are copied by position, so table column k always holds grid column k's
                    ' value.
                    dtr(k) = dgvpatient.Rows(j).Cells(k).Value
                Next
                dt.Tables(0).Rows.Add(dtr)
            Next


            ' The Excel instance is left running and made visible for the user. On success nothing
            ' here quits or releases it.
            excelApp = New ApplicationClass()
            Dim excelBook As Workbook = excelApp.Workbooks.Add(Type.Missing)
            Dim excelWorksheet As Worksheet = CType(excelBook.ActiveSheet, Worksheet)

            Dim dataTable As System.Data.DataTable = dt.Tables(0)
            Dim Tcol As Integer = 0

            Dim Trow As Integer = 0
            ' Excel cells are 1-based and written through the application's active sheet, which is
            ' the new book's sheet. Headers go in row 1.
            For Each col As DataColumn In dataTable.Columns
                Tcol += 1
                excelApp.Cells(1, Tcol) = col.ColumnName
            Next
            For Each row As DataRow In dataTable.Rows
                Trow += 1
                Tcol = 0
                For Each col As DataColumn In dataTable.Columns
                    Tcol += 1
                    ' Data starts one row below the headers: the first DataRow has Trow 1 and is
                    ' written to Excel row 2.
                    excelApp.Cells(Trow + 1, Tcol) = row(col.ColumnName)
                Next
            Next
            ' AutoFit runs after all values are in place, so widths fit the longest value in each
            ' column.
            excelWorksheet.Columns.AutoFit()

            'Date column formatting
            excelWorksheet.Range("C:C").NumberFormat = "DD-MM-YYYY"
            ' C, E, H and N are grid columns 3, 5, 8 and 14, so changing the view's column order
            ' moves the date format onto other data.
            excelWorksheet.Range("E:E").NumberFormat = "DD-MM-YYYY"
            excelWorksheet.Range("H:H").NumberFormat = "DD-MM-YYYY"
            excelWorksheet.Range("N:N").NumberFormat = "DD-MM-YYYY"

            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the
            ' same place.
            Dim fileName As String = System.IO.Path.Combine(excelApp.DefaultFilePath, "InPatientOperationData.xls")
            Dim Overwrite As Boolean = False
            Dim fle As FileStream
            Try
                ' Opening the target for writing and closing it at once tests whether it can be
                ' written. A failure here is caught and the export goes on.
                fle = System.IO.File.OpenWrite(fileName)
                fle.Close()
            Catch fleNotOpen As Exception
                Overwrite = False
            End Try

            ' The old file is removed first so SaveAs does not meet an existing file. If the file
            ' is open elsewhere, Delete throws and the export stops with the error shown.
            If System.IO.File.Exists(fileName) Then
                System.IO.File.Delete(fileName)
            End If

            ' The workbook is saved and opened from the saved path before Excel is shown, so the
            ' user sees the file on disk rather than an unsaved book.
            excelBook.SaveAs(fileName)
            excelApp.Workbooks.Open(fileName)
            excelApp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Excel is quit only while still hidden, so a workbook already handed to the user
                ' is never closed. Alerts are turned off so Quit does not stop on a save prompt
                ' for the unsaved book.
                If excelApp IsNot Nothing AndAlso Not excelApp.Visible Then
                    excelApp.DisplayAlerts = False
                    excelApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
                End If
            Catch
            End Try
        End Try

    End Sub

#End Region

#Region "Exporting the data to an excel sheet"

    ''' <summary>
    ''' Exports the operation summary grid the same way, to its own file name, so both exports can
    ''' sit in the default folder together.
    ''' </summary>
    Private Sub ButtonExport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport2.Click
        Dim excelApp As ApplicationClass = Nothing
        Try
            ' The check uses Or rather than OrElse, but both sides are simple counts, so
            ' evaluating both has no side effect.
            If (dgvcity.Columns.Count = 0 Or dgvcity.Rows.Count = 0) Then
                Exit Sub
            End If

            Dim dt As New DataSet
            dt.Tables.Add()
            For i As Integer = 0 To dgvcity.ColumnCount - 1
                dt.Tables(0).Columns.Add(dgvcity.Columns(i).HeaderText)
            Next
            For j As Integer = 0 To dgvcity.RowCount - 1
                If dgvcity.Rows(j).IsNewRow Then Continue For
                Dim dtr As DataRow
                dtr = dt.Tables(0).NewRow()
                For k As Integer = 0 To dgvcity.Columns.Count - 1
                    dtr(k) = dgvcity.Rows(j).Cells(k).Value
                Next
                dt.Tables(0).Rows.Add(dtr)
            Next


            excelApp = New ApplicationClass()
            Dim excelBook As Workbook = excelApp.Workbooks.Add(Type.Missing)
            Dim excelWorksheet As Worksheet = CType(excelBook.ActiveSheet, Worksheet)

            Dim dataTable As System.Data.DataTable = dt.Tables(0)
            Dim Tcol As Integer = 0

            Dim Trow As Integer = 0
            For Each col As DataColumn In dataTable.Columns
                Tcol += 1
                excelApp.Cells(1, Tcol) = col.ColumnName
            Next
            For Each row As DataRow In dataTable.Rows
                Trow += 1
                Tcol = 0
                For Each col As DataColumn In dataTable.Columns
                    Tcol += 1
                    excelApp.Cells(Trow + 1, Tcol) = row(col.ColumnName)
                Next
            Next
            ' The summary has only the count and name columns, so no date formats are applied
            ' here.
            excelWorksheet.Columns.AutoFit()

            Dim fileName As String = System.IO.Path.Combine(excelApp.DefaultFilePath, "InPatientOperationwise.xls")
            Dim Overwrite As Boolean = False
            Dim fle As FileStream
            Try
                fle = System.IO.File.OpenWrite(fileName)
                fle.Close()
            Catch fleNotOpen As Exception
                Overwrite = False
            End Try

            ' As in the patient export, the old file is deleted before SaveAs. If it is locked,
            ' the delete throws and the error is shown.
            If System.IO.File.Exists(fileName) Then
                System.IO.File.Delete(fileName)
            End If

            excelBook.SaveAs(fileName)
            excelApp.Workbooks.Open(fileName)
            excelApp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' This cleanup only closes an Excel instance that was never shown, as in the
                ' patient export.
                If excelApp IsNot Nothing AndAlso Not excelApp.Visible Then
                    excelApp.DisplayAlerts = False
                    excelApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
                End If
            Catch
            End Try
        End Try

    End Sub
#End Region

End Class
End Namespace
