' Builds a per-family summary of receipt amounts for a date range, shows it in a grid, and lets
' the user print it or export it to an Excel workbook. Load opens the connection held by the
' SqlHelper field and then calls summary. summary reads the date range and the family filter from
' labels on the form, so those labels must be filled before the form loads. The grid gets one row
' per family and then a closing total row. Printing and export both read from the grid, so both
' include that total row.
Namespace gp
Public Class FormFamilysummary
    ''' <summary>
    ''' Load opens this helper's connection, and the adapters in summary use it; summary does not
    ''' open the connection itself.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FormFamilysummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FormFamilysummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FormFamilysummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Open throws on a connection that is already open, so it is called only when the
            ' state is Closed.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            Call summary()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Both queries group familyreceipt rows by family name and id and sum TotalAmount, paid and
    ''' unpaid. They differ only in the extra familyid filter, which applies when LabelFamilyID is
    ''' not "All". CONVERT with style 105 reads the label strings as day-month-year, so lbldate1 and
    ''' lbldate2 must hold dates in that order. BETWEEN includes both end dates.
    ''' </summary>
    Sub summary()
        Try
            Dim objda As New SqlClient.SqlDataAdapter
            Dim objds As New DataSet
            If LabelFamilyID.Text = "All" Then
                objda = New SqlClient.SqlDataAdapter("select SUM(TotalAmount) AS Totalamount, Familyname, Familyid, SUM(paid) AS Paid, SUM(unpaid) AS Unpaid from familyreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) GROUP BY Familyname, Familyid order by familyname", objshelper.con)
                objda.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                objda.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                objds.Clear()
                objda.Fill(objds)
            Else
                objda = New SqlClient.SqlDataAdapter("select SUM(TotalAmount) AS Totalamount, Familyname, Familyid, SUM(paid) AS Paid, SUM(unpaid) AS Unpaid from familyreceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and familyid=@familyid GROUP BY Familyname, Familyid order by familyname", objshelper.con)
                objda.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                objda.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                objda.SelectCommand.Parameters.AddWithValue("@familyid", LabelFamilyID.Text)
                objds.Clear()
                objda.Fill(objds)
            End If

            Dim i As Integer
            ' Row i is treated as the row just added, which holds only while the grid starts this
            ' loop empty; srno counts from 1.
            For i = 0 To objds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("familyid").Value = objds.Tables(0).Rows(i).Item("familyid")
                dgvopdsummary.Rows(i).Cells("familyname").Value = objds.Tables(0).Rows(i).Item("familyname")
                dgvopdsummary.Rows(i).Cells("totalamount").Value = objds.Tables(0).Rows(i).Item("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value = objds.Tables(0).Rows(i).Item("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value = objds.Tables(0).Rows(i).Item("unpaid")
            Next

            Dim total, paid, unpaid As Double
            total = 0
            paid = 0
            unpaid = 0
            Dim k As Integer
            ' Totals are read back from the grid cells through Val, which turns an empty or
            ' non-numeric cell into 0. For example, two families with totalamount 500 and 300 give
            ' total 800.
            For k = 0 To dgvopdsummary.Rows.Count - 1
                total = total + Val(dgvopdsummary.Rows(k).Cells("totalamount").Value)
                paid = paid + Val(dgvopdsummary.Rows(k).Cells("paid").Value)
                unpaid = unpaid + Val(dgvopdsummary.Rows(k).Cells("unpaid").Value)
            Next
            Dim ik As Integer
            ik = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            ik = dgvopdsummary.Rows.Add()
            ' Only the overall amount goes to lbltotal; the paid and unpaid sums appear only in
            ' the total row.
            lbltotal.Text = total
            dgvopdsummary.Rows(ik).Cells("familyname").Value = "Total"
            dgvopdsummary.Rows(ik).Cells("totalamount").Value = total
            dgvopdsummary.Rows(ik).Cells("paid").Value = paid
            dgvopdsummary.Rows(ik).Cells("unpaid").Value = unpaid
            objda.Dispose()
            objds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Me.PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The grid is captured at its on-screen size and drawn at the page origin, so rows
        ' scrolled out of view are not in the printed image.
        Dim bmp As New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bmp, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bmp, 0, 0)
        bmp.Dispose()

    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim xlApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' After a successful load the grid holds at least the total row, so this check only
            ' stops an export when the grid is empty.
            If (dgvopdsummary.Columns.Count = 0) Or (dgvopdsummary.Rows.Count = 0) Then
                Exit Sub
            End If
            ' The grid is copied into a DataTable whose column names are the header texts. Two
            ' columns with the same header text would make Columns.Add throw, and that ends up in
            ' the message box below.
            Dim ds As New DataSet()
            ds.Tables.Add()
            For i As Integer = 0 To (dgvopdsummary.ColumnCount - 1)
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next
            Dim r As DataRow
            For i As Integer = 0 To (dgvopdsummary.RowCount - 1)
                r = ds.Tables(0).NewRow()
                For j As Integer = 0 To (dgvopdsummary.Columns.Count - 1)
                    r(j) = dgvopdsummary.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next
            xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim xlWorkbook As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Add
            Dim xlWorksheet As Microsoft.Office.Interop.Excel.Worksheet = xlWorkbook.ActiveSheet()
            Dim dt As DataTable = ds.Tables(0)
            Dim column As DataColumn
            Dim row As DataRow
            Dim columnIndex = 0
            Dim rowIndex = 0

            For Each column In dt.Columns
                columnIndex = (columnIndex + 1)
                ' Headers go in sheet row 1, so data row n is written to sheet row n + 1.
                ' xlApp.Cells refers to the active sheet, which is xlWorksheet.
                xlApp.Cells.Item(1, columnIndex) = column.ColumnName
            Next column

            For Each row In dt.Rows
                rowIndex = (rowIndex + 1)
                columnIndex = 0
                For Each column In dt.Columns
                    columnIndex = (columnIndex + 1)
                    xlApp.Cells.Item((rowIndex + 1), columnIndex) = row(column.ColumnName)
                Next column
            Next row
            xlWorksheet.Columns.AutoFit()
            ''check file is exist then delete
            Dim pathName As String = System.IO.Path.Combine(xlApp.DefaultFilePath, "familywisesummarydata.xls")
            Dim bFileOpen As Boolean = False
            Try
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(pathName)
                fileTemp.Close()
            Catch ex As Exception
                bFileOpen = False
            End Try
            If System.IO.File.Exists(pathName) Then
                System.IO.File.Delete(pathName)
            End If
            xlWorkbook.SaveAs(pathName)
            ' The saved file is opened and Excel is made visible; the Excel instance stays open
            ' for the user and is not released here.
            xlApp.Workbooks.Open(pathName)
            xlApp.Visible = True
        Catch ex As Exception
            ' Cleanup runs only if Excel never became visible. In that case Excel is quit without
            ' save prompts and its COM object is released. An error after the window is shown
            ' leaves Excel open for the user.
            If xlApp IsNot Nothing Then
                Try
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

End Class
End Namespace
