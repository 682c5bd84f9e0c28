' Lists in-patient admissions from the SQL Server view ViewInPatientSummary for a date range,
' optionally filtered by city/town/village and by area, and shows per-city and per-area counts
' beside them. The two combo boxes hold values read from viewcity and viewarea plus an "All"
' entry, and their text decides which WHERE clause each query gets. btnshow fills the patient grid
' and then calls loadcitysummary and loadareasummary, which read the same combo boxes. Three
' export buttons each copy one grid into a new Excel workbook through Office interop, save it in
' Excel's default folder under a fixed name and leave Excel open.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Office.Interop
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Namespace gp
Public Class FormInPatientSummary
    ''' <summary>
    ''' Helper whose con connection is passed to every SqlDataAdapter in this form; Fill opens a
    ''' closed connection itself and closes it again afterwards.
    ''' </summary>
    Dim sqlh As New vellenix.Data.SqlHelper


    ''' <summary>
    ''' Disposes the form once it has closed; any exception from that is swallowed.
    ''' </summary>
    Private Sub FormInPatientSummary_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormInPatientSummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form, which then runs the FormClosed handler above.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormInPatientSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both pickers start at today. The queries later send their Text back to SQL Server
            ' as dd-mm-yyyy text.
            date1.Value = Date.Now
            date2.Value = Date.Now
            ' Seeding each combo with "All" lets the unfiltered branches of btnshow run before
            ' ButtonLoad has filled the real lists.
            cmbarea.Items.Add("All")
            cmbcity.Items.Add("All")


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills cmbcity and cmbarea from the two lookup views, each sorted ascending, and puts "All"
    ''' after the names; any failure is shown in a message box.
    ''' </summary>
    Sub loadcity()
        Try

            Dim district_da As SqlDataAdapter
            Dim district_dt As DataSet
            district_da = New SqlDataAdapter()
            district_dt = New DataSet()
            district_da = New SqlDataAdapter("SELECT CityTownVillage from viewcity order by CityTownVillage asc", sqlh.con)
            district_dt.Clear()
            district_da.Fill(district_dt)

            cmbcity.Items.Clear()
            ' One item per row of the city query, in the view's sorted order.
            For i = 0 To district_dt.Tables(0).Rows.Count - 1
                cmbcity.Items.Add(district_dt.Tables(0).Rows(i)("CityTownVillage"))
            Next
            cmbcity.Items.Add("All")

            ' The same DataSet is reused: Clear empties the rows but keeps Tables(0), and this
            ' Fill adds an Area column to that table, so the loop below reads only Area from the
            ' new rows.
            district_da = New SqlDataAdapter("SELECT Area from viewarea order by Area asc", sqlh.con)
            district_dt.Clear()
            district_da.Fill(district_dt)

            cmbarea.Items.Clear()
            For i = 0 To district_dt.Tables(0).Rows.Count - 1
                cmbarea.Items.Add(district_dt.Tables(0).Rows(i)("Area"))
            Next
            cmbarea.Items.Add("All")

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub ButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoad.Click
        Try
            ' Errors inside loadcity are already shown there, so this outer catch only guards the
            ' call itself.
            Call loadcity()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Picks one of four queries from the two combo texts, where "All" drops that filter, binds the
    ''' result to dgvpatient, shows a row total and then refreshes both summary grids. Any
    ''' exception, such as an unparsable date, is shown in a message box.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Dim da As SqlDataAdapter
        Dim ds As DataSet
        Try
            da = New SqlDataAdapter()
            ds = New DataSet
            If cmbcity.Text = "All" And cmbarea.Text = "All" Then
                ' Style 105 is dd-mm-yyyy, so the picker's date is sent as text in that order for
                ' the range to match. BETWEEN includes both end dates. Example:
                ' 01-03-2024 to 01-03-2024 returns that single day.
                da = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOA,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by PatientId,CONVERT(datetime, DOA,105) asc", sqlh.con)
                ' Date.Parse reads the picker's Text with the current culture, and the invariant
                ' dd-MM-yyyy string drops any time part, so both ends are whole days.
                da.SelectCommand.Parameters.AddWithValue("@date1", Date.Parse(date1.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                da.SelectCommand.Parameters.AddWithValue("@date2", Date.Parse(date2.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                ds.Clear()
                da.Fill(ds)
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)

            ElseIf cmbcity.Text <> "All" And cmbarea.Text = "All" Then
                ' City filter only; the text in cmbcity must equal CityTownVillage exactly.
                da = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOA,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and CityTownVillage=@city order by PatientId,CONVERT(datetime, DOA,105) asc", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", Date.Parse(date1.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                da.SelectCommand.Parameters.AddWithValue("@date2", Date.Parse(date2.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                da.SelectCommand.Parameters.AddWithValue("@city", cmbcity.Text)
                ds.Clear()
                da.Fill(ds)
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)

            ElseIf cmbcity.Text = "All" And cmbarea.Text <> "All" Then
                ' Area filter only, with the same date range.
                da = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOA,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and Area=@area order by PatientId,CONVERT(datetime, DOA,105) asc", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", Date.Parse(date1.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                da.SelectCommand.Parameters.AddWithValue("@date2", Date.Parse(date2.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                da.SelectCommand.Parameters.AddWithValue("@area", cmbarea.Text)
                ds.Clear()
                da.Fill(ds)
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)
            ElseIf cmbcity.Text <> "All" And cmbarea.Text <> "All" Then
                ' Both filters apply together, so a row must match the city and the area.
                da = New SqlDataAdapter("SELECT * from ViewInPatientSummary where CONVERT(datetime, DOA,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and CityTownVillage=@city and Area=@area order by PatientId,CONVERT(datetime, DOA,105) asc", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", Date.Parse(date1.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                da.SelectCommand.Parameters.AddWithValue("@date2", Date.Parse(date2.Text).ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
                da.SelectCommand.Parameters.AddWithValue("@city", cmbcity.Text)
                da.SelectCommand.Parameters.AddWithValue("@area", cmbarea.Text)
                ds.Clear()
                da.Fill(ds)
                dgvpatient.DataSource = Nothing
                dgvpatient.DataSource = ds.Tables(0)
            End If
            ' Shows the grid's row count less one, the trailing new-row entry that the export
            ' loops also skip; for example 12 grid rows give a total of 11.
            lbltotalpatient.Text = dgvpatient.Rows.Count - 1
            ds.Dispose()
            da.Dispose()
            ' The summaries read the same combo text but not the dates, so their counts cover
            ' every admission with a non-empty DOA.
            Call loadcitysummary()
            Call loadareasummary()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Counts rows per CityTownVillage, either for every city or only the chosen one, and binds the
    ''' result to dgvcity. Errors are swallowed silently.
    ''' </summary>
    Sub loadcitysummary()
        Try
            Dim da As SqlDataAdapter
            Dim ds As DataSet
            da = New SqlDataAdapter()
            ds = New DataSet()
            If cmbcity.Text = "All" Then
                ' DOA <> '' leaves out rows with an empty admission date; each result row holds
                ' one city and its count.
                da = New SqlDataAdapter("select count(CityTownVillage) As Total, CityTownVillage from ViewInPatientSummary where DOA <> '' group by CityTownvillage", sqlh.con)
                ds.Clear()
                da.Fill(ds)
                dgvcity.DataSource = Nothing
                dgvcity.DataSource = ds.Tables(0)
            ElseIf cmbcity.Text <> "All" Then
                da = New SqlDataAdapter("select count(CityTownVillage) As Total, CityTownVillage from ViewInPatientSummary where CityTownVillage=@city and DOA <> '' group by CityTownvillage", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@city", cmbcity.Text)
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
    ''' <summary>
    ''' Counts rows per Area and binds them to dgvarea. Branches are tested in order: city "All"
    ''' with area "All" or a chosen area, then a chosen city with area "All" or a chosen area.
    ''' Errors are swallowed silently.
    ''' </summary>
    Sub loadareasummary()
        Try
            Dim da As SqlDataAdapter
            Dim ds As DataSet
            da = New SqlDataAdapter()
            ds = New DataSet()
            If cmbcity.Text = "All" And cmbarea.Text = "All" Then
                da = New SqlDataAdapter("select count(Area) As Total, Area from ViewInPatientSummary where DOA <> '' group by Area", sqlh.con)
                ds.Clear()
                da.Fill(ds)
                dgvarea.DataSource = Nothing
                dgvarea.DataSource = ds.Tables(0)

            ElseIf cmbcity.Text = "All" And cmbarea.Text <> "All" Then
                da = New SqlDataAdapter("select count(Area) As Total, Area from ViewInPatientSummary where Area=@area and DOA <> '' group by Area", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@area", cmbarea.Text)
                ds.Clear()
                da.Fill(ds)
                dgvarea.DataSource = Nothing
                dgvarea.DataSource = ds.Tables(0)
            ElseIf cmbcity.Text <> "" And cmbarea.Text = "All" Then
                da = New SqlDataAdapter("select count(Area) As Total, Area from ViewInPatientSummary where CityTownVillage=@city and DOA <> '' group by Area", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@city", cmbcity.Text)
                ds.Clear()
                da.Fill(ds)
                dgvarea.DataSource = Nothing
                dgvarea.DataSource = ds.Tables(0)
            ElseIf cmbcity.Text <> "" And cmbarea.Text <> "All" Then
                ' With both filters the result has at most one row, the chosen area inside the
                ' chosen city.
                da = New SqlDataAdapter("select count(Area) As Total, Area from ViewInPatientSummary where CityTownVillage=@city and Area=@area and DOA <> '' group by Area", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@city", cmbcity.Text)
                da.SelectCommand.Parameters.AddWithValue("@area", cmbarea.Text)
                ds.Clear()
                da.Fill(ds)
                dgvarea.DataSource = Nothing
                dgvarea.DataSource = ds.Tables(0)
            End If


            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the patient grid into a DataTable, writes it to a new Excel workbook, saves it under
    ''' a fixed name and shows Excel. A failure is shown and a still hidden Excel is quit.
    ''' </summary>
    Private Sub ButtonExport1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExport1.Click
        Dim fileOK As Boolean
        Dim app As Excel.ApplicationClass = Nothing
        Try
            ' Nothing to export when the grid has no columns or no rows.
            If dgvpatient.Columns.Count = 0 Or dgvpatient.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As DataSet = New DataSet()
            ' Copies the schema of the DataGridView to the DataSet.   
            ds.Tables.Add()
            For i As Integer = 0 To dgvpatient.ColumnCount - 1
                ' DataTable column names come from the grid header texts, so two columns with the
                ' same header make Add throw and the export stops in the catch below.
                ds.Tables(0).Columns.Add(dgvpatient.Columns(i).HeaderText)
            Next

            ' Popluates the table with data from DataGridView.   
            For i As Integer = 0 To dgvpatient.RowCount - 1
                ' The editable grid's placeholder row holds no data and is left out.
                If dgvpatient.Rows(i).IsNewRow Then Continue For
                Dim row As DataRow = ds.Tables(0).NewRow()
                For j As Integer = 0 To dgvpatient.Columns.Count - 1
                    row(j) = dgvpatient.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(row)
            Next

            ' Starts a new, hidden Excel process; it becomes visible only after the save succeeds.
            app = New Excel.ApplicationClass()
            Dim workbooK As Excel.Workbook = app.Workbooks.Add(System.Reflection.Missing.Value)

            Dim worksheeT As Excel.Worksheet = workbooK.ActiveSheet

            Dim table As DataTable = ds.Tables(0)
            Dim columnIndex As Integer = 0
            Dim rowIndex As Integer = 0
            For Each column As DataColumn In table.Columns
                columnIndex += 1
                ' app.Cells addresses the active sheet, which is the sheet of the workbook just
                ' added; row 1 holds the headers.
                app.Cells(1, columnIndex) = column.ColumnName
            Next
            For Each row As DataRow In table.Rows
                rowIndex += 1
                columnIndex = 0
                For Each column As DataColumn In table.Columns
                    columnIndex += 1
                    ' Data starts at Excel row 2: the first DataRow has rowIndex 1 and goes to row
                    ' 2, the tenth to row 11.
                    app.Cells(rowIndex + 1, columnIndex) = (row(column.ColumnName))
                Next
            Next
            worksheeT.Columns.AutoFit()
            ' AutoFit runs before these four columns get the dd-mm-yyyy display format.
            worksheeT.Range("C:C").NumberFormat = "DD-MM-YYYY"
            worksheeT.Range("E:E").NumberFormat = "DD-MM-YYYY"
            worksheeT.Range("H:H").NumberFormat = "DD-MM-YYYY"
            worksheeT.Range("N:N").NumberFormat = "DD-MM-YYYY"
            ' The file goes in Excel's default file folder, and each export replaces the previous
            ' file of the same name.
            Dim FileName As String = Path.Combine(app.DefaultFilePath, "INPATIENTREGDATA.xls")
            fileOK = False
            Try
                ' Opens and closes the file for writing; if it does not exist yet this creates it
                ' empty, so the Exists check below finds it and deletes it. An exception here is
                ' caught and the code goes on.
                Dim filestr As FileStream = File.OpenWrite(FileName)
                filestr.Close()
            Catch ex As Exception
                fileOK = False
            End Try
            If System.IO.File.Exists(FileName) Then
                ' Deleting first lets SaveAs write the name without meeting an existing file; if
                ' the file is locked, Delete throws and the catch below runs.
                System.IO.File.Delete(FileName)
            End If
            workbooK.SaveAs(FileName)
            app.Workbooks.Open(FileName)
            ' Once visible, Excel is left running for the user and is not released here.
            app.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Only an Excel that never became visible is quit, with alerts off so no save prompt
            ' blocks Quit, and its COM reference is released.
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

    ''' <summary>
    ''' Exports dgvcity the same way as ButtonExport1, without date formatting, to a file of its
    ''' own.
    ''' </summary>
    Private Sub ButtonExport2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExport2.Click
        Dim fileOK As Boolean
        Dim app As Excel.ApplicationClass = Nothing
        Try
            ' No export when the city summary is empty or has no columns.
            If dgvcity.Columns.Count = 0 Or dgvcity.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As DataSet = New DataSet()
            ' Copies the schema of the DataGridView to the DataSet.   
            ds.Tables.Add()
            For i As Integer = 0 To dgvcity.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvcity.Columns(i).HeaderText)
            Next

            ' Popluates the table with data from DataGridView.   
            For i As Integer = 0 To dgvcity.RowCount - 1
                If dgvcity.Rows(i).IsNewRow Then Continue For
                Dim row As DataRow = ds.Tables(0).NewRow()
                For j As Integer = 0 To dgvcity.Columns.Count - 1
                    row(j) = dgvcity.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(row)
            Next

            app = New Excel.ApplicationClass()
            Dim workbooK As Excel.Workbook = app.Workbooks.Add(System.Reflection.Missing.Value)

            Dim worksheeT As Excel.Worksheet = workbooK.ActiveSheet

            Dim table As DataTable = ds.Tables(0)
            Dim columnIndex As Integer = 0
            Dim rowIndex As Integer = 0
            For Each column As DataColumn In table.Columns
                columnIndex += 1
                app.Cells(1, columnIndex) = column.ColumnName
            Next
            For Each row As DataRow In table.Rows
                rowIndex += 1
                columnIndex = 0
                For Each column As DataColumn In table.Columns
                    columnIndex += 1
                    ' Same layout as the patient export: headers in row 1, DataRow n in Excel row
                    ' n + 1.
                    app.Cells(rowIndex + 1, columnIndex) = (row(column.ColumnName))
                Next
            Next
            worksheeT.Columns.AutoFit()
            ' A separate fixed name, so this export replaces only its own earlier file.
            Dim FileName As String = Path.Combine(app.DefaultFilePath, "INPATIENTREGDATACITYWISE.xls")
            fileOK = False
            Try
                Dim filestr As FileStream = File.OpenWrite(FileName)
                filestr.Close()
            Catch ex As Exception
                fileOK = False
            End Try
            If System.IO.File.Exists(FileName) Then
                System.IO.File.Delete(FileName)
            End If
            workbooK.SaveAs(FileName)
            app.Workbooks.Open(FileName)
            app.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' As in ButtonExport1, a hidden Excel is quit and released after a failure, while a
            ' visible one is left open.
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

    ''' <summary>
    ''' Exports dgvarea in the same way as dgvcity, to its own fixed file name.
    ''' </summary>
    Private Sub ButtonExport3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExport3.Click
        Dim fileOK As Boolean
        Dim app As Excel.ApplicationClass = Nothing
        Try
            ' No export when the area summary is empty or has no columns.
            If dgvarea.Columns.Count = 0 Or dgvarea.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As DataSet = New DataSet()
            ' Copies the schema of the DataGridView to the DataSet.   
            ds.Tables.Add()
            For i As Integer = 0 To dgvarea.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvarea.Columns(i).HeaderText)
            Next

            ' Popluates the table with data from DataGridView.   
            For i As Integer = 0 To dgvarea.RowCount - 1
                If dgvarea.Rows(i).IsNewRow Then Continue For
                Dim row As DataRow = ds.Tables(0).NewRow()
                For j As Integer = 0 To dgvarea.Columns.Count - 1
                    row(j) = dgvarea.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(row)
            Next

            app = New Excel.ApplicationClass()
            Dim workbooK As Excel.Workbook = app.Workbooks.Add(System.Reflection.Missing.Value)

            Dim worksheeT As Excel.Worksheet = workbooK.ActiveSheet

            Dim table As DataTable = ds.Tables(0)
            Dim columnIndex As Integer = 0
            Dim rowIndex As Integer = 0
            For Each column As DataColumn In table.Columns
                columnIndex += 1
                app.Cells(1, columnIndex) = column.ColumnName
            Next
            For Each row As DataRow In table.Rows
                rowIndex += 1
                columnIndex = 0
                For Each column As DataColumn In table.Columns
                    columnIndex += 1
                    app.Cells(rowIndex + 1, columnIndex) = (row(column.ColumnName))
                Next
            Next
            worksheeT.Columns.AutoFit()
            ' Area-wise counts get their own file in Excel's default folder, replaced on each
            ' export.
            Dim FileName As String = Path.Combine(app.DefaultFilePath, "INPATIENTREGDATAAREAWISE.xls")
            fileOK = False
            Try
                ' Same probe as in the other exports: it may create the file, which the delete
                ' below then removes before SaveAs.
                Dim filestr As FileStream = File.OpenWrite(FileName)
                filestr.Close()
            Catch ex As Exception
                fileOK = False
            End Try
            If System.IO.File.Exists(FileName) Then
                System.IO.File.Delete(FileName)
            End If
            workbooK.SaveAs(FileName)
            app.Workbooks.Open(FileName)
            app.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' After a failure, only an Excel that is still hidden is quit and released.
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
End Class
End Namespace
