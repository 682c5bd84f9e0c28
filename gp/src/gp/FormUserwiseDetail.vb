' Shows the receipts of one user, or of all users, for a date range in a grid with totals, and
' lets the user print or export them. On load, summary queries viewuserwisereceipt through sqlh's
' connection, using the dates in lbldate1 and lbldate2 and the uname field. It fills the grid and
' appends a totals row, then total sums the receipt amounts into lbltotal. Printing draws the grid
' as one image, and export copies it cell by cell into a new Excel workbook that is saved in
' Excel's default folder and opened. The grid is the state that all of these read.
Imports System.Data.SqlClient
Imports System.IO
Imports gp.vellenix.Data
Namespace gp
Public Class FormUserwiseDetail
    Dim sqlh As New SqlHelper
    Private objclscommonfun
    Dim objsqlhelper As New SqlHelper()
    ''' <summary>
    ''' Set before the form loads: "All" lists every user's receipts, and any other value filters
    ''' the query to that Username.
    ''' </summary>
    Public uname As String
    Public descriptiondata As String

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Captures the grid at its on-screen size, so the page shows only what the control's area
        ' shows, drawn at the page's top-left corner on a single page.
        Dim bm As Bitmap = New Bitmap(dgvopdsummary.Width, dgvopdsummary.Height)
        dgvopdsummary.DrawToBitmap(bm, New Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bm, 0, 0)
        bm.Dispose()
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim excel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' With no columns or no rows the export quietly does nothing, and Excel is never
            ' started.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()
            For k As Integer = 0 To dgvopdsummary.ColumnCount - 1
                ' Header texts become DataTable column names, which must be unique, so two grid
                ' columns with the same header text make this throw into the catch below.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(k).HeaderText)
            Next
            For k As Integer = 0 To dgvopdsummary.RowCount - 1
                Dim dr1 As DataRow = ds.Tables(0).NewRow()
                For l As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    dr1(l) = dgvopdsummary.Rows(k).Cells(l).Value
                Next
                ds.Tables(0).Rows.Add(dr1)
            Next
            excel = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim wBook As Microsoft.Office.Interop.Excel.Workbook
            Dim wSheet As Microsoft.Office.Interop.Excel.Worksheet

            wBook = excel.Workbooks.Add
            wSheet = wBook.ActiveSheet()

            Dim dt As System.Data.DataTable = ds.Tables(0)
            Dim dc As System.Data.DataColumn
            Dim dr As System.Data.DataRow
            Dim colIndex As Integer = 0
            Dim rowIndex As Integer = 0

            For Each dc In dt.Columns
                colIndex = colIndex + 1
                ' Excel cells are 1-based: headers fill row 1, and table row k goes to sheet row k
                ' + 1, written one cell at a time through the active sheet.
                excel.Cells(1, colIndex) = dc.ColumnName
            Next
            For Each dr In dt.Rows
                rowIndex = rowIndex + 1
                colIndex = 0
                For Each dc In dt.Columns
                    colIndex = colIndex + 1
                    excel.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                Next
            Next

            wSheet.Columns.AutoFit()
            ' Formats the sheet's fourth column, which holds the fourth grid column, as
            ' day-month-year.
            wSheet.Range("D:D").NumberFormat = "DD-MM-YYYY"

            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the same place.
            Dim FName As String = Path.Combine(excel.DefaultFilePath, "userwise_receiptdetail.xls")
            Dim FileExists As Boolean = False
            Try
                Dim tmpStream As FileStream = File.OpenWrite(FName)
                tmpStream.Close()
            Catch ex As Exception
                FileExists = False
            End Try
            ' Deleting first lets SaveAs write the name without stopping on an existing file.
            If File.Exists(FName) Then
                File.Delete(FName)
            End If
            wBook.SaveAs(FName)
            ' The saved file is reopened in the same Excel instance and shown, and that instance
            ' is then left for the user to close.
            excel.Workbooks.Open(FName)
            excel.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Quits Excel only if it was never made visible, so a failure after the workbook
                ' appeared leaves the user's window open.
                If excel IsNot Nothing AndAlso Not excel.Visible Then
                    excel.DisplayAlerts = False
                    excel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excel)
                End If
            Catch
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Releases a COM reference and forces a garbage collection whether or not the release
    ''' succeeded, reporting any error in a message box.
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
        Try
            Dim ds2 As DataTable = New DataTable
            Dim ad As New SqlDataAdapter
            Dim ds1 As New DataSet
            If uname = "All" Then
                ' Style 105 reads both visitdate and the label text as dd-mm-yyyy. Between is
                ' inclusive, so receipts on either end date are kept, and rows come back in
                ' receipt number order.
                ad = New SqlDataAdapter("SELECT Username, receiptno, VisitDate, grossamount, discount, totalamount, paid, unpaid, paymentmode, remarks, patientname, patientid, [Name] from viewuserwisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by receiptno ASC", sqlh.con)
                ad.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                ad.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds1.Clear()
                ad.Fill(ds1)
            Else
                ad = New SqlDataAdapter("SELECT Username, receiptno, VisitDate, grossamount, discount, totalamount, paid, unpaid, paymentmode, remarks, patientname, patientid, [Name] from viewuserwisereceipt where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and Username=@uname order by receiptno ASC", sqlh.con)
                ad.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                ad.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ' Guards a Nothing uname, which also reaches this branch and is then bound as an
                ' empty string.
                ad.SelectCommand.Parameters.AddWithValue("@uname", If(uname, String.Empty))
                ds1.Clear()
                ad.Fill(ds1)
            End If
            ' Rows are written by position i, so this assumes the grid holds no data rows on
            ' entry. srno numbers them from 1.
            For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("srno").Value = (i + 1)
                dgvopdsummary.Rows(i).Cells("username").Value = ds1.Tables(0).Rows(i)("Username")
                dgvopdsummary.Rows(i).Cells("receiptno").Value = ds1.Tables(0).Rows(i)("receiptno")
                dgvopdsummary.Rows(i).Cells("receiptdate").Value = ds1.Tables(0).Rows(i)("VisitDate")
                dgvopdsummary.Rows(i).Cells("grossamount").Value = ds1.Tables(0).Rows(i)("grossamount")
                dgvopdsummary.Rows(i).Cells("discount").Value = ds1.Tables(0).Rows(i)("discount")
                dgvopdsummary.Rows(i).Cells("totalamount").Value = ds1.Tables(0).Rows(i)("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value = ds1.Tables(0).Rows(i)("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value = ds1.Tables(0).Rows(i)("unpaid")
                dgvopdsummary.Rows(i).Cells("paymentmode").Value = ds1.Tables(0).Rows(i)("paymentmode")
                dgvopdsummary.Rows(i).Cells("remarks").Value = ds1.Tables(0).Rows(i)("remarks")
                dgvopdsummary.Rows(i).Cells("patientname").Value = ds1.Tables(0).Rows(i)("patientname")
                dgvopdsummary.Rows(i).Cells("patientid").Value = ds1.Tables(0).Rows(i)("patientid")
                dgvopdsummary.Rows(i).Cells("doctor").Value = ds1.Tables(0).Rows(i)("Name")
            Next

            Dim total As Double = 0.0
            Dim disc As Double = 0.0
            Dim gross As Double = 0.0
            Dim paid As Double = 0.0
            Dim unpaid As Double = 0.0

            ' Val takes the leading number of each cell's text and gives 0 when there is none, so
            ' blank cells add nothing. For example, totalamount cells of 100 and 250.5 sum to
            ' 350.5.
            For i As Integer = 0 To dgvopdsummary.Rows.Count - 1
                total += Val(dgvopdsummary.Rows(i).Cells("totalamount").Value)
                disc += Val(dgvopdsummary.Rows(i).Cells("discount").Value)
                gross += Val(dgvopdsummary.Rows(i).Cells("grossamount").Value)
                paid += Val(dgvopdsummary.Rows(i).Cells("paid").Value)
                unpaid += Val(dgvopdsummary.Rows(i).Cells("unpaid").Value)
            Next

            Dim index As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            index = dgvopdsummary.Rows.Add()
            ' "Total" sits in the receiptdate column while each sum sits under its own column, so
            ' the row reads as a footer beneath the data.
            dgvopdsummary.Rows(index).Cells("receiptdate").Value = "Total"
            dgvopdsummary.Rows(index).Cells("totalamount").Value = total
            dgvopdsummary.Rows(index).Cells("grossamount").Value = gross
            dgvopdsummary.Rows(index).Cells("discount").Value = disc
            dgvopdsummary.Rows(index).Cells("paid").Value = paid
            dgvopdsummary.Rows(index).Cells("unpaid").Value = unpaid
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub total()
        Try
            Dim total As Double = 0
            ' Stops at RowCount - 3 to skip the empty new-row line and the row above it, which summary
            ' added with column totals. Counting that row would double the sum. A non-numeric cell
            ' makes this throw, and the label then keeps its designer text.
            For i As Integer = 0 To Me.dgvopdsummary.RowCount - 3
                ' For 3 receipts followed by the totals row and the new-row line, RowCount is 5
                ' and i runs from 0 to 2.
                total = total + Me.dgvopdsummary.Rows(i).Cells("totalamount").Value
            Next
            ' The sum is shown as its text form, so 100 + 250.5 appears as 350.5.
            Me.lbltotal.Text = total
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormUserwiseDetail_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Releases the form's resources as soon as it closes, so a closed instance cannot be
            ' shown again.
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormUserwiseDetail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' The form sees this key only when it has focus itself or KeyPreview is on.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormUserwiseDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' summary must run first, because total expects the totals row that summary adds to
            ' sit just above the last grid line.
            summary()
            total()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
