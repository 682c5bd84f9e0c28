' Builds a form that reports investigator visits over a date range and exports the shown grid to
' an Excel workbook. On load, the form opens the shared connection and fills the investigator
' list. A click on Show runs one of three queries, picked by the report type and the chosen
' investigator, binds the result to the grid and writes a count to Label4. A click on Export
' copies the grid into a DataTable and writes it cell by cell into a new workbook. It then saves
' the workbook under a fixed name in Excel's default folder and shows Excel. Export therefore
' reads whatever Show last put in the grid.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Imports System.Windows
Imports System.IO

Namespace gp
Public Class investigatorsummary
    Dim sqlh As New vellenix.Data.SqlHelper
    Dim objclscommonfun As Object
    ''' <summary>
    ''' Every query in this form runs on this helper's con. Load opens it once, and it is never
    ''' closed here, so each Fill finds it open and leaves it open.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty

    Private Sub investigatorsummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form's resources as soon as it closes, so a closed instance cannot be shown
        ' again.
        Me.Dispose()
    End Sub

    Private Sub investigatorsummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Escape closes the form, which then raises FormClosed and disposes it.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub investigatorsummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only when it is closed, so a helper whose connection is
            ' already open is reused as it is.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            ' Both pickers start at the current moment, so the first Show covers today only.
            date1.Value = DateTime.Now
            date2.Value = DateTime.Now
            loaddoctor()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Fills cmbdoctor with each distinct name from refmast in ascending order, then appends "All"
    ''' as the last item. That text is what btnshow_Click compares against to drop the investigator
    ''' filter. Any error leaves the list partly filled and shows no message.
    ''' </summary>
    Sub loaddoctor()
        Try
            ' SuggestAppend with ListItems completes typed text only from the names added below.
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems

            Dim sqladp As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            sqladp = New SqlClient.SqlDataAdapter("select distinct name from refmast order by name asc", objsqlhelper.con)
            ds.Clear()
            sqladp.Fill(ds)
            cmbdoctor.Items.Clear()

            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbdoctor.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
            cmbdoctor.Items.Add("All")

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the grid for the chosen report type. The date range is passed as the pickers' display
    ''' text and converted in SQL with style 105 (dd-mm-yyyy), so the pickers must show dates in
    ''' that order. BETWEEN includes both ends. If the type is empty, the user sees a prompt; a type
    ''' other than Summary, Detail or All does nothing. Any query failure is shown as a message box.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            Dim sqladp As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim t, i As Integer
            t = 0
            If ComboBoxType.Text <> "" Then
                If ComboBoxType.Text = "Summary" Then
                    ' Summary groups the visits by investigator and counts them. This query
                    ' ignores cmbdoctor, so every investigator with a visit in the range gets one
                    ' row.
                    sqladp = New SqlClient.SqlDataAdapter("select investigator as Investigator, count(*) as TotalPatient from viewinvestsummary where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by investigator", objsqlhelper.con)
                    sqladp.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                    sqladp.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                    ds.Clear()
                    sqladp.Fill(ds)
                    ' The source is cleared before the new table is set, so the grid rebuilds its
                    ' columns for the new query's shape.
                    DataGridView1.DataSource = Nothing
                    DataGridView1.DataSource = ds.Tables(0)
                    ' Adds up the per-investigator counts for the total. For example, rows of 3
                    ' and 5 make Label4 show 8.
                    For i = 0 To DataGridView1.Rows.Count - 1
                        t += DataGridView1.Rows(i).Cells("TotalPatient").Value
                    Next
                    Label4.Text = t
                ElseIf ComboBoxType.Text = "Detail" Then
                    ' In Detail and All, only the exact text "All" drops the investigator filter.
                    ' Any other text, even empty, is matched exactly against investigator.
                    If cmbdoctor.Text = "All" Then
                        ' Grouping by every selected column collapses identical rows, so each
                        ' distinct patient, investigator, date and visit shows once. Label4 then
                        ' shows the grid's row count.
                        sqladp = New SqlClient.SqlDataAdapter("SELECT TOP (100) PERCENT pid as PatientID, pname as PatientName, investigator as Investigator, VisitDate, visitid as VisitID FROM viewinvest where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) GROUP BY pid, pname, investigator, VisitDate, visitid ORDER BY visitid", objsqlhelper.con)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                        ds.Clear()
                        sqladp.Fill(ds)
                        DataGridView1.DataSource = Nothing
                        DataGridView1.DataSource = ds.Tables(0)
                        Label4.Text = DataGridView1.Rows.Count
                    ElseIf cmbdoctor.Text <> "All" Then
                        sqladp = New SqlClient.SqlDataAdapter("SELECT TOP (100) PERCENT pid as PatientID, pname as PatientName, investigator as Investigator, VisitDate, visitid as VisitID FROM viewinvest where investigator=@investigator and CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) GROUP BY pid, pname, investigator, VisitDate, visitid ORDER BY visitid", objsqlhelper.con)
                        sqladp.SelectCommand.Parameters.AddWithValue("@investigator", cmbdoctor.Text)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                        ds.Clear()
                        sqladp.Fill(ds)
                        DataGridView1.DataSource = Nothing
                        DataGridView1.DataSource = ds.Tables(0)
                        Label4.Text = DataGridView1.Rows.Count
                    End If
                ElseIf ComboBoxType.Text = "All" Then
                    If cmbdoctor.Text = "All" Then
                        ' The All report has no GROUP BY, so it lists one row per viewinvest row
                        ' with its investigation and remark. A visit with several investigations
                        ' therefore fills several rows.
                        sqladp = New SqlClient.SqlDataAdapter("select [pid] as PatientID,[pname] as PatientName,[investigator] as Investigator,[investigation] as Investigation,[remark] as Remarks,[Address],[CityTownVillage],[VisitDate],[Name],[Degree],[RegNo],[visitid] as VisitID FROM viewinvest where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) ORDER BY visitid", objsqlhelper.con)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                        ds.Clear()
                        sqladp.Fill(ds)
                        DataGridView1.DataSource = Nothing
                        DataGridView1.DataSource = ds.Tables(0)
                        Label4.Text = DataGridView1.Rows.Count
                    ElseIf cmbdoctor.Text <> "All" Then
                        sqladp = New SqlClient.SqlDataAdapter("select [pid] as PatientID,[pname] as PatientName,[investigator] as Investigator,[investigation] as Investigation,[remark] as Remarks,[Address],[CityTownVillage],[VisitDate],[Name],[Degree],[RegNo],[visitid] as VisitID FROM viewinvest where investigator=@investigator and CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) ORDER BY visitid", objsqlhelper.con)
                        sqladp.SelectCommand.Parameters.AddWithValue("@investigator", cmbdoctor.Text)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                        sqladp.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                        ds.Clear()
                        sqladp.Fill(ds)
                        DataGridView1.DataSource = Nothing
                        DataGridView1.DataSource = ds.Tables(0)
                        Label4.Text = DataGridView1.Rows.Count
                    End If
                End If
            Else
                MessageBox.Show("Please select report type")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Exports the current grid under the report type that is selected now. Each branch exits
    ''' before starting Excel if the grid has no columns or no rows. The three branches differ only
    ''' in the file name and the column given a date format.
    ''' </summary>
    Private Sub btnexport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim xlaRun As Excel.Application = Nothing
        Try
            If ComboBoxType.Text = "Summary" Then
                Dim r, c, i As Integer
                If ((DataGridView1.Columns.Count = 0) Or (DataGridView1.Rows.Count = 0)) Then
                    Exit Sub
                End If
                Dim sqlds As New DataSet
                ' The copy table's columns are named from the grid's header texts. Columns added
                ' by name alone are String-typed, so each cell value is stored in the table as
                ' text.
                sqlds.Tables.Add()
                For c = 0 To DataGridView1.ColumnCount - 1
                    sqlds.Tables(0).Columns.Add(DataGridView1.Columns(c).HeaderText)
                Next c
                For r = 0 To DataGridView1.RowCount - 1
                    Dim rw As DataRow = sqlds.Tables(0).NewRow()
                    For i = 0 To DataGridView1.Columns.Count - 1
                        rw(i) = DataGridView1.Rows(r).Cells(i).Value
                    Next
                    sqlds.Tables(0).Rows.Add(rw)
                Next r
                ' xlaRun keeps a reference to the new Excel instance, so the outer Catch can close
                ' it if a later step fails.
                Dim xla As New Excel.ApplicationClass
                xlaRun = xla
                Dim xlb As Excel.Workbook = xla.Workbooks.Add
                Dim xlc As Excel.Worksheet = DirectCast(xlb.ActiveSheet, Excel.Worksheet)
                Dim dt As System.Data.DataTable = sqlds.Tables(0)
                Dim colIndex As Integer = 0
                Dim rowIndex As Integer = 0
                Dim dc As DataColumn
                Dim dr As DataRow
                ' Excel cells are 1-based. Row 1 holds the header names, and data row n goes to
                ' sheet row n + 1; the third data row, for example, lands on row 4.
                For Each dc In dt.Columns
                    colIndex = colIndex + 1
                    xla.Cells(1, colIndex) = dc.ColumnName
                Next
                For Each dr In dt.Rows
                    rowIndex = rowIndex + 1
                    colIndex = 0
                    For Each dc In dt.Columns
                        colIndex = colIndex + 1
                        xla.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                    Next
                Next
                ' AutoFit runs after every cell is written, so the widths match the final content.
                xlc.Columns.AutoFit()
                ' The same fixed name is used on every Summary export, so each export replaces the
                ' previous file in Excel's default folder.
                Dim strFile As String = System.IO.Path.Combine(xla.DefaultFilePath, "Investigator.xls")
                Dim FileOK As Boolean = False
                ' Opening the file for writing creates it if it is absent and then closes it. An
                ' exception here is swallowed, and the code goes on to the delete.
                Try
                    Dim MyFileStream As FileStream = File.OpenWrite(strFile)
                    MyFileStream.Close()
                Catch ex As Exception
                    FileOK = False
                End Try
                ' Any file at the path is removed first, so SaveAs writes a new file rather than
                ' meeting an existing one.
                If System.IO.File.Exists(strFile) Then
                    System.IO.File.Delete(strFile)
                End If
                xlb.SaveAs(strFile)
                ' The saved file is opened again in the same Excel instance, and Excel is made
                ' visible. The instance stays open for the user afterwards.
                xla.Workbooks.Open(strFile)
                xla.Visible = True
            ElseIf ComboBoxType.Text = "Detail" Then
                Dim r, c, i As Integer
                If ((DataGridView1.Columns.Count = 0) Or (DataGridView1.Rows.Count = 0)) Then
                    Exit Sub
                End If
                Dim sqlds As New DataSet
                sqlds.Tables.Add()
                For c = 0 To DataGridView1.ColumnCount - 1
                    sqlds.Tables(0).Columns.Add(DataGridView1.Columns(c).HeaderText)
                Next c
                For r = 0 To DataGridView1.RowCount - 1
                    Dim rw As DataRow = sqlds.Tables(0).NewRow()
                    For i = 0 To DataGridView1.Columns.Count - 1
                        rw(i) = DataGridView1.Rows(r).Cells(i).Value
                    Next
                    sqlds.Tables(0).Rows.Add(rw)
                Next r
                Dim xla As New Excel.ApplicationClass
                xlaRun = xla
                Dim xlb As Excel.Workbook = xla.Workbooks.Add
                Dim xlc As Excel.Worksheet = DirectCast(xlb.ActiveSheet, Excel.Worksheet)
                Dim dt As System.Data.DataTable = sqlds.Tables(0)
                Dim colIndex As Integer = 0
                Dim rowIndex As Integer = 0
                Dim dc As DataColumn
                Dim dr As DataRow
                For Each dc In dt.Columns
                    colIndex = colIndex + 1
                    xla.Cells(1, colIndex) = dc.ColumnName
                Next
                For Each dr In dt.Rows
                    rowIndex = rowIndex + 1
                    colIndex = 0
                    For Each dc In dt.Columns
                        colIndex = colIndex + 1
                        xla.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                    Next
                Next
                xlc.Columns.AutoFit()
                ' In Detail the columns run PatientID, PatientName, Investigator, VisitDate, so
                ' column D holds the visit date and is shown as day-month-year.
                xlc.Range("D:D").NumberFormat = "DD-MM-YYYY"
                Dim strFile As String = System.IO.Path.Combine(xla.DefaultFilePath, "InvestigatorDetail.xls")
                Dim FileOK As Boolean = False
                Try
                    Dim MyFileStream As FileStream = File.OpenWrite(strFile)
                    MyFileStream.Close()
                Catch ex As Exception
                    FileOK = False
                End Try
                If System.IO.File.Exists(strFile) Then
                    System.IO.File.Delete(strFile)
                End If
                xlb.SaveAs(strFile)
                xla.Workbooks.Open(strFile)
                xla.Visible = True
            ElseIf ComboBoxType.Text = "All" Then
                Dim r, c, i As Integer
                If ((DataGridView1.Columns.Count = 0) Or (DataGridView1.Rows.Count = 0)) Then
                    Exit Sub
                End If
                Dim sqlds As New DataSet
                sqlds.Tables.Add()
                For c = 0 To DataGridView1.ColumnCount - 1
                    sqlds.Tables(0).Columns.Add(DataGridView1.Columns(c).HeaderText)
                Next c
                For r = 0 To DataGridView1.RowCount - 1
                    Dim rw As DataRow = sqlds.Tables(0).NewRow()
                    For i = 0 To DataGridView1.Columns.Count - 1
                        rw(i) = DataGridView1.Rows(r).Cells(i).Value
                    Next
                    sqlds.Tables(0).Rows.Add(rw)
                Next r
                Dim xla As New Excel.ApplicationClass
                xlaRun = xla
                Dim xlb As Excel.Workbook = xla.Workbooks.Add
                Dim xlc As Excel.Worksheet = DirectCast(xlb.ActiveSheet, Excel.Worksheet)
                Dim dt As System.Data.DataTable = sqlds.Tables(0)
                Dim colIndex As Integer = 0
                Dim rowIndex As Integer = 0
                Dim dc As DataColumn
                Dim dr As DataRow
                For Each dc In dt.Columns
                    colIndex = colIndex + 1
                    xla.Cells(1, colIndex) = dc.ColumnName
                Next
                For Each dr In dt.Rows
                    rowIndex = rowIndex + 1
                    colIndex = 0
                    For Each dc In dt.Columns
                        colIndex = colIndex + 1
                        xla.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                    Next
                Next
                xlc.Columns.AutoFit()
                ' In All the eighth column, H, is VisitDate, after PatientID, PatientName,
                ' Investigator, Investigation, Remarks, Address and CityTownVillage.
                xlc.Range("H:H").NumberFormat = "DD-MM-YYYY"
                Dim strFile As String = System.IO.Path.Combine(xla.DefaultFilePath, "InvestigatorAll.xls")
                Dim FileOK As Boolean = False
                Try
                    Dim MyFileStream As FileStream = File.OpenWrite(strFile)
                    MyFileStream.Close()
                Catch ex As Exception
                    FileOK = False
                End Try
                If System.IO.File.Exists(strFile) Then
                    System.IO.File.Delete(strFile)
                End If
                xlb.SaveAs(strFile)
                xla.Workbooks.Open(strFile)
                xla.Visible = True
            End If
        Catch ex As Exception
            ' The Excel instance is cleaned up only if one was started. With alerts off, Quit does
            ' not stop on a save prompt, and releasing the COM reference lets the process end.
            ' Errors during this cleanup are ignored, so the original message is still shown.
            If xlaRun IsNot Nothing Then
                Try
                    xlaRun.DisplayAlerts = False
                    xlaRun.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlaRun)
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
