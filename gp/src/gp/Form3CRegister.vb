' A Windows Forms window that lists receipts from the view3cregister view for a date range and an
' optional doctor, and copies the listed grid into an Excel workbook. On load, the current user's
' defaultdata row decides whether the doctor combo is filled from doctmast or fixed to one name.
' The show button queries the view, fills dgvreceipt row by row, sums the amounts into LabelTotal
' and appends a Total row. Export reads back whatever dgvreceipt holds, so it reflects the last
' show, Total row included.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel

Namespace gp
Public Class Form3CRegister
    ''' <summary>
    ''' The single helper whose con is handed to every data adapter in the form, so all queries
    ''' share that connection.
    ''' </summary>
    Dim objshelper As New SqlHelper
    Private Sub Form3CRegister_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Disposing on close means this instance cannot be shown again after it closes; any
            ' exception here is swallowed.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form, which in turn runs the FormClosed handler above.
    ''' </summary>
    Private Sub Form3CRegister_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Form3CRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dgvreceipt.DataSource = Nothing
            Dim adapter As New SqlDataAdapter
            Dim ds As New DataSet
            adapter = New SqlDataAdapter("select * from defaultdata where username=@username", objshelper.con)
            ' The row is found by the user name on the main MDI window's label; Rows(0) below
            ' needs at least one match, otherwise the exception is swallowed and the combo stays
            ' empty.
            adapter.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds.Clear()
            adapter.Fill(ds)
            ' The value "All" lets the user pick among every doctor; any other value fixes the
            ' selection by setting Text with an empty item list.
            If ds.Tables(0).Rows(0)("defaultdr").ToString = "All" Then
                Dim adapterdoc As New SqlDataAdapter
                Dim dsdoc As New DataSet
                adapterdoc = New SqlDataAdapter("Select name from doctmast", objshelper.con)
                adapterdoc.Fill(dsdoc)
                cmbdoctor.Items.Clear()
                For i As Integer = 0 To dsdoc.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(dsdoc.Tables(0).Rows(i)("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                cmbdoctor.Text = ds.Tables(0).Rows(0)("defaultdr").ToString
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            Dim adapter As New SqlDataAdapter
            Dim ds As New DataSet
            Dim TotalAmount As Integer = 0
            Dim i, j, cnt As Integer
            Dim sqlstring As String
            ' A blank or "All" combo means no doctor filter; the ElseIf covers exactly the
            ' remaining case and adds Name=@doctor, so one branch always fills ds.
            If cmbdoctor.Text = "All" Or cmbdoctor.Text = "" Then
                ' Style 105 makes SQL Server read both the stored VisitDate and the picker text as
                ' day-month-year, so the picker text must use that form for the range to match.
                sqlstring = "SELECT distinct [VisitDate],[receiptno],[TotalAmount],[Patientid],[PatientName],[Description],[Name] FROM [view3cregister] where CONVERT(datetime, VisitDate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) order by receiptno ASC"
                adapter = New SqlDataAdapter(sqlstring, objshelper.con)
                adapter.SelectCommand.Parameters.AddWithValue("@fromdate", dtpf1.Text)
                adapter.SelectCommand.Parameters.AddWithValue("@todate", dtpf2.Text)
                ds.Clear()
                adapter.Fill(ds)
            ElseIf cmbdoctor.Text <> "All" And cmbdoctor.Text <> "" Then
                sqlstring = "SELECT distinct [VisitDate],[receiptno],[TotalAmount],[Patientid],[PatientName],[Description],[Name] FROM [view3cregister] where CONVERT(datetime, VisitDate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) and Name=@doctor order by receiptno ASC"
                adapter = New SqlDataAdapter(sqlstring, objshelper.con)
                adapter.SelectCommand.Parameters.AddWithValue("@fromdate", dtpf1.Text)
                adapter.SelectCommand.Parameters.AddWithValue("@todate", dtpf2.Text)
                adapter.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                ds.Clear()
                adapter.Fill(ds)
            End If
            dgvreceipt.DataSource = Nothing
            ' Rows are added by hand rather than bound, so the data source is cleared and old rows
            ' removed first; srno is the 1-based position in the result.
            dgvreceipt.Rows.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                dgvreceipt.Rows.Add()
                dgvreceipt.Rows(i).Cells("srno").Value = i + 1
                dgvreceipt.Rows(i).Cells("receiptno").Value = ds.Tables(0).Rows(i)("receiptno")
                dgvreceipt.Rows(i).Cells("rdate").Value = ds.Tables(0).Rows(i)("VisitDate")
                dgvreceipt.Rows(i).Cells("pname").Value = ds.Tables(0).Rows(i)("PatientName")
                dgvreceipt.Rows(i).Cells("description").Value = ds.Tables(0).Rows(i)("Description")
                dgvreceipt.Rows(i).Cells("amount").Value = ds.Tables(0).Rows(i)("TotalAmount")
                dgvreceipt.Rows(i).Cells("doctor").Value = ds.Tables(0).Rows(i)("Name")
            Next
            ' The sum is read back from the grid cells, each amount converted to Integer; amounts
            ' 150 and 200 give 350 in LabelTotal and in the Total row.
            For j = 0 To dgvreceipt.Rows.Count - 1
                TotalAmount += dgvreceipt.Rows(j).Cells("amount").Value
            Next
            LabelTotal.Text = TotalAmount
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            cnt = dgvreceipt.Rows.Add()
            dgvreceipt.Rows(cnt).Cells("description").Value = "Total"
            dgvreceipt.Rows(cnt).Cells("amount").Value = TotalAmount
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim excelApp As Excel.ApplicationClass = Nothing
        Try
            ' An empty grid exports nothing and opens no Excel instance.
            If dgvreceipt.Columns.Count = 0 Or dgvreceipt.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            ds.Tables.Add()
            ' Grid contents are copied into a DataTable named by header text, column by column in
            ' the same order, so every cell keeps its position.
            For i As Integer = 0 To dgvreceipt.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvreceipt.Columns(i).HeaderText)
            Next
            For i As Integer = 0 To dgvreceipt.RowCount - 1
                Dim dr As DataRow = ds.Tables(0).NewRow

                For j As Integer = 0 To dgvreceipt.Columns.Count - 1
                    dr(j) = dgvreceipt.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next

            excelApp = New Excel.ApplicationClass
            Dim excelBook As Excel.Workbook = excelApp.Workbooks.Add()
            Dim excelSheet As Excel.Worksheet = excelBook.ActiveSheet()
            Dim dt As DataTable = ds.Tables(0)
            Dim colIndex As Integer = 0
            Dim rowIndex As Integer = 0
            For Each dc As DataColumn In dt.Columns
                colIndex = colIndex + 1
                ' Excel cells are 1-based and row 1 holds the headers, so DataTable row n goes to
                ' sheet row n+1.
                excelApp.Cells(1, colIndex) = dc.ColumnName
            Next
            For Each dr As DataRow In dt.Rows
                rowIndex = rowIndex + 1
                colIndex = 0
                For Each dc As DataColumn In dt.Columns
                    colIndex = colIndex + 1
                    excelApp.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                Next
            Next
            excelSheet.Columns.AutoFit()
            ' Column C is the third grid column, shown as day-month-year.
            excelSheet.Range("C:C").NumberFormat = "DD-MM-YYYY"
            ' The name is joined to Excel's default folder, so File.Exists, File.Delete and SaveAs
            ' all refer to the same file.
            Dim excelFile As String = IO.Path.Combine(excelApp.DefaultFilePath, "3cregisterdata.xls")
            Dim bFileOpen As Boolean = False
            Try
                ' Opening the file for writing tests whether it is locked, for example still open
                ' in Excel; a failure becomes an IOException with a readable message.
                Dim fls As IO.FileStream = IO.File.OpenWrite(excelFile)
                fls.Close()
            Catch ex As Exception
                bFileOpen = True
            End Try
            If bFileOpen Then
                Throw New IO.IOException("The file " & excelFile & " cannot be written. Close it if it is open and try again.")
            End If
            ' Removing any earlier export first means SaveAs never meets an existing file of that
            ' name.
            If IO.File.Exists(excelFile) Then
                IO.File.Delete(excelFile)
            End If
            excelBook.SaveAs(excelFile)

            ' The saved file is reopened and Excel made visible, handing the instance to the user,
            ' so it is not quit or released here.
            excelApp.Workbooks.Open(excelFile)
            excelApp.Visible = True

        Catch ex As Exception
            Try
                ' Only a hidden Excel instance is quit and its COM object released, leaving no
                ' invisible process; errors during this cleanup are ignored so the original
                ' message is still shown.
                If excelApp IsNot Nothing AndAlso Not excelApp.Visible Then
                    excelApp.DisplayAlerts = False
                    excelApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
                End If
            Catch
            End Try
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
