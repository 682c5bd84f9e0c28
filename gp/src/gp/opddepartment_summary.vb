' Shows outpatient amounts per department for a date range in a grid, with a row for the grand
' total, and lets the user print or export that grid to an Excel workbook. On load, summary()
' queries the view and fills the grid, then total() reads the same rows back into lbltotal, so the
' second call depends on the row layout the first one leaves. Printing and exporting both read the
' grid as it stands, not the database.
Imports gp.vellenix.Data
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Namespace gp
Public Class opddepartment_summary
    ''' <summary>
    ''' Supplies the connection that both summary queries run on.
    ''' </summary>
    Dim sqlh As New SqlHelper
    Dim objclscommonfun
    Dim objsqlhelper As New SqlHelper
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Renders the grid at its current on-screen size into a bitmap and draws it at the page
    ''' origin, so the page holds exactly what the control shows at that size.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim bmp As Bitmap
        bmp = New Bitmap(Me.dgvopdsummary.Width, Me.dgvopdsummary.Height)
        Me.dgvopdsummary.DrawToBitmap(bmp, New Rectangle(0, 0, Me.dgvopdsummary.Width, Me.dgvopdsummary.Height))
        e.Graphics.DrawImage(bmp, 0, 0)
        bmp.Dispose()
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim Excl As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' An empty grid exports nothing and starts no Excel instance.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()
            '----------------------Put Header value to the Dataset table
            Dim I, J, K As Integer
            For I = 0 To dgvopdsummary.ColumnCount - 1
                ' Header texts become the DataTable column names, so two columns with the same
                ' header make Add throw; the outer Catch reports it.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(I).HeaderText())
            Next
            '    --------------------------Put Column Value to the Dataset Table
            Dim dr As DataRow
            For J = 0 To dgvopdsummary.RowCount - 1
                dr = ds.Tables(0).NewRow()
                For K = 0 To dgvopdsummary.Columns.Count - 1
                    dr(K) = dgvopdsummary.Rows(J).Cells(K).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next
            ' --------------------------------Now Export
            Excl = New Excel.ApplicationClass()
            Dim Workbook As Excel.Workbook
            Dim WorkSheet As Excel.Worksheet
            Workbook = Excl.Workbooks.Add
            WorkSheet = Workbook.ActiveSheet
            '           --------------------------Put Header value to the Sheet
            Dim dt As DataTable
            dt = ds.Tables(0)
            Dim colum, row As Integer
            colum = 0
            row = 0
            For Each dc As DataColumn In dt.Columns
                colum = colum + 1
                ' Headers fill sheet row 1, so data row n of the table lands on sheet row n+1 (the
                ' first data row goes to row 2).
                Excl.Cells(1, colum) = dc.ColumnName
            Next
            '        --------------------------Put Column Value to the Sheet
            For Each dr1 As DataRow In dt.Rows
                row = row + 1
                colum = 0
                For Each dc1 As DataColumn In dt.Columns
                    colum = colum + 1
                    Excl.Cells(row + 1, colum) = dr1(dc1.ColumnName)
                Next
            Next
            WorkSheet.Columns.AutoFit()
            ' The name is made absolute against Excel's own folder, where SaveAs puts a bare name.
            Dim fileName As String = Path.Combine(Excl.DefaultFilePath, "opddepartmentwisesummary.xls")
            Dim fileOK As Boolean = False
            Try
                Dim fs As FileStream = File.OpenWrite(fileName)
                fs.Close()
            Catch ex As Exception
                fileOK = False
            End Try


            ' Removes any earlier export of the same name before SaveAs writes the new workbook
            ' there.
            If File.Exists(fileName) Then
                File.Delete(fileName)
            End If
            Workbook.SaveAs(fileName)
            ' On success Excel stays open and visible for the user, and the instance is not
            ' released here.
            Excl.Workbooks.Open(fileName)
            Excl.Visible = True
        Catch ex As Exception
            If Excl IsNot Nothing Then
                Try
                    ' Turning alerts off keeps Quit from asking to save the unsaved workbook;
                    ' errors from Quit are ignored so the COM release still runs.
                    Excl.DisplayAlerts = False
                    Excl.Quit()
                Catch
                End Try
                releaseObject(Excl)
            End If
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Releases the runtime callable wrapper for a COM object, and then forces a collection in
    ''' Finally whether or not the release succeeded.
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
    ''' Dates are passed as the label text and parsed by SQL Server style 105 (dd-mm-yyyy) on both
    ''' sides of BETWEEN, so both labels must hold that format.
    ''' </summary>
    Sub summary()
        Try
            Dim sum As Double
            Dim dt As New DataTable()
            Dim ad As New SqlDataAdapter()
            Dim ds As New DataSet()
            Dim I, cnt, J, K, L, ii As Integer
            ' "All" groups every department in name order; any other label text filters to that
            ' single department through @dept.
            If lbldept.Text = "All" Then
                ad = New SqlDataAdapter("SELECT department, sum(totalamount) as amount from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by department order by department ASC", sqlh.con)
                ad.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                ad.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                ad.Fill(ds)

                dgvopdsummary.Rows.Clear()
                For I = 0 To (ds.Tables(0).Rows.Count - 1)
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(I).Cells("department").Value = ds.Tables(0).Rows(I).Item("department")
                    dgvopdsummary.Rows(I).Cells("amount").Value = ds.Tables(0).Rows(I).Item("amount")
                Next
            Else
                ad = New SqlDataAdapter("SELECT department, sum(totalamount) as amount from viewdeptdetail where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and department =@dept group by department", sqlh.con)
                ad.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                ad.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ad.SelectCommand.Parameters.AddWithValue("@dept", lbldept.Text)
                ds.Clear()
                ad.Fill(ds)

                dgvopdsummary.Rows.Clear()
                For J = 0 To (ds.Tables(0).Rows.Count - 1)
                    dgvopdsummary.Rows.Add()
                    dgvopdsummary.Rows(J).Cells("department").Value = ds.Tables(0).Rows(J).Item("department")
                    dgvopdsummary.Rows(J).Cells("amount").Value = ds.Tables(0).Rows(J).Item("amount")
                Next
            End If
            ' Val turns each amount cell into a number, so text it cannot read as a number adds 0.
            ' Example: departments at 100 and 250 give a Total row of 350.
            For K = 0 To (dgvopdsummary.Rows.Count - 1)
                sum = sum + Val(dgvopdsummary.Rows(K).Cells("amount").Value)
            Next K
            ii = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            ii = dgvopdsummary.Rows.Add()
            dgvopdsummary.Rows(ii).Cells("department").Value = "Total"
            dgvopdsummary.Rows(ii).Cells("amount").Value = sum
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub opddepartment_summary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub opddepartment_summary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form, and FormClosed then disposes it.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub opddepartment_summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' total() must run after summary(), because it counts on the grand total row being the
            ' second-to-last row.
            summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub total()
        Dim I As Integer
        Dim total1 As Double = 0
        ' Stops before the grand total row that summary() added and the empty new-row line below
        ' it; including the total would double the figure.
        For I = 0 To (dgvopdsummary.RowCount - 3)
            total1 = total1 + dgvopdsummary.Rows(I).Cells("amount").Value
        Next I
        lbltotal.Text = total1
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
