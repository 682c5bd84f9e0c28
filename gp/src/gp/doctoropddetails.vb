' Shows a doctor-wise outpatient listing. On load it reads visit rows from the viewdeptdetail view
' between the dates held in lbldate1 and lbldate2, taking either all of them or those whose name
' matches lbldept. It fills the grid, appends a Total row, and then writes the grand total into
' lbltotal. The grid is the state the other handlers read: printing captures it as a picture, and
' export copies its cells through a DataTable into a new Excel workbook saved in Excel's default
' folder. summary must run before total, because total relies on the Total row and the new-row
' line that summary leaves at the bottom.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices.Marshal
Imports System.IO

Namespace gp
Public Class doctoropddetails
    ''' <summary>
    ''' The helper's con connection is used by both queries in summary; Fill opens it itself when it
    ''' is closed and closes it again afterwards.
    ''' </summary>
    Dim sqlh As New gp.vellenix.Data.SqlHelper

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        ' Printing raises PrintPage once; that handler never sets HasMorePages, so the output is a
        ' single page.
        PrintDocument1.Print()
    End Sub
    '-------------------printing
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The grid is rendered at its current on-screen size, so only what is visible within its
        ' bounds reaches the page, drawn at the top-left corner.
        Dim bmp As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bmp, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bmp, 0, 0)
        bmp.Dispose()
    End Sub
    '------------excelexport
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim myExcel As Excel.ApplicationClass = Nothing
        Try
            ' When the grid has no columns or no rows there is nothing to export, and Excel is
            ' never started.
            If (dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0) Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()
            For I As Integer = 0 To dgvopdsummary.ColumnCount - 1
                ' Grid header texts become the DataTable column names, so two columns sharing a
                ' header text would make Add throw and land in the Catch below.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(I).HeaderText)
            Next
            For I As Integer = 0 To dgvopdsummary.RowCount - 1
                Dim dr As DataRow = ds.Tables(0).NewRow()
                For J As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    dr(J) = dgvopdsummary.Rows(I).Cells(J).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next
            myExcel = New Excel.ApplicationClass
            Dim workBook As Excel.Workbook = myExcel.Workbooks.Add
            Dim workSheet As Excel.Worksheet = workBook.ActiveSheet
            Dim table As DataTable = ds.Tables(0)
            Dim c As Integer = 0
            Dim Ro As Integer = 0

            For Each column As DataColumn In table.Columns
                c += 1
                ' Excel cells are 1-based: headers fill sheet row 1, and data row Ro lands in
                ' sheet row Ro + 1.
                myExcel.Cells(1, c) = column.ColumnName
            Next

            For Each row As DataRow In table.Rows
                Ro += 1

                c = 0
                For Each column As DataColumn In table.Columns
                    c += 1
                    myExcel.Cells(Ro + 1, c) = row(column.ColumnName)

                Next

            Next
            workSheet.Columns.AutoFit()

            ' The fourth column is shown as day-month-year, which matches the style-105 dates the
            ' query works with.
            workSheet.Range("D:D").NumberFormat = "DD-MM-YYYY"
            ' The name is made absolute against Excel's own folder, where SaveAs puts a bare name.
            Dim filepath As String = Path.Combine(myExcel.DefaultFilePath, "doctorwise_opd_detail.xls")

            Dim temp As Boolean = False
            Try
                ' OpenWrite creates the file when it is absent and fails when it is locked; any
                ' failure here is swallowed, so a problem is reported by the save below instead.
                Dim stream As FileStream = File.OpenWrite(filepath)
                stream.Close()
            Catch ex As Exception
                temp = False
            End Try
            If (File.Exists(filepath)) Then
                ' Any existing file is removed first so that SaveAs does not stop on Excel's
                ' overwrite prompt.
                File.Delete(filepath)
            End If
            workBook.SaveAs(filepath)
            myExcel.Workbooks.Open(filepath)

            ' On success Excel is left running and visible for the user, so it is not released
            ' here.
            myExcel.Visible = True

        Catch ex As Exception
            If myExcel IsNot Nothing Then
                Try
                    ' Alerts are turned off so that Quit does not wait on a save prompt for the
                    ' unsaved workbook. A failing Quit is ignored, so the COM reference is still
                    ' released.
                    myExcel.DisplayAlerts = False
                    myExcel.Quit()
                Catch
                End Try
                releaseObject(myExcel)
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Drops the runtime's reference to a COM object and then forces a collection; the Finally runs
    ''' GC.Collect whether or not the release succeeded.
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
    Sub summary()
        Dim sum As Double
        Dim i As Integer
        Try
            Dim dt As New DataTable
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            If (Me.lbldept.Text = "All") Then
                ' Style 105 in CONVERT reads dd-mm-yyyy text, so the label texts must be in that
                ' form or the conversion fails and the Catch shows the error. The between test
                ' includes both end dates.
                da = New SqlDataAdapter("SELECT * from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by name ASC", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", Me.lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", Me.lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
                ' Earlier rows are cleared before the refill, so running summary again does not
                ' stack results.
                dgvopdsummary.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(i).Cells("department").Value = ds.Tables(0).Rows(i).Item("department")
                    dgvopdsummary.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("name")
                    dgvopdsummary.Rows(i).Cells("patient").Value = ds.Tables(0).Rows(i).Item("PatientName")
                    dgvopdsummary.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("VisitDate")
                    dgvopdsummary.Rows(i).Cells("receipt").Value = ds.Tables(0).Rows(i).Item("receiptno")
                    dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i).Item("TotalAmount")
                Next
            Else
                da = New SqlDataAdapter("SELECT * from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and name =@name", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", Me.lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", Me.lbldate2.Text)
                ' This branch matches the lbldept text against the name column, the same column
                ' shown under doctor, and applies no ordering.
                da.SelectCommand.Parameters.AddWithValue("@name", Me.lbldept.Text)
                ds.Clear()
                da.Fill(ds)
                dgvopdsummary.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(i).Cells("department").Value = ds.Tables(0).Rows(i).Item("department")
                    dgvopdsummary.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("name")
                    dgvopdsummary.Rows(i).Cells("patient").Value = ds.Tables(0).Rows(i).Item("PatientName")
                    dgvopdsummary.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("VisitDate")
                    dgvopdsummary.Rows(i).Cells("receipt").Value = ds.Tables(0).Rows(i).Item("receiptno")
                    dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i).Item("TotalAmount")
                Next
            End If
            For i = 0 To dgvopdsummary.Rows.Count - 1
                ' Val reads the leading number of each cell's text; for amounts 120.5 and 80 the
                ' sum is 200.5.
                sum = sum + Val(dgvopdsummary.Rows(i).Cells("amount").Value)
            Next
            Dim j As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            j = dgvopdsummary.Rows.Add()
            ' The word Total goes under receipt and the sum under amount; total relies on this row
            ' sitting directly above the new-row line.
            dgvopdsummary.Rows(j).Cells("receipt").Value = "Total"
            dgvopdsummary.Rows(j).Cells("amount").Value = sum
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub doctoropddetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Disposing on close frees the form and its grid, so this instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub doctoropddetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape reaches this handler while a child control has focus only if the form has
        ' KeyPreview set.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub doctoropddetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Order matters, because total reads the rows that summary appends. summary traps its
            ' own errors, so total still runs after a failed query.
            Call summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub total()
        Dim sum As Double = 0.0#
        ' This stops at RowCount - 3 so the Total row and the empty new-row line below it are not
        ' added. For amounts 100 and 250, the Total row holds 350 and the label shows 350, not 700.
        For i As Integer = 0 To dgvopdsummary.RowCount - 3
            ' When summary added only the Total row, RowCount is 2, the loop runs zero times and
            ' the label shows 0.
            sum += dgvopdsummary.Rows(i).Cells("amount").Value
        Next
        lbltotal.Text = sum
    End Sub
    Private objclscommonfun As Object
    Private objsqlhelper As New vellenix.Data.SqlHelper
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            ' Close raises FormClosed, whose handler disposes the form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
