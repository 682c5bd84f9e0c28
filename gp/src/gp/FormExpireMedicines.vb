' Lists purchased medicines whose expiry matches the text the user types, then totals their
' quantity and can export the grid to an Excel workbook. The load handler opens the shared
' connection that the search query later runs on, and the search fills the grid row by row from a
' DataSet. The export handler reads whatever the grid currently holds, including the added total
' row, so it is meant to run after a search.
Imports System.Data.SqlClient
Namespace gp
Public Class FormExpireMedicines
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck

    Private Sub FormExpireMedicines_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormExpireMedicines_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormExpireMedicines_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened once here and left open, so the adapter in the search
            ' handler runs on an already open connection.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Me.DataGridView1.Rows.Clear()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim sqladapter As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ' Joins each bill to its medicine lines and keeps only lines whose expiry text equals
            ' the typed value exactly. Invoice dates are converted with style 105 (dd-mm-yyyy) so
            ' the newest bills sort first.
            sqladapter = New SqlClient.SqlDataAdapter("SELECT dbo.purchasebill.supplier as supplier, dbo.purchasebill.invoicedate as invoicedate, dbo.purchasemedicine.medicinename as medicinename, dbo.purchasemedicine.type as type, dbo.purchasemedicine.purchaseqnt as quantity, dbo.purchasemedicine.purchaserate as purchaserate, dbo.purchasemedicine.medmrp as salerate, dbo.purchasemedicine.batch as batch, dbo.purchasemedicine.expiry as expiry FROM  dbo.purchasebill INNER JOIN dbo.purchasemedicine ON dbo.purchasebill.id = dbo.purchasemedicine.purchaseid where expiry=@expiry order by convert(datetime,invoicedate,105) desc", objsqlhelper.con)
            sqladapter.SelectCommand.Parameters.AddWithValue("@expiry", TextBoxExpiry.Text)
            ds.Clear()
            sqladapter.Fill(ds)
            ' The grid is emptied first so that index i below is the row just added by Rows.Add.
            Me.DataGridView1.Rows.Clear()
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Me.DataGridView1.Rows.Add()
                Me.DataGridView1.Rows(i).Cells("supplier").Value = ds.Tables(0).Rows(i).Item("supplier")
                Me.DataGridView1.Rows(i).Cells("invoicedate").Value = ds.Tables(0).Rows(i).Item("invoicedate")
                Me.DataGridView1.Rows(i).Cells("medicine").Value = ds.Tables(0).Rows(i).Item("medicinename")
                Me.DataGridView1.Rows(i).Cells("type").Value = ds.Tables(0).Rows(i).Item("type")
                Me.DataGridView1.Rows(i).Cells("quantity").Value = ds.Tables(0).Rows(i).Item("quantity")
                Me.DataGridView1.Rows(i).Cells("purchaserate").Value = ds.Tables(0).Rows(i).Item("purchaserate")
                Me.DataGridView1.Rows(i).Cells("salerate").Value = ds.Tables(0).Rows(i).Item("salerate")
                Me.DataGridView1.Rows(i).Cells("batch").Value = ds.Tables(0).Rows(i).Item("batch")
                Me.DataGridView1.Rows(i).Cells("expiry").Value = ds.Tables(0).Rows(i).Item("expiry")
            Next
            Dim qt As Double = 0
            ' Val turns each quantity cell into a number, so quantities 10 and 5 give qt = 15.
            For i = 0 To DataGridView1.Rows.Count - 1
                qt = qt + Val(DataGridView1.Rows(i).Cells("quantity").Value)
            Next
            Dim c As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the total gets a row of its own.
            c = DataGridView1.Rows.Add()
            ' The label goes under the purchase rate column so it sits beside the total shown in
            ' the quantity column.
            DataGridView1.Rows(c).Cells("purchaserate").Value = "Total Quantity"
            DataGridView1.Rows(c).Cells("quantity").Value = qt
            Me.Label5.Text = "Total Purchase Quantity : " & qt
            sqladapter.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonExport1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport1.Click
        Dim exapp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' An empty grid has nothing to export, so no Excel instance is started.
            If (Me.DataGridView1.Columns.Count = 0 Or Me.DataGridView1.Rows.Count = 0) Then
                Exit Sub
            End If
            Dim gds As New DataSet
            gds.Tables.Add()
            Dim r1 As Integer
            For r1 = 0 To DataGridView1.ColumnCount - 1
                ' Data columns take the grid header texts as names, so the headers must be
                ' distinct for Columns.Add to succeed.
                gds.Tables(0).Columns.Add(DataGridView1.Columns(r1).HeaderText)

            Next

            Dim r2 As Integer
            For r2 = 0 To DataGridView1.RowCount - 1
                Dim dr As DataRow
                dr = gds.Tables(0).NewRow
                Dim c1 As Integer
                For c1 = 0 To DataGridView1.Columns.Count - 1
                    ' Cells are copied by position, matching the data column added from the same
                    ' grid column index.
                    dr(c1) = DataGridView1.Rows(r2).Cells(c1).Value
                Next
                gds.Tables(0).Rows.Add(dr)
            Next

            exapp = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim ex_wb As Microsoft.Office.Interop.Excel.Workbook = exapp.Workbooks.Add
            Dim ex_ws As Microsoft.Office.Interop.Excel.Worksheet = ex_wb.ActiveSheet

            Dim toexcel As DataTable
            toexcel = gds.Tables(0)
            Dim c As Integer = 0
            Dim r As Integer = 0
            ' Headers fill worksheet row 1, so each data row r is written to row r + 1.
            For Each dc As DataColumn In toexcel.Columns
                c += 1
                exapp.Cells(1, c) = dc.ColumnName
            Next
            For Each dr As DataRow In toexcel.Rows
                r += 1
                c = 0
                For Each dc As DataColumn In toexcel.Columns
                    c += 1
                    exapp.Cells(r + 1, c) = dr(dc.ColumnName)
                Next
            Next

            ex_ws.Columns.AutoFit()
            ' Column F, the sixth grid column, is shown in day-month-year form.
            ex_ws.Range("F:F").NumberFormat = "DD-MM-YYYY"
            Dim theStream As System.IO.FileStream
            Dim stringForSave As String = System.IO.Path.Combine(exapp.DefaultFilePath, "ExpireMedicineDetails.xls")
            Dim Opened As Boolean = False

            Try
                theStream = System.IO.File.OpenWrite(stringForSave)
                theStream.Close()
            Catch ex As Exception
                Opened = False
            End Try

            ' Any earlier export with the same name is removed before saving, so SaveAs writes a
            ' fresh file under Excel's default path.
            If System.IO.File.Exists(stringForSave) Then
                System.IO.File.Delete(stringForSave)
            End If

            ex_wb.SaveAs(stringForSave, , , , , , Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange)
            ' The saved file is opened and Excel is made visible so the user sees the exported
            ' sheet.
            exapp.Workbooks.Open(stringForSave)
            exapp.Visible = True
        Catch ex As Exception
            If exapp IsNot Nothing Then
                Try
                    ' Alerts are turned off so Quit closes Excel without asking about the unsaved
                    ' workbook, and the COM object is then released.
                    exapp.DisplayAlerts = False
                    exapp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(exapp)
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
End Namespace
