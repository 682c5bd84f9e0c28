' Rebuilds the patientdetails table from receiptdetails each time the form loads. Each distinct
' receipt, visit and patient gets a row holding the receipt's summed amount and its descriptions
' joined with commas. The form then reads the receipts dated between fromdate and todate from
' Registerview, binds them to the grid and totals the Amount column. The caller sets fromdate and
' todate before showing the form. The helper's connection is opened on load and closed when the
' form closes, and Button3 exports the grid to an Excel workbook.
Imports System.Reflection

Imports System.Data.SqlClient
Namespace gp
Public Class threeregister
    ''' <summary>
    ''' Form-level adapter and dataset for the date-range report. Load declares locals with the same
    ''' names for the rebuild, so only its Me.-qualified references reach these fields.
    ''' </summary>
    Dim da As New SqlDataAdapter
    Dim ds As New DataSet
    Dim objashelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Text dates in dd-mm-yyyy form, since the report query parses them with CONVERT style 105.
    ''' </summary>
    Public fromdate, todate As String

    Private Sub threeregister_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection that Load opened on the helper before the form is disposed.
        objashelper.con.Close()
        Me.Dispose()
    End Sub
    Private Sub threeregister_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub threeregister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opens only when closed, because opening a connection that is already open throws.
            If objashelper.con.State = ConnectionState.Closed Then
                objashelper.con.Open()
            End If
            LabelDate.Text = "Date From: " & fromdate & " To: " & todate
            Dim cmd As New SqlCommand
            ' Empties patientdetails so the loop below rebuilds it from scratch on every load.
            Dim insquery As String = "Delete from patientdetails where id>0"
            cmd = New SqlCommand(insquery, objashelper.con)
            cmd.ExecuteNonQuery()

            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' Distinct triples, so a receipt number seen with two different visit or patient ids
            ' yields two rows, and each row gets the same receipt total.
            da = New SqlDataAdapter("select distinct receiptno,visitid,patientid from receiptdetails", objashelper.con)
            ds.Clear()
            da.Fill(ds)
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmd = New SqlCommand("select SUM(amount) as total from receiptdetails where receiptno=@receiptno", objashelper.con)
                cmd.Parameters.AddWithValue("@receiptno", ds.Tables(0).Rows(i).Item("receiptno"))
                ' The batch first folds every Description of the receipt into @Outputs, so
                ' descriptions X and Y give "X,Y". COALESCE stops a leading comma before the first
                ' one. The batch then inserts that list as refferedto along with the total.
                insquery = "DECLARE @Outputs VARCHAR(8000)SELECT @Outputs = COALESCE(@Outputs + ',', '') + Description FROM [ReceiptDetails] where receiptno=@receiptno" & " insert into patientdetails(patientid,visitid,followupdt,refferedto,receipt) values(@patientid,@visitid,@followupdt,@Outputs,@total)"
                ' The sum must be read before cmd is replaced by the insert command below.
                Dim total As Object = cmd.ExecuteScalar
                cmd = New SqlCommand(insquery, objashelper.con)
                cmd.Parameters.AddWithValue("@receiptno", ds.Tables(0).Rows(i).Item("receiptno"))
                cmd.Parameters.AddWithValue("@patientid", ds.Tables(0).Rows(i).Item("patientid"))
                cmd.Parameters.AddWithValue("@visitid", ds.Tables(0).Rows(i).Item("visitid"))
                cmd.Parameters.AddWithValue("@followupdt", ds.Tables(0).Rows(i).Item("receiptno").ToString())
                cmd.Parameters.AddWithValue("@total", total)
                cmd.ExecuteNonQuery()
            Next
            ' Errors from here on are shown in their own message box, like errors from the
            ' rebuild above.
            Try
                Me.ds.Clear()
                ' Both visitdate and the parameters are converted with style 105, so BETWEEN
                ' compares real dates rather than dd-mm-yyyy strings, which would sort wrongly
                ' across months.
                Me.da = New SqlDataAdapter(" SELECT distinct receiptno as ReceiptNo, VisitDate as Date, PatientName, RefferedTo as ReceiptDetail, Receipt as Amount " & _
                                        " from Registerview " & _
                                        " where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) " & _
                                        " Order By receiptno ", objashelper.con)
                Me.da.SelectCommand.Parameters.AddWithValue("@fromdate", If(fromdate, ""))
                Me.da.SelectCommand.Parameters.AddWithValue("@todate", If(todate, ""))
                Me.da.Fill(Me.ds)
                ' Clearing the source first makes the grid rebind and regenerate its columns from
                ' the new table.
                DataGridView1.DataSource = Nothing
                DataGridView1.DataSource = Me.ds.Tables(0)

                ' Val returns Double, and each sum is kept as a Double, so 10.5 + 2.5 gives
                ' 13.
                Dim rep_total As Double = 0
                ' Val reads the leading number of each Amount cell and gives 0 for an empty or
                ' non-numeric value, so such rows add nothing.
                For irow As Integer = 0 To DataGridView1.Rows.Count - 1
                    'ALL COLUMN VAL
                    rep_total = rep_total + Microsoft.VisualBasic.Val(DataGridView1.Rows(irow).Cells("Amount").Value)
                Next
                LabelTotal.Text = rep_total
                ' The grid still holds the bound DataTable, so the rows stay visible after these
                ' are disposed.
                Me.ds.Dispose()
                Me.da.Dispose()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            ' Exits with nothing to export when the grid has no columns or rows.
            If (DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0) Then Return

            ' Copies the grid into a new table whose columns are named after the header text, so
            ' the sheet shows the displayed headers.
            Dim Source As New DataSet
            Source.Tables.Add()

            For i As Integer = 0 To DataGridView1.ColumnCount - 1
                Source.Tables(0).Columns.Add(DataGridView1.Columns(i).HeaderText)
            Next

            For r As Integer = 0 To DataGridView1.RowCount - 1
                Dim drow As DataRow
                drow = Source.Tables(0).NewRow
                For c As Integer = 0 To DataGridView1.Columns.Count - 1
                    drow(c) = DataGridView1.Rows(r).Cells(c).Value
                Next
                Source.Tables(0).Rows.Add(drow)
            Next

            Dim xlApp As New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
            Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
            Dim dr As DataRow

            xlWorkBook = xlApp.Workbooks.Add()
            xlWorkSheet = xlWorkBook.ActiveSheet
            Dim dt As DataTable = Source.Tables(0)
            Dim ColCount As Integer = 0
            Dim aColumn As DataColumn

            With dt
                ' Single row of column headers.       
                For Each aColumn In .Columns
                    ColCount = ColCount + 1
                    ' Excel cells are 1-based, so the headers fill row 1 from column 1.
                    xlApp.Cells(1, ColCount) = aColumn.ColumnName
                Next

                ' Write the rows out below. 
                Dim rowCount = 0
                For Each dr In .Rows
                    rowCount = rowCount + 1
                    ColCount = 0
                    For Each aColumn In dt.Columns
                        ColCount = ColCount + 1
                        ' Data row r goes to sheet row r + 1 below the headers, so the first data
                        ' row lands in row 2.
                        xlApp.Cells(rowCount + 1, ColCount) = dr.Item(aColumn.ColumnName)
                    Next
                Next
            End With

            xlWorkSheet.Columns.AutoFit()
            ' Column B holds the Date column of the report query, shown as day-month-year.
            xlWorkSheet.Range("B:B").NumberFormat = "DD-MM-YYYY"
            Dim strFileName As String = System.IO.Path.Combine(xlApp.DefaultFilePath, "3C_Register" + ".xls")
            Dim bFileExist As Boolean = False
            Try
                Dim fs As System.IO.FileStream = System.IO.File.OpenWrite(strFileName)
                fs.Close()
            Catch ex As Exception
                bFileExist = False
            End Try
            ' Deletes any earlier export, so SaveAs writes to a path with no file on it.
            If System.IO.File.Exists(strFileName) = True Then
                System.IO.File.Delete(strFileName)
            End If

            xlWorkBook.SaveAs(strFileName, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)

            ' Reopens the saved workbook and makes Excel visible, so the user sees the export.
            xlApp.Workbooks.Open(strFileName, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)
            xlApp.Visible = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
End Namespace
