' Shows a medicine purchase report for a chosen date range and exports it to Excel. Load opens the
' shared connection and fills the medicine list before any query runs, because every query here
' uses that one connection. Button2 picks one of six grouped SELECTs on medicinepurchasesummary,
' one for each pairing of the medicine choice ("All" or a single name) with the view (VIEW1, VIEW2
' or VIEW3). It puts the rows in dgvmedicine, then adds a totals row and sets LabelTotal. The
' export button copies whatever the grid holds at that moment, totals row included, into a new
' Excel workbook and saves it.
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Imports System.IO

Namespace gp
Public Class purchasereport_medicine
    ''' <summary>
    ''' Every adapter on this form gets its connection from this helper. Load opens con, and nothing
    ''' in this form closes it, so each Fill finds it already open.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Fills cmbmedicine with "All" followed by every medicine name in alphabetical order. Any
    ''' failure is shown as a message, and the list stays as far as it was filled.
    ''' </summary>
    Function fillcmb()
        Try
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            ' id is selected but never read; only the name column reaches the list.
            adp = New SqlDataAdapter("Select id,name from MedicineMast order by name", objshelper.con)
            ds.Clear()
            adp.Fill(ds)
            cmbmedicine.Items.Clear()
            ' "All" is the item Button2 compares against to choose the unfiltered queries, so it
            ' must stay first and spelled exactly like this.
            cmbmedicine.Items.Add("All")
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbmedicine.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function
    Private Sub purchasereport_medicine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing by Button1 or by Escape also ends here, so the form's controls are released on
        ' every close path.
        Me.Dispose()
    End Sub
    Private Sub purchasereport_medicine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form the same way Button1 does.
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub purchasereport_medicine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Opening a connection that is already open throws, so it is opened only when its
            ' state is Closed.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            ' Runs after the connection is opened because fillcmb queries through it.
            fillcmb()
            ' Both pickers start at today, so a first Show without changes lists only today's
            ' purchases.
            ' Value, not Text: Mono's picker reads only a date in its own format, and a date's text here carries the time.
            dtpd1.Value = Date.Now
            dtpd2.Value = Date.Now
            ' Starts with an empty grid, which also leaves export with nothing to write until a
            ' report is shown.
            dgvmedicine.Rows.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim objApp As Excel.ApplicationClass = Nothing
        Try
            ' With no columns or no rows the export stops quietly, before Excel is started.
            If dgvmedicine.Columns.Count = 0 Or dgvmedicine.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ' The new table sits at index 0, which every ds.Tables(0) below depends on.
            ds.Tables.Add()

            Dim i As Integer

            ' The DataTable columns take the header texts as names. Two headers with the same text
            ' would make Add throw and end the export with a message.
            For i = 0 To dgvmedicine.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvmedicine.Columns(i).HeaderText)

            Next
            ' Columns added by name alone are string-typed, so every grid value, numbers included,
            ' is stored as text in this table and then written to the sheet as text.
            For i = 0 To dgvmedicine.RowCount - 1
                Dim dtrow As DataRow
                dtrow = ds.Tables(0).NewRow()
                Dim j As Integer
                For j = 0 To dgvmedicine.Columns.Count - 1
                    ' Cells are matched by index, so column j of the grid lands in column j of the
                    ' table, hidden columns included.
                    dtrow(j) = dgvmedicine.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(dtrow)
            Next

            ' Starts a new Excel process through COM, so Excel must be installed on the machine
            ' running the form.
            objApp = New Excel.ApplicationClass()
            Dim objBook As Excel.Workbook
            objBook = objApp.Workbooks.Add(System.Reflection.Missing.Value)
            Dim objSheet As Excel.Worksheet
            objSheet = objBook.ActiveSheet

            Dim source_table As DataTable = ds.Tables(0)
            Dim c As DataColumn
            Dim r As DataRow
            Dim col_index As Integer = 0
            Dim row_index As Integer = 0

            ' Display the column names.
            For Each c In source_table.Columns
                col_index = col_index + 1
                ' objApp.Cells addresses the active sheet, which is objSheet, with 1-based
                ' indexes. Headers fill row 1, from column 1 onward.
                objApp.Cells(1, col_index) = c.ColumnName
            Next c

            ' Display the data.
            For Each r In source_table.Rows
                row_index = row_index + 1
                col_index = 0

                For Each c In source_table.Columns
                    col_index = col_index + 1
                    ' Data starts one row below the headers, so table row 1 (row_index 1) lands on
                    ' sheet row 2.
                    objApp.Cells(row_index + 1, col_index) = r(c.ColumnName)
                Next c
            Next r

            objSheet.Columns.AutoFit()


            ' The file name is fixed, so each export goes to the same file in Excel's default
            ' folder and replaces the previous one.
            Dim strFilePath As String = System.IO.Path.Combine(objApp.DefaultFilePath, "purchasereport_medicine.xls")


            Dim blnFileOpen As Boolean = False
            Try
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(strFilePath)
                fileTemp.Close()
            Catch ex As Exception
                blnFileOpen = False
            End Try

            ' Any earlier export at this path is removed first. If that file is held open, Delete
            ' throws and the export stops with a message.
            If System.IO.File.Exists(strFilePath) Then System.IO.File.Delete(strFilePath)

            ' Every option except the access mode is passed as Missing, so Excel applies its own
            ' defaults for them.
            objBook.SaveAs(strFilePath, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, Excel.XlSaveAsAccessMode.xlNoChange, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)

            ' The saved file is opened again in the same Excel instance before Excel is shown.
            objApp.Workbooks.Open(strFilePath, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)

            ' Excel is left running and visible for the user. Only a failed export quits it.
            objApp.Visible = True




        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Visible is set only as the last step, so a hidden Excel means the failure came
                ' earlier. The instance is then shut down without prompts and its COM reference
                ' released.
                If objApp IsNot Nothing AndAlso Not objApp.Visible Then
                    objApp.DisplayAlerts = False
                    objApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(objApp)
                End If
            Catch
            End Try
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            ' Only the exact text "All" selects every medicine. Any other text, including an empty
            ' box, is used as a medicine name filter.
            If cmbmedicine.Text = "All" Then
                ' When ComboBox1 holds none of the three view names, no query runs and the grid
                ' keeps its previous contents.
                If ComboBox1.Text = "VIEW1" Then
                    dgvmedicine.Columns.Item("purchaserate").Visible = False
                    dgvmedicine.Columns.Item("dt").Visible = True

                    ' Style 105 reads dd-mm-yyyy, so both the stored purchasedate text and the
                    ' picker texts must be in that form for the range test to hold. BETWEEN
                    ' includes both end days. Each result row sums one medicine, type and date;
                    ' for example, two purchases of 5 and 3 units on the same day become one row
                    ' with quantity 8.
                    adp = New SqlDataAdapter("SELECT medicinename, type,purchasedate, sum(Expr1) as Expr1, sum(purchaseqnt) as purchaseqnt from medicinepurchasesummary where CONVERT(datetime, purchasedate ,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) GROUP BY medicinename, type, purchasedate order by CONVERT(datetime, purchasedate, 105)", objshelper.con)
                    ' The picker texts go in as string parameters, and the server converts them
                    ' with the same style as purchasedate.
                    adp.SelectCommand.Parameters.AddWithValue("@fromdate", dtpd1.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@todate", dtpd2.Text)
                    ds.Clear()
                    adp.Fill(ds)
                    ' The grid is cleared only after Fill succeeds, so a failed query leaves the
                    ' previous report on screen.
                    dgvmedicine.Rows.Clear()

                    Dim i As Integer
                    ' Because the grid was just cleared, the data row index i is also the grid row
                    ' index.
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")
                        dgvmedicine.Rows(i).Cells("dt").Value = ds.Tables(0).Rows(i).Item("purchasedate")
                        dgvmedicine.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("purchaseqnt")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Expr1")
                    Next

                    ' The totals are read back from the grid cells rather than from the DataSet.
                    ' Quantity is kept as Double so fractional quantities add up unchanged, while
                    ' the amount total is kept as an Integer.
                    Dim medicineTotal As Integer = 0
                    Dim qty As Double = 0

                    For j As Integer = 0 To dgvmedicine.Rows.Count - 1
                        medicineTotal += dgvmedicine.Rows(j).Cells("total").Value
                        qty += dgvmedicine.Rows(j).Cells("quantity").Value
                    Next

                    ' The label shows the same amount total that the totals row carries.
                    LabelTotal.Text = "Total : " & medicineTotal

                    Dim x As Integer
                    ' The last index is the grid's blank new row below the data. The totals go
                    ' there, and with no results it is the only row.
                    ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                    x = dgvmedicine.Rows.Add()

                    ' "Total" goes in the date column, which is visible in this view.
                    dgvmedicine.Rows(x).Cells("dt").Value = "Total"
                    dgvmedicine.Rows(x).Cells("total").Value = medicineTotal
                    dgvmedicine.Rows(x).Cells("quantity").Value = qty
                ElseIf ComboBox1.Text = "VIEW2" Then
                    ' VIEW2 sums over the whole range, so the date and rate columns are hidden.
                    dgvmedicine.Columns.Item("dt").Visible = False
                    dgvmedicine.Columns.Item("purchaserate").Visible = False
                    ' One row per medicine and type across the range. With no ORDER BY, row order
                    ' is whatever the server returns.
                    adp = New SqlDataAdapter("SELECT medicinename, type, sum(Expr1) as Expr1, sum(purchaseqnt) as purchaseqnt from medicinepurchasesummary where CONVERT(datetime, purchasedate ,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) GROUP BY medicinename, type", objshelper.con)
                    adp.SelectCommand.Parameters.AddWithValue("@fromdate", dtpd1.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@todate", dtpd2.Text)
                    ds.Clear()
                    adp.Fill(ds)
                    dgvmedicine.Rows.Clear()

                    Dim i As Integer
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")
                        dgvmedicine.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("purchaseqnt")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Expr1")
                    Next

                    Dim medicineTotal As Integer = 0
                    Dim qty As Double = 0

                    For j As Integer = 0 To dgvmedicine.Rows.Count - 1
                        medicineTotal += dgvmedicine.Rows(j).Cells("total").Value
                        qty += dgvmedicine.Rows(j).Cells("quantity").Value
                    Next

                    LabelTotal.Text = "Total : " & medicineTotal

                    Dim x As Integer
                    x = dgvmedicine.Rows.Add()

                    ' The date column is hidden in VIEW2, so the "Total" label goes in the type
                    ' column instead.
                    dgvmedicine.Rows(x).Cells("type").Value = "Total"
                    dgvmedicine.Rows(x).Cells("total").Value = medicineTotal
                    dgvmedicine.Rows(x).Cells("quantity").Value = qty
                ElseIf ComboBox1.Text = "VIEW3" Then
                    ' VIEW3 shows the rate and the date.
                    dgvmedicine.Columns.Item("purchaserate").Visible = True
                    dgvmedicine.Columns.Item("dt").Visible = True
                    ' Adding purchaserate to the grouping splits rows by rate. For example, one
                    ' medicine bought on the same day at two rates gives two rows.
                    adp = New SqlDataAdapter("SELECT medicinename, type, purchaserate, purchasedate, sum(Expr1) as Expr1, sum(purchaseqnt) as purchaseqnt from medicinepurchasesummary where CONVERT(datetime, purchasedate ,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) GROUP BY medicinename, type, purchaserate, purchasedate order by CONVERT(datetime, purchasedate, 105)", objshelper.con)
                    adp.SelectCommand.Parameters.AddWithValue("@fromdate", dtpd1.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@todate", dtpd2.Text)
                    ds.Clear()
                    adp.Fill(ds)
                    dgvmedicine.Rows.Clear()

                    Dim i As Integer
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")
                        dgvmedicine.Rows(i).Cells("dt").Value = ds.Tables(0).Rows(i).Item("purchasedate")
                        dgvmedicine.Rows(i).Cells("purchaserate").Value = ds.Tables(0).Rows(i).Item("purchaserate")
                        dgvmedicine.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("purchaseqnt")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Expr1")
                    Next

                    Dim medicineTotal As Integer = 0
                    Dim qty As Double = 0

                    For j As Integer = 0 To dgvmedicine.Rows.Count - 1
                        medicineTotal += dgvmedicine.Rows(j).Cells("total").Value
                        qty += dgvmedicine.Rows(j).Cells("quantity").Value
                    Next

                    LabelTotal.Text = "Total : " & medicineTotal

                    Dim x As Integer
                    x = dgvmedicine.Rows.Add()

                    dgvmedicine.Rows(x).Cells("dt").Value = "Total"
                    dgvmedicine.Rows(x).Cells("total").Value = medicineTotal
                    dgvmedicine.Rows(x).Cells("quantity").Value = qty
                End If

            Else
                ' The single-medicine branch mirrors the three views above, with one extra
                ' equality filter on the name.
                If ComboBox1.Text = "VIEW1" Then
                    dgvmedicine.Columns.Item("purchaserate").Visible = False
                    dgvmedicine.Columns.Item("dt").Visible = True

                    ' medicinename must match the combo text exactly. A name typed in that is not
                    ' in the table returns no rows, leaving only a totals row of zeros.
                    adp = New SqlDataAdapter("SELECT  medicinename,purchasedate, type, sum(Expr1) as Expr1,sum(purchaseqnt) as purchaseqnt from medicinepurchasesummary where CONVERT(datetime, purchasedate ,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and medicinename=@medicinename GROUP BY medicinename, type,purchasedate order by CONVERT(datetime, purchasedate, 105)", objshelper.con)
                    adp.SelectCommand.Parameters.AddWithValue("@fromdate", dtpd1.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@todate", dtpd2.Text)
                    ' The name comes from the combo's text, not its selected index, so hand-typed
                    ' text is queried as-is.
                    adp.SelectCommand.Parameters.AddWithValue("@medicinename", cmbmedicine.Text)
                    ds.Clear()
                    adp.Fill(ds)
                    dgvmedicine.Rows.Clear()
                    Dim i As Integer
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")
                        dgvmedicine.Rows(i).Cells("dt").Value = ds.Tables(0).Rows(i).Item("purchasedate")
                        dgvmedicine.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("purchaseqnt")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Expr1")
                    Next

                    Dim medicineTotal As Integer = 0
                    Dim qty As Double = 0

                    For j As Integer = 0 To dgvmedicine.Rows.Count - 1
                        medicineTotal += dgvmedicine.Rows(j).Cells("total").Value
                        qty += dgvmedicine.Rows(j).Cells("quantity").Value
                    Next

                    LabelTotal.Text = "Total : " & medicineTotal

                    Dim x As Integer
                    x = dgvmedicine.Rows.Add()

                    dgvmedicine.Rows(x).Cells("dt").Value = "Total"
                    dgvmedicine.Rows(x).Cells("total").Value = medicineTotal
                    dgvmedicine.Rows(x).Cells("quantity").Value = qty
                ElseIf ComboBox1.Text = "VIEW2" Then
                    dgvmedicine.Columns.Item("purchaserate").Visible = False
                    dgvmedicine.Columns.Item("dt").Visible = False

                    ' Single medicine summed across the range, giving one row per type.
                    adp = New SqlDataAdapter("SELECT  medicinename, type, sum(Expr1) as Expr1,sum(purchaseqnt) as purchaseqnt from medicinepurchasesummary where CONVERT(datetime, purchasedate ,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and medicinename=@medicinename GROUP BY medicinename, type", objshelper.con)
                    adp.SelectCommand.Parameters.AddWithValue("@fromdate", dtpd1.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@todate", dtpd2.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@medicinename", cmbmedicine.Text)
                    ds.Clear()
                    adp.Fill(ds)
                    dgvmedicine.Rows.Clear()
                    Dim i As Integer
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")

                        dgvmedicine.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("purchaseqnt")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Expr1")
                    Next

                    Dim medicineTotal As Integer = 0
                    Dim qty As Double = 0

                    For j As Integer = 0 To dgvmedicine.Rows.Count - 1
                        medicineTotal += dgvmedicine.Rows(j).Cells("total").Value
                        qty += dgvmedicine.Rows(j).Cells("quantity").Value
                    Next

                    LabelTotal.Text = "Total : " & medicineTotal

                    Dim x As Integer
                    x = dgvmedicine.Rows.Add()

                    ' As in the unfiltered VIEW2, the date column is hidden, so the label is
                    ' written under type.
                    dgvmedicine.Rows(x).Cells("type").Value = "Total"
                    dgvmedicine.Rows(x).Cells("total").Value = medicineTotal
                    dgvmedicine.Rows(x).Cells("quantity").Value = qty
                ElseIf ComboBox1.Text = "VIEW3" Then
                    dgvmedicine.Columns.Item("purchaserate").Visible = True
                    dgvmedicine.Columns.Item("dt").Visible = True

                    ' Single medicine grouped by date and rate and ordered by converted date.
                    ' Same-day purchases at different rates stay on separate rows.
                    adp = New SqlDataAdapter("SELECT  medicinename,purchasedate, type, purchaserate, sum(Expr1) as Expr1,sum(purchaseqnt) as purchaseqnt from medicinepurchasesummary where CONVERT(datetime, purchasedate ,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and medicinename=@medicinename GROUP BY medicinename, type,purchasedate,purchaserate order by CONVERT(datetime, purchasedate, 105)", objshelper.con)
                    adp.SelectCommand.Parameters.AddWithValue("@fromdate", dtpd1.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@todate", dtpd2.Text)
                    adp.SelectCommand.Parameters.AddWithValue("@medicinename", cmbmedicine.Text)
                    ds.Clear()
                    adp.Fill(ds)
                    dgvmedicine.Rows.Clear()
                    Dim i As Integer
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")
                        dgvmedicine.Rows(i).Cells("dt").Value = ds.Tables(0).Rows(i).Item("purchasedate")
                        dgvmedicine.Rows(i).Cells("purchaserate").Value = ds.Tables(0).Rows(i).Item("purchaserate")
                        dgvmedicine.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("purchaseqnt")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Expr1")
                    Next

                    Dim medicineTotal As Integer = 0
                    Dim qty As Double = 0

                    For j As Integer = 0 To dgvmedicine.Rows.Count - 1
                        medicineTotal += dgvmedicine.Rows(j).Cells("total").Value
                        qty += dgvmedicine.Rows(j).Cells("quantity").Value
                    Next

                    LabelTotal.Text = "Total : " & medicineTotal

                    Dim x As Integer
                    x = dgvmedicine.Rows.Add()

                    dgvmedicine.Rows(x).Cells("dt").Value = "Total"
                    dgvmedicine.Rows(x).Cells("total").Value = medicineTotal
                    dgvmedicine.Rows(x).Cells("quantity").Value = qty
                End If

            End If
        Catch ex As Exception
            ' Any failure from the query, the grid or a missing column name is shown as a message,
            ' and the rest of the steps are skipped.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Closing raises FormClosed, which disposes the form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
