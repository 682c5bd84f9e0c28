' Shows receipt description lines for a date range in a grid, filtered by the department label and
' the public doctor field, and lets the user print the grid or export it to Excel. On load,
' summary queries viewdescription2, fills the grid and appends a Total row, and total then sums
' the grid again into lbltotal. The caller must set doctor and the lbldept, lbldate1 and lbldate2
' labels before the form loads, because the queries read them. Printing and export both work from
' the grid's current contents, so both include the Total row.
Imports System.IO
Namespace gp
Public Class descriptiondetail
    ''' <summary>
    ''' Supplies the connection that every query in summary runs on.
    ''' </summary>
    Dim sqlh As New gp.vellenix.Data.SqlHelper()
    Dim objclscommonfun As [Object]
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper()
    ''' <summary>
    ''' Doctor name to filter by; "All" turns the filter off, and Nothing is sent to the query as an
    ''' empty string.
    ''' </summary>
    Public doctor As String
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        ' Prints one page; the PrintPage handler below supplies what is drawn on it.
        PrintDocument1.Print()
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Takes a snapshot of the grid as it appears on screen, at its control size, so rows
        ' scrolled out of view are not printed; HasMorePages is left false, so the output is
        ' always one page.
        Dim bm As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bm, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bm, 0, 0)
        bm.Dispose()
    End Sub
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim ExcelApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' An empty grid has nothing to export, so the method returns before Excel is started.
            If (dgvopdsummary.Columns.Count = 0) Or (dgvopdsummary.Rows.Count = 0) Then
                Exit Sub
            End If
            Dim _DATAsET As New DataSet()
            _DATAsET.Tables.Add()

            Dim I As Integer
            Dim J As Integer
            ' Header texts become DataTable column names, so two grid columns with the same header
            ' text make Columns.Add throw, which lands in the outer catch.
            For I = 0 To dgvopdsummary.ColumnCount - 1
                _DATAsET.Tables(0).Columns.Add(dgvopdsummary.Columns(I).HeaderText)
            Next I

            ' Copies every grid row, the appended Total row included, cell by cell by column
            ' position.
            For J = 0 To dgvopdsummary.RowCount - 1

                Dim DRo As DataRow = _DATAsET.Tables(0).NewRow()
                For K As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    DRo(K) = dgvopdsummary.Rows(J).Cells(K).Value
                Next K
                _DATAsET.Tables(0).Rows.Add(DRo)
            Next J
            ExcelApp = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim wb As Microsoft.Office.Interop.Excel.Workbook = ExcelApp.Workbooks.Add
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet = wb.ActiveSheet
            Dim dtclm As DataTable = _DATAsET.Tables(0)
            Dim indclm As Integer = 0
            Dim indrow As Integer = 0
            For Each dcInn As System.Data.DataColumn In dtclm.Columns
                indclm = indclm + 1
                ' Excel cells are 1-based and row 1 holds the headers, so grid row 0 lands in
                ' sheet row 2 and grid column 0 in column A.
                ExcelApp.Cells(1, indclm) = dcInn.ColumnName
            Next
            For Each drowInn As System.Data.DataRow In dtclm.Rows
                indrow = indrow + 1
                indclm = 0
                For Each dcInn As System.Data.DataColumn In dtclm.Columns
                    indclm = indclm + 1
                    ExcelApp.Cells(indrow + 1, indclm) = drowInn(dcInn.ColumnName)
                Next
            Next
            ws.Columns.AutoFit()
            ' Gives the whole first column a day-month-year display format.
            ws.Range("A:A").NumberFormat = "DD-MM-YYYY"
            ' The path is in Excel's default folder, where SaveAs puts the file.
            Dim Export_To_Path As String = Path.Combine(ExcelApp.DefaultFilePath, "description_detail.xls")
            Dim IsAccessible As Boolean = False
            Try
                Dim fs As FileStream = System.IO.File.OpenWrite(Export_To_Path)
                fs.Close()
            Catch exp As Exception
                IsAccessible = False
            End Try
            ' Removes any earlier export so SaveAs writes to a path with no file on it.
            If System.IO.File.Exists(Export_To_Path) Then
                System.IO.File.Delete(Export_To_Path)
            End If
            wb.SaveAs(Export_To_Path)
            ' Opens the saved file and makes Excel visible so the user sees the result; Excel is
            ' then left running for them to close.
            ExcelApp.Workbooks.Open(Export_To_Path)
            ExcelApp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Only an Excel that never became visible is quit here; once shown, it is left to
                ' the user.
                If ExcelApp IsNot Nothing AndAlso Not ExcelApp.Visible Then
                    ExcelApp.DisplayAlerts = False
                    ExcelApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(ExcelApp)
                End If
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Releases a COM reference and forces a garbage collection; a failure is shown in a message
    ''' box instead of being thrown.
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
    ''' Fills the grid for the dates in lbldate1 and lbldate2, picking one of four queries by
    ''' whether lbldept and doctor are "All", then adds a Total row. Grid rows are addressed by the
    ''' loop index jl, so the grid must be empty when this starts.
    ''' </summary>
    Public Sub summary()
        Try

            Dim cotable As New DataTable
            Dim codap As New SqlClient.SqlDataAdapter
            Dim coda As New DataSet

            ' lbldept "All" drops the description filter; any other text is matched against the
            ' description column.
            If lbldept.Text = "All" Then
                If doctor = "All" Then

                    ' Style 105 in CONVERT reads dd-mm-yyyy text, so visitdate and both label
                    ' texts must be in that form; BETWEEN keeps both end dates.
                    codap = New SqlClient.SqlDataAdapter("SELECT * from viewdescription2 where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by receiptno ASC", sqlh.con)
                    codap.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                    coda.Clear()
                    codap.Fill(coda)
                    Dim jl As Integer
                    For jl = 0 To coda.Tables(0).Rows.Count - 1
                        dgvopdsummary.Rows.Add()
                        dgvopdsummary.Rows(jl).Cells("Description").Value = coda.Tables(0).Rows(jl)("Description")
                        dgvopdsummary.Rows(jl).Cells("Amount").Value = coda.Tables(0).Rows(jl)("amount")
                        dgvopdsummary.Rows(jl).Cells("DoctorName").Value = coda.Tables(0).Rows(jl)("Name")
                        dgvopdsummary.Rows(jl).Cells("PatientName").Value = coda.Tables(0).Rows(jl)("patientname")
                        dgvopdsummary.Rows(jl).Cells("VisitDate").Value = coda.Tables(0).Rows(jl)("visitdate")
                        dgvopdsummary.Rows(jl).Cells("Receiptno").Value = coda.Tables(0).Rows(jl)("receiptno")
                    Next
                Else
                    ' Same query narrowed to one doctor by the Name column.
                    codap = New SqlClient.SqlDataAdapter("SELECT * from viewdescription2 where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and Name=@doctor order by receiptno ASC", sqlh.con)
                    codap.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@doctor", If(doctor, ""))
                    coda.Clear()
                    codap.Fill(coda)
                    Dim jl As Integer
                    For jl = 0 To coda.Tables(0).Rows.Count - 1
                        dgvopdsummary.Rows.Add()
                        dgvopdsummary.Rows(jl).Cells("Description").Value = coda.Tables(0).Rows(jl)("Description")
                        dgvopdsummary.Rows(jl).Cells("Amount").Value = coda.Tables(0).Rows(jl)("amount")
                        dgvopdsummary.Rows(jl).Cells("DoctorName").Value = coda.Tables(0).Rows(jl)("Name")
                        dgvopdsummary.Rows(jl).Cells("PatientName").Value = coda.Tables(0).Rows(jl)("patientname")
                        dgvopdsummary.Rows(jl).Cells("VisitDate").Value = coda.Tables(0).Rows(jl)("visitdate")
                        dgvopdsummary.Rows(jl).Cells("Receiptno").Value = coda.Tables(0).Rows(jl)("receiptno")
                    Next
                End If
            Else
                If doctor = "All" Then
                    ' Same date query narrowed to the description in lbldept, sent as a parameter
                    ' rather than joined into the SQL text.
                    codap = New SqlClient.SqlDataAdapter("SELECT * from viewdescription2 where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)and description=@description order by receiptno ASC", sqlh.con)
                    codap.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@description", lbldept.Text)
                    coda.Clear()
                    codap.Fill(coda)
                    Dim jl As Integer
                    For jl = 0 To coda.Tables(0).Rows.Count - 1
                        dgvopdsummary.Rows.Add()
                        dgvopdsummary.Rows(jl).Cells("Description").Value = coda.Tables(0).Rows(jl)("Description")
                        dgvopdsummary.Rows(jl).Cells("Amount").Value = coda.Tables(0).Rows(jl)("amount")
                        dgvopdsummary.Rows(jl).Cells("DoctorName").Value = coda.Tables(0).Rows(jl)("Name")
                        dgvopdsummary.Rows(jl).Cells("PatientName").Value = coda.Tables(0).Rows(jl)("patientname")
                        dgvopdsummary.Rows(jl).Cells("VisitDate").Value = coda.Tables(0).Rows(jl)("visitdate")
                        dgvopdsummary.Rows(jl).Cells("Receiptno").Value = coda.Tables(0).Rows(jl)("receiptno")
                    Next
                Else
                    ' Both filters at once: the description from lbldept and the doctor name.
                    codap = New SqlClient.SqlDataAdapter("SELECT * from viewdescription2 where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)and description=@description and Name=@doctor order by receiptno ASC", sqlh.con)
                    codap.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@description", lbldept.Text)
                    codap.SelectCommand.Parameters.AddWithValue("@doctor", If(doctor, ""))
                    coda.Clear()
                    codap.Fill(coda)
                    Dim jl As Integer
                    For jl = 0 To coda.Tables(0).Rows.Count - 1
                        dgvopdsummary.Rows.Add()
                        dgvopdsummary.Rows(jl).Cells("Description").Value = coda.Tables(0).Rows(jl)("Description")
                        dgvopdsummary.Rows(jl).Cells("Amount").Value = coda.Tables(0).Rows(jl)("amount")
                        dgvopdsummary.Rows(jl).Cells("DoctorName").Value = coda.Tables(0).Rows(jl)("Name")
                        dgvopdsummary.Rows(jl).Cells("PatientName").Value = coda.Tables(0).Rows(jl)("patientname")
                        dgvopdsummary.Rows(jl).Cells("VisitDate").Value = coda.Tables(0).Rows(jl)("visitdate")
                        dgvopdsummary.Rows(jl).Cells("Receiptno").Value = coda.Tables(0).Rows(jl)("receiptno")
                    Next
                End If

            End If
            Dim amo As Double
            Dim t As Integer
            ' Val reads the leading number of each cell's text, so a cell that does not start with
            ' a number adds 0; rows of 100 and 250 give amo 350.
            For t = 0 To dgvopdsummary.Rows.Count - 1
                amo = amo + Val(dgvopdsummary.Rows(t).Cells("amount").Value)
            Next
            Dim last As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            last = dgvopdsummary.Rows.Add()
            dgvopdsummary.Rows(last).Cells("Description").Value = "Total"
            dgvopdsummary.Rows(last).Cells("amount").Value = amo
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sums the amount cells again into lbltotal, relying on summary having run first and left the
    ''' Total row and the new-row line at the bottom.
    ''' </summary>
    Public Sub total()
        Try
            Dim t As Integer
            Dim total As Double
            total = 0
            ' Stops at RowCount - 3 to skip the Total row and the empty new-row line below it, so
            ' the label is not doubled. Rows of 100 and 250 plus the Total row of 350 and the new-row
            ' line give RowCount 4, sum rows 0 to 1, and show 350.
            For t = 0 To dgvopdsummary.RowCount - 3
                ' Late-bound addition of the cell value; a value that cannot be converted throws,
                ' and the empty catch then leaves lbltotal as it was.
                total = total + dgvopdsummary.Rows(t).Cells("amount").Value
            Next
            ' The Double is turned into label text by implicit conversion, so 350 shows as "350".
            lbltotal.Text = total

        Catch ex As Exception

        End Try
    End Sub
    Private Sub descriptiondetail_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the form once it is closed so its grid and other controls are freed.
        Me.Dispose()
    End Sub
    Private Sub descriptiondetail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form, the same as the close button.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub descriptiondetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Order matters: total skips the last two rows, which are only the Total row and
            ' new-row line once summary has run.
            summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            ' Closing raises FormClosed, whose handler disposes the form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
