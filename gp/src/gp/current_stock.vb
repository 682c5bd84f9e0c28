' A Windows form that shows current medicine stock and exports the shown grid to Excel. On load it
' opens the helper's shared connection, lists "All" and then every MedicineMast name in the combo,
' and clears the grid. Button1 queries currentstock for one or all medicines and fills the grid.
' btnexport copies the grid into a DataTable, writes it to a new workbook under Excel's default
' folder and opens that workbook in a visible Excel. Escape and Button2 close the form, and
' FormClosed then disposes it.
Imports System.Data.SqlClient
Namespace gp
Public Class current_stock
    ''' <summary>
    ''' Every query on this form runs on this helper's connection. Load opens it, and nothing here
    ''' closes it.
    ''' </summary>
    Private objshelper As New vellenix.Data.SqlHelper
    Public Sub New()
        '
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        '
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Rebuilds the combo list so that "All" is always the first entry, followed by medicine names
    ''' in name order. A failed query shows its message and can leave only "All" in the list.
    ''' </summary>
    Public Function fillcmb()
        Try
            Dim dta As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            dta = New SqlDataAdapter("Select id,name from MedicineMast order by name", objshelper.con)
            ds.Clear()
            dta.Fill(ds)
            cmbmedicine.Items.Clear()
            cmbmedicine.Items.Add("All")
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbmedicine.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' After closing, the form is disposed, so it cannot be shown again.
    ''' </summary>
    Private Sub current_stock_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub current_stock_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form the same way Button2 does.
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub current_stock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only when it is closed. A connection that is already open
            ' is reused instead of being opened a second time.
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            fillcmb()
            dgvmedicine.Rows.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim dta As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer

            ' Total is Expr1 minus the sum of Total1 in each MedicineName, Type and Expr1 group.
            ' For example, Expr1 of 100 with Total1 rows of 30 and 20 gives 50.
            If cmbmedicine.Text = "All" Then
                dta = New SqlDataAdapter("SELECT MedicineName,[Type],(Expr1 - sum(Total1)) as Total from currentstock group by MedicineName,[Type],Expr1 order by medicinename ASC ", objshelper.con)
                ds.Clear()
                dta.Fill(ds)
                dgvmedicine.Rows.Clear()
                ' The grid was just cleared, so the row added on each pass has index i and is
                ' filled by that index.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvmedicine.Rows.Add()
                        dgvmedicine.Rows.Item(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                        dgvmedicine.Rows.Item(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")
                        dgvmedicine.Rows.Item(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Total")
                Next

            ElseIf cmbmedicine.Text <> "All" Then
                ' The combo text is passed as a parameter and matched against medicinename. Text
                ' that matches no name leaves the grid empty.
                Dim cmd As New SqlCommand("SELECT MedicineName,[Type],(Expr1 - sum(Total1)) as Total from currentstock where medicinename=@medicinename group by MedicineName,[Type],Expr1 order by medicinename ", objshelper.con)
                cmd.Parameters.AddWithValue("@medicinename", cmbmedicine.Text)
                dta = New SqlDataAdapter(cmd)
                ds.Clear()
                dta.Fill(ds)
                dgvmedicine.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvmedicine.Rows.Add()
                    dgvmedicine.Rows.Item(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                    dgvmedicine.Rows.Item(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("Type")
                    dgvmedicine.Rows.Item(i).Cells("total").Value = ds.Tables(0).Rows(i).Item("Total")
                Next
            End If



        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnexport_Click(sender As Object, e As EventArgs) Handles btnexport.Click
        Dim xlsApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' An empty grid is not exported, so no workbook is created.
            If dgvmedicine.Columns.Count = 0 Or dgvmedicine.Rows.Count = 0 Then Exit Sub
            Dim ds As New DataSet
            Dim r As DataRow
            ds.Tables.Add()
            ' The DataTable columns take the grid's header texts, so the sheet headers match what
            ' the user sees. Duplicate header texts would make Columns.Add throw, and that error
            ' would reach the message box.
            For i As Integer = 0 To dgvmedicine.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgvmedicine.Columns(i).HeaderText)
            Next
            For i As Integer = 0 To dgvmedicine.RowCount - 1
                r = ds.Tables(0).NewRow
                For j As Integer = 0 To dgvmedicine.Columns.Count - 1
                    r.Item(j) = dgvmedicine.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(r)
            Next
            xlsApp = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim xlsBk As Microsoft.Office.Interop.Excel.Workbook = xlsApp.Workbooks.Add(System.Reflection.Missing.Value)
            Dim xlsSht As Microsoft.Office.Interop.Excel.Worksheet = CType(xlsBk.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)
            Dim Tbl As DataTable = ds.Tables(0)
            Dim row As DataRow
            Dim column As DataColumn
            Dim ix As Integer = 0
            Dim jx As Integer = 0
            ' Excel cells are 1-based, so ix and jx are incremented before use. Headers go in
            ' sheet row 1, and data row jx goes in sheet row jx + 1.
            For Each column In Tbl.Columns
                ix += 1
                'use xlsapp to loop Through the columns, writing the column name.
                xlsApp.Cells(1, ix) = column.ColumnName
            Next
            For Each row In Tbl.Rows
                jx += 1
                ix = 0
                For Each column In Tbl.Columns
                    ix += 1
                    'Use xlsApp to Loop through the Columns, writing the column Filed
                    xlsApp.Cells(jx + 1, ix) = row(column.ColumnName)
                Next
            Next
            xlsSht.Columns().AutoFit()
            ' Joined to Excel's default folder, where SaveAs puts a bare name.
            Dim path As String = System.IO.Path.Combine(xlsApp.DefaultFilePath, "currentstock_medicine.xls")
            ' erase the old file, if EXISTS
            Dim FileOpen As Boolean = False
            Try
                Dim ff As System.IO.FileStream = System.IO.File.OpenWrite(path)
                ff.Close()
            Catch ex As Exception
                FileOpen = False
            End Try
            ' Any earlier export at this path is deleted, so SaveAs writes a fresh file instead of
            ' meeting an existing one.
            If System.IO.File.Exists(path) Then System.IO.File.Delete(path)
            xlsBk.SaveAs(path)
            ' The saved file is reopened and Excel is shown; any failure during export is
            ' shown, and an Excel not yet shown is quit.
            xlsApp.Workbooks.Open(path)
            xlsApp.visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                If xlsApp IsNot Nothing AndAlso Not xlsApp.Visible Then
                    ' Alerts are turned off so that Quit does not wait on a save prompt for the
                    ' unsaved workbook.
                    xlsApp.DisplayAlerts = False
                    xlsApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(xlsApp)
                End If
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, and that handler disposes the form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
