' Loads per-family paid and unpaid totals into a grid and can export that grid to an Excel
' workbook. On load, the form empties the scratch table temppaidunpaidfamily and refills it from
' two sources: raw patientreceipt rows and per-family sums from paidunpaid. It then reads that
' table back grouped by family, with each family's name looked up from familymast. total() appends
' a summary row, so the grid that Button4 exports already holds that row. All database work goes
' through the single connection held by objshelper, which the load handler opens first.
Imports System.Data.SqlClient

Namespace gp
Public Class FormFamilyUnpaidOnly

    ''' <summary>
    ''' Its con is the one connection used by every command and adapter on this form, so it must be
    ''' open before any ExecuteNonQuery runs.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Holds the final grouped result that the grid is filled from, and is reused across loads.
    ''' </summary>
    Dim myds As New DataSet
    Dim myda As New SqlDataAdapter

    Private Sub FormFamilyUnpaidOnly_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Closing the form also disposes it, so the same instance cannot be shown again after
            ' the close button or the window's close box is used.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormFamilyUnpaidOnly_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A failed open is swallowed here, and the first ExecuteNonQuery below then fails and
            ' reports the error through the outer MessageBox.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
        Catch ex As Exception
        End Try
        Dim mycom As SqlCommand
        Dim myda1 As SqlDataAdapter
        Dim myds1 As DataSet

        Try
            mycom = New SqlCommand
            Dim sql As String = "delete from temppaidunpaidfamily"
            mycom = New SqlCommand(sql, objshelper.con)
            ' The scratch table is emptied first so rows from an earlier load are not summed twice
            ' into the grouped totals.
            mycom.ExecuteNonQuery()

            myds.Clear()
            myda1 = New SqlDataAdapter
            myds1 = New DataSet
            myda1 = New SqlDataAdapter("select paid,unpaid,familyid from patientreceipt where familyid <> ''", objshelper.con)
            myds1.Clear()
            myda1.Fill(myds1)
            Try
                For i As Integer = 0 To myds1.Tables(0).Rows.Count - 1
                    sql = "INSERT INTO temppaidunpaidfamily([paid],[unpaid],[familyid])VALUES(@paid,@unpaid,@familyid)"
                    mycom = New SqlCommand(sql, objshelper.con)
                    mycom.Parameters.AddWithValue("@paid", myds1.Tables(0).Rows(i).Item("paid"))
                    mycom.Parameters.AddWithValue("@unpaid", myds1.Tables(0).Rows(i).Item("unpaid"))
                    mycom.Parameters.AddWithValue("@familyid", myds1.Tables(0).Rows(i).Item("familyid"))
                    mycom.ExecuteNonQuery()
                Next
            Catch ex As Exception
                Throw
            End Try


            myda1 = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, fid from paidunpaid where fid<>'' group by fid", objshelper.con)
            ' Clearing keeps the columns from the first query but drops its rows. Fill then adds
            ' the fid column, and only the paidunpaid sums remain for the second insert loop.
            myds1.Clear()
            myda1.Fill(myds1)
            Try
                For i As Integer = 0 To myds1.Tables(0).Rows.Count - 1
                    sql = "INSERT INTO temppaidunpaidfamily([paid],[unpaid],[familyid])VALUES(@paid,@unpaid,@familyid)"
                    mycom = New SqlCommand(sql, objshelper.con)
                    mycom.Parameters.AddWithValue("@paid", myds1.Tables(0).Rows(i).Item("paid"))
                    mycom.Parameters.AddWithValue("@unpaid", myds1.Tables(0).Rows(i).Item("unpaid"))
                    mycom.Parameters.AddWithValue("@familyid", myds1.Tables(0).Rows(i).Item("fid"))
                    mycom.ExecuteNonQuery()
                Next
            Catch ex As Exception
                Throw
            End Try
            myds.Clear()
            ' Both sources are merged by familyid here. For example, a receipt row with paid 100
            ' and unpaid 0, plus paidunpaid rows for the same fid summing to 50 and 30, give one
            ' grid row of 150 paid and 30 unpaid. A familyid with no familymast match gets a null
            ' name.
            myda = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, familyid, (select name from familymast where familymast.id=temppaidunpaidfamily.familyid) as familyname from temppaidunpaidfamily group by familyid order by familyname asc", objshelper.con)
            myda.Fill(myds)
            ' The grid is unbound before Rows.Clear, because clearing the rows of a data-bound
            ' grid throws.
            DataGridView1.DataSource = Nothing
            DataGridView1.Rows.Clear()


            For i As Integer = 0 To myds.Tables(0).Rows.Count - 1
                ' Rows are added manually in step with i, so Rows(i) is the row just added only
                ' because the grid was emptied above.
                DataGridView1.Rows.Add()
                DataGridView1.Rows(i).Cells("fid").Value = myds.Tables(0).Rows(i).Item("familyid")
                DataGridView1.Rows(i).Cells("familyname").Value = myds.Tables(0).Rows(i).Item("familyname")
                DataGridView1.Rows(i).Cells("paid").Value = myds.Tables(0).Rows(i).Item("paid")
                DataGridView1.Rows(i).Cells("unpaid").Value = myds.Tables(0).Rows(i).Item("unpaid")
            Next
            ' total() must run after the grid is filled, because it sums whatever rows the grid
            ' holds at that moment.
            Call total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Appends one "Total" row holding the sums of the paid and unpaid columns. Calling it again
    ''' would count the previous total row in the new sums.
    ''' </summary>
    Sub total()
        Try
            Dim total1 As Double
            Dim total2 As Double
            Dim rowno As Integer
            Dim i As Integer

            total1 = 0
            total2 = 0
            'total include all rows except total row
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Val gives 0 for empty or null cells.
                total1 = total1 + Val(DataGridView1.Rows(i).Cells("paid").Value)
                total2 = total2 + Val(DataGridView1.Rows(i).Cells("unpaid").Value)
            Next i

            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            rowno = DataGridView1.Rows.Add()
            DataGridView1.Rows(rowno).Cells("FamilyName").Value = "Total"
            DataGridView1.Rows(rowno).Cells("Paid").Value = total1
            DataGridView1.Rows(rowno).Cells("UnPaid").Value = total2
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' With no columns or rows there is nothing to export, and Excel is never started.
            If DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then
                Exit Sub
            End If
            'set Dataset
            Dim dt As New DataSet

            dt.Tables.Add()
            For Coun As Integer = 0 To DataGridView1.ColumnCount - 1

                ' Columns are named by header text, so two grid columns with the same header would
                ' make Columns.Add throw and the export would stop.
                dt.Tables(0).Columns.Add(DataGridView1.Columns(Coun).HeaderText)

            Next

            'assing grid Data
            For Row As Integer = 0 To DataGridView1.RowCount - 1
                Dim drRow As DataRow
                drRow = dt.Tables(0).NewRow

                For Col As Integer = 0 To DataGridView1.Columns.Count - 1
                    ' Cells are copied by position, so the table's columns line up with the grid's
                    ' column order, including the total row added by total().
                    drRow(Col) = DataGridView1.Rows(Row).Cells(Col).Value
                Next
                dt.Tables(0).Rows.Add(drRow)
            Next

            'open excel
            xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
            Dim xlWorkSheet1 As Microsoft.Office.Interop.Excel.Worksheet

            xlWorkBook = xlApp.Workbooks.Add
            xlWorkSheet1 = xlWorkBook.ActiveSheet
            'Replace table table name
            Dim tbDataTable As DataTable = dt.Tables(0)
            Dim intCol As Integer = 0
            Dim intRow As Integer = 0

            For Each objColumn As DataColumn In tbDataTable.Columns
                intCol = intCol + 1
                ' Excel cells are 1-based. Row 1 holds the headers, which is why data rows below
                ' are written at intRow + 1.
                xlApp.Cells(1, intCol) = objColumn.ColumnName
            Next

            For Each objRow As DataRow In tbDataTable.Rows
                intRow = intRow + 1
                intCol = 0
                For Each objColumn As DataColumn In tbDataTable.Columns
                    intCol = intCol + 1
                    xlApp.Cells(intRow + 1, intCol) = objRow(objColumn.ColumnName)
                Next
            Next

            xlWorkSheet1.Columns.AutoFit()

            ' The name is joined to Excel's default folder, where SaveAs puts a bare name.
            Dim SaveFile As String = IO.Path.Combine(xlApp.DefaultFilePath, "PaidUnpaid_Family.xls")
            Dim isOpenfile As Boolean = False

            Try
                Dim fs As IO.FileStream = IO.File.OpenWrite(SaveFile)
                fs.Close()
            Catch ex As Exception

                isOpenfile = False
            End Try

            If System.IO.File.Exists(SaveFile) = True Then
                ' An existing file is deleted first so that SaveAs writes to a path that no longer
                ' exists. If the file is locked, Delete throws and the outer handler reports the
                ' error.
                System.IO.File.Delete(SaveFile)
            End If
            xlWorkBook.SaveAs(SaveFile)
            ' The saved file is opened as a second workbook in the same Excel instance before
            ' Excel is made visible.
            xlApp.Workbooks.Open(SaveFile)
            xlApp.Visible = True
        Catch ex As Exception
            If xlApp IsNot Nothing Then
                Try
                    ' Excel is shut down only if the error came before it was shown. A visible
                    ' instance is left running for the user.
                    If Not xlApp.Visible Then
                        xlApp.DisplayAlerts = False
                        xlApp.Quit()
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
                    End If
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            ' Close raises FormClosed, which disposes the form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
