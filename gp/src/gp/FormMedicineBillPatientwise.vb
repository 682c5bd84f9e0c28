' Lists the patient visits whose visit date falls in a chosen range, with each visit's
' prescription amount, discount and total, then adds a totals row, and can export the grid to an
' Excel workbook. Load opens the shared connection and sets both date pickers to today. The search
' button fills the grid from View_SearchPatient. The export button copies whatever the grid shows,
' totals row included, into a DataTable and from there into a new worksheet. Escape and the close
' button both close the form, and closing disposes it.
Imports System.Data
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Public Class FormMedicineBillPatientwise
    ''' <summary>
    ''' The connection held here is opened in Load and kept open. Every search reuses it, and Fill
    ''' leaves an already open connection open.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    Dim permissions As New PermissionCheck
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim totalamt As Double
            Dim i As Integer
            Dim rows As Integer
            Dim total As Double
            Dim totaldis As Double
            ' Both the stored visitdate and the parameters are converted with style 105
            ' (dd-mm-yyyy), which is why the pickers are formatted as dd-MM-yyyy strings. BETWEEN
            ' includes both ends, so picking the same day twice lists that day's visits.
            da = New SqlDataAdapter("SELECT visitno,patientid,patientname,visitdate,visittime,address,citytownvillage,contactno,rxamount,rxdiscount,rxtotal from View_SearchPatient where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @datefrom,105) and CONVERT(datetime, @dateto,105) order by visitno asc", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@datefrom", invoicedatefrom.Value.ToString("dd-MM-yyyy"))
            da.SelectCommand.Parameters.AddWithValue("@dateto", invoicedateto.Value.ToString("dd-MM-yyyy"))
            ds.Clear()
            da.Fill(ds)
            ' Clearing the grid first stops rows and the totals row of an earlier search from
            ' staying under the new results.
            DataGridView1.Rows.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                DataGridView1.Rows.Add()
                ' srno is a running number starting at 1, independent of visitno.
                DataGridView1.Rows(i).Cells("srno").Value = i + 1
                DataGridView1.Rows(i).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitno")
                DataGridView1.Rows(i).Cells("patientid").Value = ds.Tables(0).Rows(i).Item("patientid")
                DataGridView1.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i).Item("patientname")
                DataGridView1.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                DataGridView1.Rows(i).Cells("visittime").Value = ds.Tables(0).Rows(i).Item("visittime")
                DataGridView1.Rows(i).Cells("address").Value = ds.Tables(0).Rows(i).Item("address")
                DataGridView1.Rows(i).Cells("citytownvillage").Value = ds.Tables(0).Rows(i).Item("citytownvillage")
                DataGridView1.Rows(i).Cells("contactno").Value = ds.Tables(0).Rows(i).Item("contactno")
                DataGridView1.Rows(i).Cells("rxamount").Value = ds.Tables(0).Rows(i).Item("rxamount")
                DataGridView1.Rows(i).Cells("rxdiscount").Value = ds.Tables(0).Rows(i).Item("rxdiscount")
                DataGridView1.Rows(i).Cells("rxtotal").Value = ds.Tables(0).Rows(i).Item("rxtotal")
            Next
            'total amt calculation
            total = 0
            totalamt = 0
            totaldis = 0
            ' Totals are summed from the grid cells rather than the DataSet. Val turns an empty or
            ' non-numeric cell into 0, so a visit with no discount adds nothing to totaldis. The
            ' totals row is not added until after this loop.
            For i = 0 To DataGridView1.Rows.Count - 1
                total = total + Val(DataGridView1.Rows(i).Cells("rxamount").Value)
                totaldis = totaldis + Val(DataGridView1.Rows(i).Cells("rxdiscount").Value)
                totalamt = totalamt + Val(DataGridView1.Rows(i).Cells("rxtotal").Value)
            Next
            rows = 0
            ' rows is the count before the totals row is added, which is the index that row
            ' receives. With three visits it is 3, so the totals take the fourth row.
            rows = DataGridView1.Rows.Count
            DataGridView1.Rows.Add()
            ' The "Total" label goes in contactno, the column just before the three amount
            ' columns.
            DataGridView1.Rows(rows).Cells("contactno").Value = "Total"
            DataGridView1.Rows(rows).Cells("rxamount").Value = Val(total)
            DataGridView1.Rows(rows).Cells("rxdiscount").Value = Val(totaldis)
            DataGridView1.Rows(rows).Cells("rxtotal").Value = Val(totalamt)
        Catch ex As Exception
            ' Any failure, such as a bad connection, is only shown as a message. The grid keeps
            ' whatever rows it had reached.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub FormMedicineBillPatientwise_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FormMedicineBillPatientwise_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FormMedicineBillPatientwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only if closed, so it stays open across repeated loads of
            ' the shared helper.
            If (objsqlhelper.con.State = ConnectionState.Closed) Then
                objsqlhelper.con.Open()
            End If
            DataGridView1.Rows.Clear()
            invoicedatefrom.Value = DateTime.Now
            invoicedateto.Value = DateTime.Now
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonExport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport1.Click
        Dim oXL As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' Exits when the grid is empty. After any completed search the grid holds at least the
            ' totals row, so it passes this check.
            If DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then Exit Sub
            Dim ds2 As New DataSet()
            ds2.Tables.Add()
            For i As Integer = 0 To DataGridView1.ColumnCount - 1
                ' DataTable columns take the grid's header captions, which then become the
                ' worksheet's header row. Two columns with the same caption would make Columns.Add
                ' throw.
                ds2.Tables(0).Columns.Add(DataGridView1.Columns(i).HeaderText)
            Next
            Dim row2 As DataRow
            For ii As Integer = 0 To DataGridView1.RowCount - 1
                row2 = ds2.Tables(0).NewRow
                For jj As Integer = 0 To DataGridView1.Columns.Count - 1
                    row2(jj) = DataGridView1.Rows(ii).Cells(jj).Value
                Next
                ds2.Tables(0).Rows.Add(row2)
            Next
            Dim book As Microsoft.Office.Interop.Excel.Workbook
            Dim sheet As Microsoft.Office.Interop.Excel.Worksheet

            oXL = New Microsoft.Office.Interop.Excel.ApplicationClass()
            book = oXL.Workbooks.Add()
            sheet = book.ActiveSheet
            Dim t As DataTable
            Dim dc As DataColumn
            Dim dr As DataRow
            'Assign data table from data set
            t = ds2.Tables(0)
            Dim colcount As Integer = 0
            Dim rowcount As Integer = 0
            ' Export Columns
            For Each dc In t.Columns
                colcount += 1
                ' Excel cells are 1-based. Row 1 holds the headers, so the nth data row is written
                ' to sheet row n+1.
                oXL.Cells(1, colcount) = dc.ColumnName
            Next
            ' Export Rows
            For Each dr In t.Rows
                rowcount += 1
                colcount = 0
                For Each dc In t.Columns
                    colcount += 1
                    oXL.Cells(rowcount + 1, colcount) = dr(dc.ColumnName)
                Next
            Next

            ' Autufit the columns to the length of the text automatically
            sheet.Columns.AutoFit()

            'Make the date format
            sheet.Range("C:C").NumberFormat = "DD-MM-YYYY"

            Dim fileSaved As Boolean
            Dim fileName As String
            ' The workbook goes to Excel's default file path under a fixed name, so each export
            ' replaces the one before.
            fileName = System.IO.Path.Combine(oXL.DefaultFilePath, "PatinentMedicineBill.xls")
            fileSaved = False

            'Delete the file that already exit Excel sheet
            Dim testFileStream As System.IO.FileStream
            ' A failure to open the file for writing is caught here and does not stop the export.
            Try
                testFileStream = System.IO.File.OpenWrite(fileName)
                testFileStream.Close()
            Catch ex As Exception
                fileSaved = False
            End Try
            ' The old file is deleted first so that SaveAs writes a fresh file under the same
            ' name.
            If System.IO.File.Exists(fileName) = True Then
                System.IO.File.Delete(fileName)
            End If

            book.SaveAs(fileName)
            ' Reopens the saved file and shows Excel, handing that instance over to the user.
            oXL.Workbooks.Open(fileName)
            oXL.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Excel is quit and released only if it was started but never shown, so a workbook
            ' already in front of the user is left open.
            If oXL IsNot Nothing AndAlso Not oXL.Visible Then
                Try
                    oXL.DisplayAlerts = False
                    oXL.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(oXL)
                Catch
                End Try
            End If
        End Try
    End Sub
End Class
End Namespace
