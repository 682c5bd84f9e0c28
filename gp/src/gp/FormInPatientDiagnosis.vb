' Searches the ViewInPatientSummary view for rows whose DOD falls between the two picked dates,
' optionally narrowed to a FinalDiagnosis containing the typed text, and binds them to dgvpatient
' with a row count. Each successful search then calls loadcitysummary, which fills dgvcity with
' per-diagnosis totals using the same diagnosis text but no date range. Either grid can be
' exported through Excel interop: its cells are copied into a DataTable, written cell by cell into
' a new workbook, saved under Excel's default folder and reopened for the user. Every query runs
' on the connection exposed by sqlh.
Imports System.Data.SqlClient

Namespace gp
Public Class FormInPatientDiagnosis
    ''' <summary>
    ''' Holds the connection shared by all queries; SqlDataAdapter.Fill opens a closed connection
    ''' itself and leaves it closed again afterwards.
    ''' </summary>
    Dim sqlh As New vellenix.Data.SqlHelper


    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click

        ' Any failure is reported in a message, and the grids keep their previous contents.
        Try

            ' A new adapter and DataSet are built on every click, so no results or parameters
            ' carry over between searches.
            Dim cmdload As New SqlDataAdapter
            Dim ds As New DataSet

            ' Only an exactly empty box takes the unfiltered query; a box holding only spaces
            ' takes the other branch, where Trim turns it into an empty pattern and '%' + '' + '%'
            ' matches every non-null FinalDiagnosis.
            If TextBoxDiagnosis.Text = "" Then


                ' Style 105 reads dd-mm-yyyy text, so "05-03-2024" is 5 March; DOD and both picker
                ' texts must be in that form for the range and ordering to work as dates, and any
                ' other form makes CONVERT fail and the error is shown.
                cmdload = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOD,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by PatientId,CONVERT(datetime, DOD,105) asc", sqlh.con)
                cmdload.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                cmdload.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                ds.Clear()
                cmdload.Fill(ds)
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)

            ElseIf TextBoxDiagnosis.Text <> "" Then

                ' The typed text is sent as a parameter, so quotes in it cannot alter the SQL, but
                ' % and _ typed by the user still act as LIKE wildcards inside the contains match.
                cmdload = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOD,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and FinalDiagnosis like '%' + @diagnosis + '%' order by PatientId,CONVERT(datetime, DOD,105) asc", sqlh.con)
                cmdload.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                cmdload.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                cmdload.SelectCommand.Parameters.AddWithValue("@diagnosis", TextBoxDiagnosis.Text.Trim)
                ds.Clear()
                cmdload.Fill(ds)
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)

            End If

            ' One is taken off for the trailing new-entry row the grid shows when it allows adding
            ' rows; for example 12 fetched rows give Rows.Count 13 and a label of 12.
            lbltotalpatient.Text = dgvpatient.Rows.Count - 1

            ' Refreshes the summary grid after every search so both grids reflect the same
            ' diagnosis text.
            loadcitysummary()


            ds.Dispose()
            cmdload.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Counts rows per FinalDiagnosis, keeping only rows whose DOD is not an empty string; a NULL
    ''' DOD also fails that test. Errors are shown in a message and dgvcity keeps its previous
    ''' contents.
    ''' </summary>
    Sub loadcitysummary()

        Try

            Dim cmdload As New SqlDataAdapter
            Dim ds As New DataSet

            If TextBoxDiagnosis.Text = "" Then

                ' count(FinalDiagnosis) skips NULLs, so rows with no diagnosis form one group
                ' whose Total is 0.
                cmdload = New SqlDataAdapter("select count(FinalDiagnosis) As Total, FinalDiagnosis from ViewInPatientSummary where DOD <> '' group by FinalDiagnosis", sqlh.con)
                ds.Clear()
                cmdload.Fill(ds)
                dgvcity.DataSource = Nothing
                dgvcity.DataSource = ds.Tables(0)

            ElseIf TextBoxDiagnosis.Text <> "" Then

                cmdload = New SqlDataAdapter("select count(FinalDiagnosis) As Total, FinalDiagnosis from ViewInPatientSummary where FinalDiagnosis like '%' + @diagnosis + '%' and DOD <> '' group by FinalDiagnosis", sqlh.con)
                cmdload.SelectCommand.Parameters.AddWithValue("@diagnosis", TextBoxDiagnosis.Text.Trim)
                ds.Clear()
                cmdload.Fill(ds)
                dgvcity.DataSource = Nothing
                dgvcity.DataSource = ds.Tables(0)

            End If
            cmdload.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FormInPatientDiagnosis_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Releases the form's controls once it has closed; any error during disposal is
            ' ignored.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The form's own KeyDown sees keys pressed inside child controls only when KeyPreview is
    ''' enabled.
    ''' </summary>
    Private Sub FormInPatientDiagnosis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then

                Me.Close()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormInPatientDiagnosis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Both pickers start on today, so a first search without changes covers only today's
            ' DOD.
            date1.Value = Now
            date2.Value = Now
            TextBoxDiagnosis.Text = ""

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies dgvpatient into a DataTable named by header text, so two columns with the same header
    ''' make Columns.Add throw and the export ends with a message.
    ''' </summary>
    Private Sub ButtonExport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport1.Click
        Dim xlApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' When the grid shows a new-entry row, an empty result still has Rows.Count 1 and so
            ' exports a sheet holding only the header row.
            If dgvpatient.Columns.Count = 0 Or dgvpatient.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As System.Data.DataSet
            'creating the dataset
            ds = New DataSet
            'adding a table to the dataset
            ds.Tables.Add()

            'Adding column to the Datatable of the dataset same as the Datagridview
            For col As Integer = 0 To dgvpatient.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvpatient.Columns(col).HeaderText)
            Next
            'Adding Rows to the Datatable of the dataset same as the Datagridview
            For row As Integer = 0 To dgvpatient.RowCount - 1
                If dgvpatient.Rows(row).IsNewRow Then Continue For
                Dim dr As System.Data.DataRow
                dr = ds.Tables(0).NewRow
                For col As Integer = 0 To dgvpatient.Columns.Count - 1
                    ' Columns added by name alone are of type String, so every value, dates
                    ' included, is stored as text in the DataTable.
                    dr(col) = dgvpatient.Rows(row).Cells(col).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next

            xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
            Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
            Dim missing As Object = System.Reflection.Missing.Value
            xlWorkBook = xlApp.Workbooks.Add(missing)
            xlWorkSheet = xlWorkBook.ActiveSheet


            Dim dt As System.Data.DataTable = ds.Tables(0)
            Dim c As Integer = 0
            Dim r As Integer = 0

            For Each dc As System.Data.DataColumn In dt.Columns
                c += 1
                ' Excel cells are 1-based; the header fills row 1, and data row r goes to sheet
                ' row r + 1, so the first record lands on row 2.
                xlApp.Cells(1, c) = dc.ColumnName
            Next


            For Each dr As System.Data.DataRow In dt.Rows
                r += 1
                c = 0
                For Each dc As System.Data.DataColumn In dt.Columns
                    c += 1


                    xlApp.Cells(r + 1, c) = dr(dc.ColumnName)
                Next
            Next
            'Best Fit
            xlWorkSheet.Columns.AutoFit()

            'Number Format
            xlWorkSheet.Range("C:C").NumberFormat = "DD-MM-YYYY"
            ' C, E, H and N are the 3rd, 5th, 8th and 14th grid columns, so these formats follow
            ' the column order SELECT * returns from the view; a change to that order moves the
            ' formats onto other data.
            xlWorkSheet.Range("E:E").NumberFormat = "DD-MM-YYYY"
            xlWorkSheet.Range("H:H").NumberFormat = "DD-MM-YYYY"
            xlWorkSheet.Range("N:N").NumberFormat = "DD-MM-YYYY"

            'Save File
            Dim filena As String
            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the
            ' same place.
            filena = System.IO.Path.Combine(xlApp.DefaultFilePath, "InPatientDiagnosisData.xls")

            Dim bol As Boolean = False
            ' A failure to open the file here is swallowed; the delete and SaveAs that follow
            ' raise any real access problem.
            Try

                'open file_name file
                Dim filestr As System.IO.FileStream = System.IO.File.OpenWrite(filena)

                'close the file
                filestr.Close()
            Catch ex As Exception
                bol = False
            End Try

            'deleting the file
            If System.IO.File.Exists(filena) Then
                ' Removing an existing copy stops SaveAs from halting on Excel's overwrite prompt.
                ' If the file is locked, Delete throws and the export ends with a message.
                System.IO.File.Delete(filena)
            End If

            ' The fixed file name means each export replaces the previous one in the same folder.
            xlWorkBook.SaveAs(filena, missing, missing, missing, missing, missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, missing, missing, missing, missing, missing)

            'open the file
            xlApp.Workbooks.Open(filena, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing)
            ' Once Excel is visible the workbook belongs to the user, and the cleanup below no
            ' longer closes it.
            xlApp.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Excel is shut and released only if it was never shown, so a failure after
                ' display leaves the user's window open; errors here are ignored so the first
                ' message stands.
                If xlApp IsNot Nothing AndAlso Not xlApp.Visible Then
                    xlApp.DisplayAlerts = False
                    xlApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                End If
            Catch
            End Try
        End Try

    End Sub


    ''' <summary>
    ''' Repeats the dgvpatient export for dgvcity, differing only in the file name and in setting no
    ''' date formats, so a change to one export usually needs the same change in the other.
    ''' </summary>
    Private Sub ButtonExport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport2.Click
        Dim xlApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            If dgvcity.Columns.Count = 0 Or dgvcity.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As System.Data.DataSet
            'creating the dataset
            ds = New DataSet
            'adding a table to the dataset
            ds.Tables.Add()

            'Adding column to the Datatable of the dataset same as the Datagridview
            For col As Integer = 0 To dgvcity.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvcity.Columns(col).HeaderText)
            Next
            'Adding Rows to the Datatable of the dataset same as the Datagridview
            For row As Integer = 0 To dgvcity.RowCount - 1
                If dgvcity.Rows(row).IsNewRow Then Continue For
                Dim dr As System.Data.DataRow
                dr = ds.Tables(0).NewRow
                For col As Integer = 0 To dgvcity.Columns.Count - 1
                    dr(col) = dgvcity.Rows(row).Cells(col).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next

            xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
            Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
            Dim missing As Object = System.Reflection.Missing.Value
            xlWorkBook = xlApp.Workbooks.Add(missing)
            xlWorkSheet = xlWorkBook.ActiveSheet


            Dim dt As System.Data.DataTable = ds.Tables(0)
            Dim c As Integer = 0
            Dim r As Integer = 0

            For Each dc As System.Data.DataColumn In dt.Columns
                c += 1
                xlApp.Cells(1, c) = dc.ColumnName
            Next


            For Each dr As System.Data.DataRow In dt.Rows
                r += 1
                c = 0
                For Each dc As System.Data.DataColumn In dt.Columns
                    c += 1


                    xlApp.Cells(r + 1, c) = dr(dc.ColumnName)
                Next
            Next
            'Best Fit
            xlWorkSheet.Columns.AutoFit()

            'Save File
            Dim filena As String
            ' Uses a different file name from the patient export, so the two exports do not
            ' overwrite each other.
            filena = System.IO.Path.Combine(xlApp.DefaultFilePath, "InPatientDiagnosiswise.xls")

            Dim bol As Boolean = False
            Try

                'open file_name file
                Dim filestr As System.IO.FileStream = System.IO.File.OpenWrite(filena)

                'close the file
                filestr.Close()
            Catch ex As Exception
                bol = False
            End Try

            'deleting the file
            If System.IO.File.Exists(filena) Then
                System.IO.File.Delete(filena)
            End If

            xlWorkBook.SaveAs(filena, missing, missing, missing, missing, missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, missing, missing, missing, missing, missing)

            'open the file
            xlApp.Workbooks.Open(filena, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing, missing)
            xlApp.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                If xlApp IsNot Nothing AndAlso Not xlApp.Visible Then
                    xlApp.DisplayAlerts = False
                    xlApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                End If
            Catch
            End Try
        End Try
    End Sub
End Class
End Namespace
