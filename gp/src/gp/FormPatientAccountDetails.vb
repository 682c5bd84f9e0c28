' Shows a patient account summary for a visit-date range in a grid, with a totals row and options
' to print it or export it to Excel. Load opens the helper's shared connection and calls summary,
' which fills the grid from the patientsummary source and appends the totals. The print and export
' handlers work only from what is already in the grid, so they depend on summary having run.
' Closing the form closes the connection.
Imports System.IO
Imports System.IO.File
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Imports System.Drawing.Printing '==== IMPORT NAMESPACE FOR PRINT  ========
Imports Microsoft.Office.Interop

Namespace gp
Public Class FormPatientAccountDetails
    ''' <summary>
    ''' One helper per form instance; its con connection is opened in Load, used by summary and
    ''' closed on FormClosed.
    ''' </summary>
    Dim objshelper As New SqlHelper

    Private Sub FormPatientAccountDetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Checking the state avoids an exception from closing twice; errors during close are
            ' ignored.
            If objshelper.con.State <> ConnectionState.Closed Then
                objshelper.con.Close()
            End If
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FormPatientAccountDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    'load
    Private Sub FormPatientAccountDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opening only when closed keeps Load from failing if the connection is already open.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            summary()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'summary
    Sub summary()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' The text "All" selects every patient in the range, ordered by name then receipt. Any
            ' other text is matched against patientid, and rows are ordered by receipt only.
            If LabelFamilyID.Text = "All" Then
                ' Both bounds and visitdate are converted with style 105 (dd-mm-yyyy), so the date
                ' labels must hold text in that form or the conversion fails on the server.
                da = New SqlDataAdapter("select * FROM patientsummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by patientname,receiptno", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
            Else
                da = New SqlDataAdapter("select * FROM patientsummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and patientid=@patientid order by receiptno", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                da.SelectCommand.Parameters.AddWithValue("@patientid", LabelFamilyID.Text)
                ds.Clear()
                da.Fill(ds)

            End If

            ' Rows(i) lines up with the row just added only while the grid starts this loop with
            ' no data rows. Calling summary again without clearing the grid would write over the
            ' earlier rows.
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("patientid").Value = ds.Tables(0).Rows(i)("patientid")
                dgvopdsummary.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i)("patientname")
                dgvopdsummary.Rows(i).Cells("familyid").Value = ds.Tables(0).Rows(i)("familyid")
                dgvopdsummary.Rows(i).Cells("familyname").Value = ds.Tables(0).Rows(i)("familyname")
                dgvopdsummary.Rows(i).Cells("visitid").Value = ds.Tables(0).Rows(i)("visitid")
                dgvopdsummary.Rows(i).Cells("visitdate").Value = ds.Tables(0).Rows(i)("visitdate")
                dgvopdsummary.Rows(i).Cells("receiptno").Value = ds.Tables(0).Rows(i)("receiptno")
                dgvopdsummary.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i)("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i)("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value = ds.Tables(0).Rows(i)("unpaid")
            Next
            Dim paid, total, unpaid As Double
            paid = 0
            total = 0
            unpaid = 0

            ' Totals are summed from the grid rather than from the DataSet. Val reads each cell's
            ' leading number, so for example 150.5 and 200 give 350.5.
            For i As Integer = 0 To dgvopdsummary.Rows.Count - 1
                total = total + Val(dgvopdsummary.Rows(i).Cells("totalamount").Value)
                paid = paid + Val(dgvopdsummary.Rows(i).Cells("paid").Value)
                unpaid = unpaid + Val(dgvopdsummary.Rows(i).Cells("unpaid").Value)
            Next
            Dim Rowtotal As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            Rowtotal = dgvopdsummary.Rows.Add()
            lbltotal.Text = total
            dgvopdsummary.Rows(Rowtotal).Cells("receiptno").Value = "Total"
            dgvopdsummary.Rows(Rowtotal).Cells("totalamount").Value = total
            dgvopdsummary.Rows(Rowtotal).Cells("paid").Value = paid
            dgvopdsummary.Rows(Rowtotal).Cells("unpaid").Value = unpaid
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'print button
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub

    'print data
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Only the grid's on-screen size is captured, so rows scrolled out of view are not
        ' printed. HasMorePages is never set, so the output is a single page drawn at the page
        ' origin.
        Dim bm As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bm, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bm, 0, 0)
        bm.Dispose()
    End Sub

    'export
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim xa As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()
            Dim r As DataRow
            ' Table columns are named after the grid headers, so two columns with the same header
            ' text would make Columns.Add throw.
            For i = 0 To dgvopdsummary.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next
            ' The totals row is exported like any other row.
            For i = 0 To dgvopdsummary.RowCount - 1
                r = ds.Tables(0).NewRow()
                For j As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    r(j) = dgvopdsummary.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next
            ' The Excel instance is built hidden and only shown after the file has been saved and
            ' reopened.
            xa = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim newbook As Microsoft.Office.Interop.Excel.Workbook
            newbook = xa.Workbooks.Add()
            Dim newsheet As Microsoft.Office.Interop.Excel.Worksheet
            newsheet = newbook.ActiveSheet
            With ds.Tables(0)
                Dim j As Integer
                Dim i As Integer
                For Each column As DataColumn In .Columns
                    ' Excel cells are 1-based, so headers go in row 1 and table row i goes in
                    ' sheet row i + 1.
                    j += 1
                    xa.Cells(1, j) = column.ColumnName
                Next
                For Each row As DataRow In .Rows
                    i += 1
                    j = 0
                    For Each column As DataColumn In .Columns
                        j += 1
                        xa.Cells(i + 1, j) = row(column.ColumnName)
                    Next
                Next
            End With
            newsheet.Columns.AutoFit()
            ' Column G is formatted as a date, which assumes visitdate is the grid's seventh
            ' column.
            newsheet.Range("G:G").NumberFormat = "DD-MM-YYYY"
            Dim szFile As String = System.IO.Path.Combine(xa.DefaultFilePath, "patientaccountdetails.xls") '#### Path
            Dim blnFileOpen As Boolean = False
            Try
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(szFile)
                fileTemp.Close()
            Catch
                blnFileOpen = False
            End Try
            ' Deleting an existing file first lets SaveAs write without an overwrite prompt. The
            ' name is in Excel's default folder, where SaveAs writes.
            If System.IO.File.Exists(szFile) Then
                System.IO.File.Delete(szFile)
            End If
            newbook.SaveAs(szFile)
            ' The saved file is opened as a second workbook in the same instance before Excel
            ' becomes visible.
            xa.Workbooks.Open(szFile)
            xa.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Excel is quit only if the failure happened before it was made visible, so a hidden
            ' instance does not stay running. Once Excel is visible it is left open for the user.
            If xa IsNot Nothing AndAlso Not xa.Visible Then
                Try
                    xa.DisplayAlerts = False
                    xa.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xa)
                Catch
                End Try
            End If
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        ' Closing fires FormClosed, which closes the connection and disposes the form.
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
   
End Class
End Namespace
