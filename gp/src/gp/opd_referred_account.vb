' Shows referred-patient visits for a date range, either for every referrer or for one, and can
' export what the grid shows to an Excel workbook. The caller sets lbldate1, lbldate2 and
' lblreferred before the form loads, because the Load handler reads them to build its query. Load
' fills dgvreferred and puts the amount sum in lbltotal and in a closing "Total" line. The export
' reads only the grid, so it reflects whatever Load placed there.
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Namespace gp
Public Class opd_referred_account
    Dim sqlh As New vellenix.Data.SqlHelper
    Dim objclscommonfun
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        ' Any failure during the export shows its message and quits an Excel not yet shown.
        Dim xlapp As Excel.Application = Nothing
        Try
            ' Nothing is exported, and Excel is never started, when the grid has no columns or no
            ' rows.
            If dgvreferred.Columns.Count = 0 Or dgvreferred.Rows.Count = 0 Then Exit Sub
            ' The grid is copied into a DataTable named by header texts and filled by column
            ' position, so the table keeps the grid's column order. Two equal header texts make
            ' Columns.Add throw, which the outer catch reports.
            Dim dsExcel As New DataSet
            dsExcel.Tables.Add()
            Dim i As Integer
            For i = 0 To dgvreferred.ColumnCount - 1
                dsExcel.Tables(0).Columns.Add(dgvreferred.Columns(i).HeaderText)
            Next
            Dim x As Integer
            For x = 0 To dgvreferred.RowCount - 1
                Dim dr As DataRow
                dr = dsExcel.Tables(0).NewRow
                Dim y As Integer
                For y = 0 To dgvreferred.Columns.Count - 1
                    dr(y) = dgvreferred.Rows(x).Cells(y).Value
                Next
                dsExcel.Tables(0).Rows.Add(dr)
            Next
            ' Excel starts hidden and becomes visible only at the end, so the catch can use
            ' Visible to tell whether the export finished.
            xlapp = New Excel.ApplicationClass
            Dim xlwb As Excel.Workbook = xlapp.Workbooks.Add
            Dim xlwsc As Excel.Worksheet = xlwb.ActiveSheet
            Dim dt As DataTable = dsExcel.Tables(0)
            Dim col As Integer = 0
            Dim row As Integer = 0
            For Each dc As DataColumn In dt.Columns
                col = col + 1
                ' Row 1 of the active sheet holds the headers, so data row n goes to sheet row
                ' n+1; the first DataRow lands in row 2.
                xlapp.Cells(1, col) = dc.ColumnName
            Next
            For Each r As DataRow In dt.Rows
                row = row + 1
                col = 0
                For Each dc As DataColumn In dt.Columns
                    col += 1
                    xlapp.Cells(row + 1, col) = r(dc.ColumnName)
                Next
            Next
            xlwsc.Columns.AutoFit()
            ' Column B is the grid's second column, which is VisitDate in the query's column
            ' order.
            xlwsc.Range("B:B").NumberFormat = ("DD-MM-YYYY")
            ' Joined to Excel's default folder, where SaveAs puts a bare name.
            Dim strFileName As String = System.IO.Path.Combine(xlapp.DefaultFilePath, "opd_referred_account" + ".xls")
            Dim blFileOpen As Boolean = False
            Try
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(strFileName)
                fileTemp.Close()
            Catch ex As Exception
                blFileOpen = False
            End Try
            ' An earlier export is removed so SaveAs does not stop on an overwrite prompt. If that
            ' file is still open, Delete throws and the catch reports it.
            If System.IO.File.Exists(strFileName) Then
                System.IO.File.Delete(strFileName)
            End If
            xlwb.SaveAs(strFileName)
            xlapp.Workbooks.Open(strFileName)
            xlapp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                If xlapp IsNot Nothing AndAlso Not xlapp.Visible Then
                    xlapp.DisplayAlerts = False
                    xlapp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlapp)
                End If
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' The form is disposed on close, so a closed instance cannot be shown again.
    ''' </summary>
    Private Sub opd_referred_account_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()

        Catch ex As Exception
        End Try
    End Sub
    Private Sub opd_referred_account_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form through the same path as the Close button.
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub opd_referred_account_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Dim total As Double
            ' The literal "All" drops the referrer filter. Any other label text must match RefBy
            ' exactly.
            If Me.lblreferred.Text = "All" Then
                ' Style 105 reads dd-mm-yyyy on both sides, so the date labels must use that form,
                ' and BETWEEN includes both end dates. Grouping by every selected column merges
                ' identical rows into one.
                da = New SqlClient.SqlDataAdapter("SELECT RefBy,VisitDate, PatientName, Patientid, receiptno, TotalAmount from viewreferredaccount where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by RefBy,VisitDate, PatientName, Patientid, receiptno, TotalAmount order by receiptno asc", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", Me.lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", Me.lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
                Me.dgvreferred.DataSource = Nothing
                ' The grid is unbound first, so the new table replaces the old columns instead of
                ' adding to them.
                Me.dgvreferred.DataSource = ds.Tables(0)
                ds.Dispose()
                da.Dispose()
            Else
                da = New SqlClient.SqlDataAdapter("SELECT RefBy,VisitDate, PatientName, Patientid, receiptno, TotalAmount from viewreferredaccount where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and RefBy=@refby group by RefBy,VisitDate, PatientName, Patientid, receiptno, TotalAmount order by receiptno asc", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", Me.lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", Me.lbldate2.Text)
                da.SelectCommand.Parameters.AddWithValue("@refby", Me.lblreferred.Text)
                ds.Clear()
                da.Fill(ds)
                Me.dgvreferred.DataSource = Nothing
                Me.dgvreferred.DataSource = ds.Tables(0)
                ds.Dispose()
                da.Dispose()
            End If

            total = 0
            For i As Integer = 0 To Me.dgvreferred.Rows.Count - 1
                ' Val reads each cell's leading number, so amounts of 250 and 100.5 give a total
                ' of 350.5.
                total = total + Val(Me.dgvreferred.Rows(i).Cells("TotalAmount").Value)
            Next
            Me.lbltotal.Text = CStr(total)
            ' The last grid row takes the "Total" line, so on a grid that shows an empty new-row
            ' line the total is written there.
            Dim d As Integer = Me.dgvreferred.Rows.Count - 1
            ' Mono throws on values put in a bound grid's empty new-row line; the labels still show the totals.
            Try
                Me.dgvreferred.Rows(d).Cells.Item("PatientName").Value = "Total"
                Me.dgvreferred.Rows(d).Cells.Item("TotalAmount").Value = total
            Catch ex As NullReferenceException
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
  
    ''' <summary>
    ''' Closing here also disposes the form through FormClosed.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()

        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
