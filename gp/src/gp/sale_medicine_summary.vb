' A Windows Forms report of medicine sales from MedicineDetail between two picked dates, narrowed
' to one medicine or showing all of them. Load opens the helper's connection, fills the medicine
' combo and sets both pickers to now. Button1 then builds one of four queries from the medicine
' choice and the VIEW1/VIEW2 choice, fills dgvmedicine and appends a totals row. btnexport copies
' whatever the grid shows, totals row and hidden columns included, into a new Excel workbook over
' COM, saves it in Excel's default folder and shows it. The grid is the only state passed from
' Show to export, so an export reflects the last Show.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop.Excel
Imports gp.vellenix.Data

Namespace gp
Public Class sale_medicine_summary
    ''' <summary>
    ''' Its con connection is opened in Load and reused by every query on the form; nothing here
    ''' closes it.
    ''' </summary>
    Private objshelper As New SqlHelper

    ''' <summary>
    ''' Fill runs before the items are cleared, so a failed query leaves the previous list in place
    ''' and only shows the error.
    ''' </summary>
    Public Function fillcmb()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("Select id,name from MedicineMast order by name", objshelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbmedicine.Items.Clear()
            ' This literal must match the one tested in Button1_Click, where choosing it drops the
            ' Name filter from the query.
            cmbmedicine.Items.Add("All")
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbmedicine.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    Private Sub sale_medicine_summary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means this instance can't be shown again, so a caller needs a new
        ' form each time.
        Me.Dispose()
    End Sub

    Private Sub sale_medicine_summary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form the same way ButtonClose does, which in turn disposes it
            ' through FormClosed.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub sale_medicine_summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opening only from Closed keeps the connection open for fillcmb and every Show click
            ' that follows.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            fillcmb()
            ' Both ends start at today, so a first Show without changes reports only today's
            ' sales.
            ' Set as Value: Mono's picker takes Text only in its short date format, without a time.
            dtpd1.Value = Date.Now
            dtpd2.Value = Date.Now
            ' Starts with an empty grid, so export has nothing to copy until Show has run.
            dgvmedicine.Rows.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' If ComboBox1 holds neither VIEW1 nor VIEW2, no branch runs and the grid keeps its old rows.
    ''' The dates go in as picker text and SQL Server parses them with style 105 (dd-mm-yyyy), the
    ''' same style used on the stored visitdate, so the pickers must display day-month-year. A
    ''' date-only string converts to midnight, so BETWEEN with both ends equal matches only that
    ''' day's visits when VisitDate carries no time.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer, r As Integer
            If cmbmedicine.Text = "All" Then
                If ComboBox1.Text = "VIEW1" Then

                    ' VIEW1 needs the date column because it reports one row per visit date.
                    dgvmedicine.Columns("dt").Visible = True
                    ' Grouping by Name, visitdate and type gives one row per medicine, type and
                    ' day, with qty and price summed. Ordering by the converted date keeps the
                    ' rows chronological, whereas the raw day-first text would sort by day before
                    ' month.
                    da = New SqlDataAdapter("SELECT SUM(qty)As Qty,VisitDate,Type,Name,sum(price) as price " & _
                              " FROM MedicineDetail  where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @d1,105) and CONVERT(datetime, @d2,105)" & _
                              " GROUP BY Name,visitdate,type order by CONVERT(datetime, VisitDate, 105)  ", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@d1", dtpd1.Text)
                    da.SelectCommand.Parameters.AddWithValue("@d2", dtpd2.Text)
                    ds.Clear()
                    da.Fill(ds)
                    dgvmedicine.Rows.Clear()
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i)("Name")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i)("Type")
                        dgvmedicine.Rows(i).Cells("dt").Value = ds.Tables(0).Rows(i)("VisitDate")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i)("Qty")
                        dgvmedicine.Rows(i).Cells("saleamount").Value = ds.Tables(0).Rows(i)("price")
                    Next
                    ' Both totals start at zero, so an empty result still gets a totals row of
                    ' zeros.
                    Dim Grand As Integer = 0
                    Dim Grandone As Double = 0
                    ' The sum runs before the totals row is added, so the totals never count
                    ' themselves; an empty cell value of Nothing adds as zero.
                    For i = 0 To dgvmedicine.Rows.Count - 1
                        Grand += dgvmedicine.Rows(i).Cells("total").Value
                        Grandone += dgvmedicine.Rows(i).Cells("saleamount").Value
                    Next
                    ' The label shows only the quantity total; the amount total appears only in
                    ' the grid's totals row.
                    Me.LabelTotal.Text = "Total : " & Grand
                    ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                    r = dgvmedicine.Rows.Add()
                    ' VIEW1 labels the totals row in the date column, while VIEW2 uses the type
                    ' column because it hides the date column.
                    dgvmedicine.Rows(r).Cells("dt").Value = "Total"
                    dgvmedicine.Rows(r).Cells("total").Value = Grand
                    dgvmedicine.Rows(r).Cells("saleamount").Value = Grandone
                ElseIf ComboBox1.Text = "VIEW2" Then
                    dgvmedicine.Columns("dt").Visible = False
                    ' Without visitdate in the grouping, each medicine and type collapses to one
                    ' row for the whole range; visits selling 2, 1 and 4 of one medicine become a
                    ' single row with Qty 7.
                    da = New SqlDataAdapter("SELECT SUM(qty)As Qty,Type,Name,sum(price) as price " & _
                        " FROM MedicineDetail  where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @d1,105) and CONVERT(datetime, @d2,105)" & _
                        " GROUP BY Name,type order by Name", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@d1", dtpd1.Text)
                    da.SelectCommand.Parameters.AddWithValue("@d2", dtpd2.Text)
                    ds.Clear()
                    da.Fill(ds)
                    dgvmedicine.Rows.Clear()
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i)("Name")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i)("Type")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i)("Qty")
                        dgvmedicine.Rows(i).Cells("saleamount").Value = ds.Tables(0).Rows(i)("price")
                    Next
                    Dim Grand As Integer = 0
                    Dim Grandone As Double = 0
                    For i = 0 To dgvmedicine.Rows.Count - 1
                        Grand += dgvmedicine.Rows(i).Cells("total").Value
                        Grandone += dgvmedicine.Rows(i).Cells("saleamount").Value
                    Next
                    Me.LabelTotal.Text = "Total : " & Grand
                    ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                    r = dgvmedicine.Rows.Add()
                    dgvmedicine.Rows(r).Cells("type").Value = "Total"
                    dgvmedicine.Rows(r).Cells("total").Value = Grand
                    dgvmedicine.Rows(r).Cells("saleamount").Value = Grandone
                End If
            Else
                If ComboBox1.Text = "VIEW1" Then

                    dgvmedicine.Columns("dt").Visible = True
                    da = New SqlDataAdapter("SELECT SUM(qty)As Qty,VisitDate,Type,Name,sum(price) as price " & _
                              " FROM MedicineDetail  where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @d1,105) and CONVERT(datetime, @d2,105) and Name=@name" & _
                              " GROUP BY Name,visitdate,type  order by CONVERT(datetime, VisitDate, 105)  ", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@d1", dtpd1.Text)
                    da.SelectCommand.Parameters.AddWithValue("@d2", dtpd2.Text)
                    ' The name is compared as text with MedicineDetail.Name, so it matches only
                    ' where that text equals the MedicineMast name listed in the combo.
                    da.SelectCommand.Parameters.AddWithValue("@name", Me.cmbmedicine.Text)

                    ' ds is created anew on each click, so it starts empty here even without the
                    ' Clear used in the All branches.
                    da.Fill(ds)
                    dgvmedicine.Rows.Clear()
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i)("Name")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i)("Type")
                        dgvmedicine.Rows(i).Cells("dt").Value = ds.Tables(0).Rows(i)("VisitDate")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i)("Qty")
                        dgvmedicine.Rows(i).Cells("saleamount").Value = ds.Tables(0).Rows(i)("price")
                    Next
                    Dim Grand As Integer = 0
                    Dim Grandone As Double = 0
                    For i = 0 To dgvmedicine.Rows.Count - 1
                        Grand += dgvmedicine.Rows(i).Cells("total").Value
                        Grandone += dgvmedicine.Rows(i).Cells("saleamount").Value
                    Next
                    Me.LabelTotal.Text = "Total : " & Grand
                    ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                    r = dgvmedicine.Rows.Add()
                    dgvmedicine.Rows(r).Cells("dt").Value = "Total"
                    dgvmedicine.Rows(r).Cells("total").Value = Grand
                    dgvmedicine.Rows(r).Cells("saleamount").Value = Grandone
                ElseIf ComboBox1.Text = "VIEW2" Then
                    dgvmedicine.Columns("dt").Visible = False
                    ' With one name and no ORDER BY, rows come back one per type in whatever order
                    ' the server returns.
                    da = New SqlDataAdapter("SELECT SUM(qty)As Qty,Type,Name,sum(price) as price " & _
                        " FROM MedicineDetail  where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @d1,105) and CONVERT(datetime, @d2,105) and Name=@name" & _
                        " GROUP BY Name,type ", objshelper.con)
                    da.SelectCommand.Parameters.AddWithValue("@d1", dtpd1.Text)
                    da.SelectCommand.Parameters.AddWithValue("@d2", dtpd2.Text)
                    da.SelectCommand.Parameters.AddWithValue("@name", Me.cmbmedicine.Text)

                    da.Fill(ds)
                    dgvmedicine.Rows.Clear()
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        dgvmedicine.Rows.Add()
                        dgvmedicine.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i)("Name")
                        dgvmedicine.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i)("Type")
                        dgvmedicine.Rows(i).Cells("total").Value = ds.Tables(0).Rows(i)("Qty")
                        dgvmedicine.Rows(i).Cells("saleamount").Value = ds.Tables(0).Rows(i)("price")
                    Next
                    Dim Grand As Integer = 0
                    Dim Grandone As Double = 0
                    For i = 0 To dgvmedicine.Rows.Count - 1
                        Grand += dgvmedicine.Rows(i).Cells("total").Value
                        Grandone += dgvmedicine.Rows(i).Cells("saleamount").Value
                    Next
                    Me.LabelTotal.Text = "Total : " & Grand
                    ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                    r = dgvmedicine.Rows.Add()
                    dgvmedicine.Rows(r).Cells("type").Value = "Total"
                    dgvmedicine.Rows(r).Cells("total").Value = Grand
                    dgvmedicine.Rows(r).Cells("saleamount").Value = Grandone
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim isFileClose As Boolean
        Dim appl As ApplicationClass = Nothing
        Try
            ' Exits quietly when there is nothing in the grid to copy.
            If dgvmedicine.Columns.Count = 0 Or dgvmedicine.Rows.Count = 0 Then Exit Sub
            'Converting DataGridView Data to DataTable
            Dim ds As New DataSet
            Dim cnt, cntr2 As Integer
            ds.Tables.Add()
            For cnt = 0 To dgvmedicine.ColumnCount - 1
                ' Header text becomes the DataTable column name, so two grid columns with the same
                ' header make Add throw, and the outer catch reports it.
                ds.Tables(0).Columns.Add(Me.dgvmedicine.Columns(cnt).HeaderText)
            Next
            Dim dgvrow As DataRow
            Dim cnt2 As Integer
            For cnt2 = 0 To dgvmedicine.RowCount - 1
                dgvrow = ds.Tables(0).NewRow
                For cntr2 = 0 To dgvmedicine.Columns.Count - 1
                    ' Every grid column is copied, including the date column that VIEW2 hides,
                    ' which is then exported empty.
                    dgvrow(cntr2) = dgvmedicine.Rows(cnt2).Cells(cntr2).Value
                Next
                ds.Tables(0).Rows.Add(dgvrow)
            Next
            ' From here on, a failure reaches the outer catch, which quits this Excel instance
            ' unless it has already been shown.
            appl = New ApplicationClass
            Dim wb As Workbook = appl.Workbooks.Add
            Dim Sheet1 As Worksheet = wb.ActiveSheet
            'Writing the data to MS Excel
            Dim dtSource As System.Data.DataTable = ds.Tables(0)
            Dim r As Integer = 0
            Dim c As Integer = 0
            For Each col As DataColumn In dtSource.Columns
                c = c + 1
                ' appl.Cells addresses the active sheet, which is Sheet1 of the workbook just
                ' added; headers fill row 1 and data starts at row 2 through r + 1.
                appl.Cells(1, c) = col.ColumnName
            Next

            For Each row As DataRow In dtSource.Rows
                r = r + 1
                c = 0
                For Each col As DataColumn In dtSource.Columns
                    c = c + 1
                    appl.Cells(r + 1, c) = row(col.ColumnName)

                Next
            Next

            'Excel Sheet Formatting  
            Sheet1.Columns.AutoFit()
            ' The day-month-year format applies to whichever grid column lands third in the sheet.
            Sheet1.Range("C:C").NumberFormat = "DD-MM-YYYY"


            '*************************************************************************
            ' Ref # 11 Handling error while existing file is open and being overwritten
            '*************************************************************************
            Dim filename As String
            ' Joined to Excel's default folder, where SaveAs puts a bare name.
            filename = System.IO.Path.Combine(appl.DefaultFilePath, "sale_medicine.xls")
            Dim myFile As System.IO.FileStream
            isFileClose = False
            Try
                ' OpenWrite creates the file if it is missing, so the Exists check below then
                ' finds it and deletes it. If another program holds the file, the exception is
                ' swallowed here.
                myFile = System.IO.File.OpenWrite(filename)
                myFile.Close()
            Catch ex As Exception
                isFileClose = False
            End Try
            If System.IO.File.Exists(filename) Then
                ' Deleting first stops SaveAs from asking about an overwrite. A file still held
                ' open makes Delete throw into the outer catch, which quits Excel.
                System.IO.File.Delete(filename)
            End If
            wb.SaveAs(filename)
            'Open saved workbook and set visible to true
            appl.Workbooks.Open(filename)
            ' Making Excel visible hands it to the user, and the catch then leaves it running.
            appl.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Only a still-hidden Excel is quit, so a window the user can already see is not
                ' closed. Turning alerts off stops the unsaved-workbook prompt from blocking Quit.
                If appl IsNot Nothing AndAlso Not appl.Visible Then
                    appl.DisplayAlerts = False
                    appl.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(appl)
                End If
            Catch
            End Try
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            ' Closing raises FormClosed, which disposes the form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
