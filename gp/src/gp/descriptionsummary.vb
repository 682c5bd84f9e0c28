' Shows, for a date range, the summed amounts of each description and doctor pair from
' viewdescription in a grid, adds a Total row, and shows the data-row sum in a label. On load,
' summary picks one of four queries by whether doctor and descriptiondata equal "All", binds them
' and the two date labels as parameters, and fills the grid. Then total reads the grid back. The
' grid can be printed as an image or exported to Excel: it is copied into a DataTable first, then
' written cell by cell through COM interop.
Imports System.Data.SqlClient
Imports System.IO

Namespace gp
Public Class descriptionsummary
    Dim sqlh As New gp.vellenix.Data.SqlHelper
    Dim objclscommonfun
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' Both are set by the caller before the form loads. The value "All" drops that filter, and
    ''' Nothing is sent as an empty string by addparameters.
    ''' </summary>
    Public doctor, descriptiondata As String
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Me.PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' DrawToBitmap renders the grid as it is laid out on screen, so only the rows and columns
        ' within its visible size reach the page. HasMorePages is never set, so this prints one
        ' page.
        Dim b As New System.Drawing.Bitmap(Me.dgvopdsummary.Width, Me.dgvopdsummary.Height)
        Me.dgvopdsummary.DrawToBitmap(b, New Rectangle(0, 0, Me.dgvopdsummary.Width, Me.dgvopdsummary.Height))
        e.Graphics.DrawImage(b, 0, 0)
        ' The image has already been drawn onto the page graphics, so the bitmap can be freed
        ' here.
        b.Dispose()
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim objExcel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            'validation check
            If Me.dgvopdsummary.Columns.Count = 0 Or Me.dgvopdsummary.Rows.Count = 0 Then Exit Sub
            'Declaration of DataSet and DataTable
            Dim ds As New DataSet
            Dim dt As DataTable
            Dim dc As DataColumn, dr As DataRow
            'create the table
            ds.Tables.Add()

            'Convert the DataGrid view to DataTable
            For colno As Integer = 0 To Me.dgvopdsummary.ColumnCount - 1
                ' Columns are named by header text, so two grid columns with the same header make
                ' Columns.Add throw, and the outer Catch shows the message.
                ds.Tables(0).Columns.Add(Me.dgvopdsummary.Columns(colno).HeaderText)
            Next
            For rowno As Integer = 0 To Me.dgvopdsummary.RowCount - 1
                dr = ds.Tables(0).NewRow
                For k As Integer = 0 To Me.dgvopdsummary.Columns.Count - 1
                    ' Cells are copied by position, so DataTable column k always matches grid
                    ' column k, including the Total row added by summary.
                    dr.Item(k) = Me.dgvopdsummary.Rows(rowno).Cells(k).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next

            'Create Excel Object
            objExcel = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim objWorkBook As Microsoft.Office.Interop.Excel.Workbook
            Dim objWorkSheet As Microsoft.Office.Interop.Excel.Worksheet

            objWorkBook = objExcel.Workbooks.Add
            objWorkSheet = objWorkBook.ActiveSheet
            dt = ds.Tables(0)
            'Set the Header and cel it is headertext
            Dim i As Integer = 0, j As Integer = 0
            For Each col As DataColumn In dt.Columns
                i += 1
                ' Excel cells are 1-based and Cells acts on the active sheet, which is
                ' objWorkSheet here; row 1 holds the headers.
                objExcel.Cells(1, i) = col.ColumnName
            Next

            'For Each row
            For Each row As DataRow In dt.Rows
                j += 1 'for each row increated
                i = 0 'for every i is  0 the loop start
                For Each col As DataColumn In dt.Columns 'for every column
                    i += 1
                    ' The j + 1 offset keeps data below the header, so the first grid row lands in
                    ' worksheet row 2.
                    objExcel.Cells(j + 1, i) = row(col.ColumnName)
                Next
            Next
            'Fit the size of the Excel cell
            objWorkSheet.Columns.AutoFit()
            'Export to excel and show
            Dim filename As String = Path.Combine(objExcel.DefaultFilePath, "description_summary.xls")
            'Check if file not exist. If not then create
            Dim fileblock As Boolean = False
            Try
                ' Any failure of this open-and-close probe is swallowed, so it never stops the
                ' export.
                Dim FS As FileStream = File.OpenWrite(filename)
                FS.Close()
            Catch ex As Exception
                fileblock = False
            End Try
            ' The old file is removed so SaveAs writes a fresh file in Excel's own folder.
            If System.IO.File.Exists(filename) Then
                System.IO.File.Delete(filename)
            End If
            objWorkBook.SaveAs(filename)
            ' On success Excel is left running and visible for the user, and the COM reference is
            ' not released.
            objExcel.Workbooks.Open(filename)
            objExcel.Visible = True
        Catch ex As Exception
            ' On failure, the Excel instance started above is quit without save prompts and its
            ' reference released, so it does not keep running hidden.
            If objExcel IsNot Nothing Then
                Try
                    objExcel.DisplayAlerts = False
                    objExcel.Quit()
                Catch
                End Try
                releaseObject(objExcel)
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' ReleaseComObject lowers the COM wrapper's reference count; the Finally block forces
            ' a collection whether the release succeeded or not.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
            MessageBox.Show("Exception occured while releasing object " + ex.ToString())
        Finally
            System.GC.Collect()
        End Try
    End Sub

    Private Sub addparameters(ByVal adapter As SqlDataAdapter)
        adapter.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
        adapter.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
        adapter.SelectCommand.Parameters.AddWithValue("@doctor", If(doctor, ""))
        adapter.SelectCommand.Parameters.AddWithValue("@description", If(descriptiondata, ""))
    End Sub

    Sub summary()
        Try
            Dim dt As New DataTable
            Dim ins As New SqlDataAdapter
            Dim ds As New DataSet

            ' "All" in a field drops that filter. For example, descriptiondata "X" with doctor
            ' "All" takes the third query: totals for X across every doctor.
            If (descriptiondata = "All") Then
                If (doctor = "All") Then
                    ' Grouping by Description and Name gives one row per description-doctor pair
                    ' with Amt summed. BETWEEN includes both end dates.
                    ins = New SqlDataAdapter("SELECT Description, sum(Amt) as amount,Name from viewdescription where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by Description,Name order by Description ASC", sqlh.con)
                    addparameters(ins)
                    ds.Clear()
                    ins.Fill(ds)
                Else
                    ins = New SqlDataAdapter("SELECT Description, sum(Amt) as amount,Name from viewdescription where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and Name=@doctor group by Description,Name order by Description ASC", sqlh.con)
                    addparameters(ins)
                    ds.Clear()
                    ins.Fill(ds)
                End If
            Else
                If (doctor = "All") Then
                    ins = New SqlDataAdapter("SELECT Description, sum(Amt) as amount,Name from viewdescription where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and Description=@description group by Description,Name order by Description ASC", sqlh.con)
                    addparameters(ins)
                    ds.Clear()
                    ins.Fill(ds)
                Else
                    ins = New SqlDataAdapter("SELECT Description, sum(Amt) as amount,Name from viewdescription where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and Name=@doctor and Description=@description group by Description,Name order by Description ASC", sqlh.con)
                    addparameters(ins)
                    ds.Clear()
                    ins.Fill(ds)
                End If
            End If

            ' Grid row i is filled right after Rows.Add, which assumes the grid starts empty;
            ' summary is only called once, from Load.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Me.dgvopdsummary.Rows.Add()
                Me.dgvopdsummary.Rows(i).Cells("description").Value = ds.Tables(0).Rows(i)("Description")
                Me.dgvopdsummary.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i)("amount")
                Me.dgvopdsummary.Rows(i).Cells("doctorname").Value = ds.Tables(0).Rows(i)("Name")
            Next
            Dim total As Double
            For i = 0 To Me.dgvopdsummary.Rows.Count - 1
                total += Val(Me.dgvopdsummary.Rows(i).Cells("amount").Value)
            Next
            Dim i1 As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            i1 = Me.dgvopdsummary.Rows.Add()
            ' The Total row leaves doctorname empty; its amount is the sum of every grid row read
            ' by the loop above.
            Me.dgvopdsummary.Rows(i1).Cells("description").Value = "Total"
            Me.dgvopdsummary.Rows(i1).Cells("amount").Value = total
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub total()
        Try
            Dim total As Double = 0
            Dim i As Integer
            ' Stops at RowCount - 3 to skip the Total row and the empty new-row line below it, so
            ' the label shows only the sum of the data rows and not double that.
            For i = 0 To Me.dgvopdsummary.RowCount - 3
                ' Option Strict is off, so the cell's Object value is added to the Double by late
                ' binding.
                total = total + Me.dgvopdsummary.Rows(i).Cells("amount").Value
            Next
            ' A non-numeric cell throws, and the empty Catch leaves the label unchanged.
            lbltotal.Text = total
        Catch ex As Exception

        End Try
    End Sub


    Private Sub descriptionsummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Frees the form's controls and components as soon as it closes.
        Dispose()
    End Sub

    Private Sub descriptionsummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub descriptionsummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' summary must run first, because total only reads the rows it placed in the grid.
            summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
