' Shows collection totals by year from viewmonthwisecollection and can export them to Excel.
' ButtonShow runs summary, which reads ComboBoxYear and either sums receiptpaid and outstanding
' paid for one year or groups them for every year, then fills dgvaccount and appends a Total row.
' ButtonExport copies whatever dgvaccount holds at that moment, Total row included, into a
' DataTable, writes it to a new workbook, saves it under a fixed name and shows Excel. Export
' therefore reflects the last Show, and it exits early on an empty grid. Escape or ButtonClose
' closes the form, and FormClosed then disposes it.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Controls
Imports System.Drawing.Drawing2D
Imports System.Data.Sql
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO
Imports CrystalDecisions.Windows.Forms
Imports System.Resources
Imports Microsoft.Office.Interop
Imports DevComponents.DotNetBar


Namespace gp
Public Class FormYearwisecollection
    ''' <summary>
    ''' Its con property is the connection passed to both data adapters in summary.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Private Sub FormYearwisecollection_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FormYearwisecollection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Closing here raises FormClosed, so the form is also disposed.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A year text other than "ALL" gets one row from a parameterized, year-filtered query, "ALL"
    ''' gets one row per year, and an empty text only shows a prompt. Example for ALL: 2019 with
    ''' 100/50 and 2020 with 300/20 gives those two rows, then Total 400/70.
    ''' </summary>
    Sub summary()
        Try
            Dim da As SqlDataAdapter = New SqlDataAdapter()
            Dim ds As DataSet = New DataSet()
            Dim i As Integer
            If Me.ComboBoxYear.Text <> "ALL" And Me.ComboBoxYear.Text <> "" Then
                ' Grouping by year with a year filter yields at most one row, so this branch shows
                ' that row plus Total, or just a zero Total when no data matches.
                da = New SqlDataAdapter("select  year,sum(receiptpaid) as receiptpaid, sum([outstanding paid]) as [outstanding paid] from [viewmonthwisecollection] where year=@year  group by year", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@year", Me.ComboBoxYear.Text)
                ds.Clear()
                da.Fill(ds)

                ' Clearing first makes grid row i line up with dataset row i, which the Rows(i)
                ' indexing below relies on.
                dgvaccount.Rows.Clear()

                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvaccount.Rows.Add()
                    dgvaccount.Rows(i).Cells("year").Value = CStr(ds.Tables(0).Rows(i).Item("year"))
                    dgvaccount.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i).Item("receiptpaid")
                    dgvaccount.Rows(i).Cells("outstanding").Value = ds.Tables(0).Rows(i).Item("outstanding paid")
                Next
                Dim paidTotal As Double = 0
                Dim outstandingTotal As Double = 0
                ' The sums are taken before the Total row is added, so the totals never count
                ' themselves.
                For i = 0 To dgvaccount.Rows.Count - 1
                    paidTotal = paidTotal + (Val(dgvaccount.Rows(i).Cells("paid").Value))
                    outstandingTotal = outstandingTotal + (Val(dgvaccount.Rows(i).Cells("outstanding").Value))
                Next
                Dim K As Integer = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                K = dgvaccount.Rows.Add()
                dgvaccount.Rows(K).Cells("year").Value = "Total"
                dgvaccount.Rows(K).Cells("paid").Value = paidTotal
                dgvaccount.Rows(K).Cells("outstanding").Value = outstandingTotal

            ElseIf Me.ComboBoxYear.Text = "ALL" Then
                ' No filter is applied here, and ascending order keeps the years sorted, with
                ' Total as the last row.
                da = New SqlDataAdapter("select year,sum(receiptpaid) as receiptpaid, sum([outstanding paid]) as [outstanding paid] from viewmonthwisecollection group by year order by year asc", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                dgvaccount.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvaccount.Rows.Add()
                    dgvaccount.Rows(i).Cells("year").Value = CStr(ds.Tables(0).Rows(i).Item("year"))
                    dgvaccount.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i).Item("receiptpaid")
                    dgvaccount.Rows(i).Cells("outstanding").Value = ds.Tables(0).Rows(i).Item("outstanding paid")
                Next
                Dim paidTotal As Double = 0
                Dim outstandingTotal As Double = 0
                For i = 0 To dgvaccount.Rows.Count - 1
                    paidTotal = paidTotal + (Val(dgvaccount.Rows(i).Cells("paid").Value))
                    outstandingTotal = outstandingTotal + (Val(dgvaccount.Rows(i).Cells("outstanding").Value))
                Next
                Dim K As Integer = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                K = dgvaccount.Rows.Add()
                dgvaccount.Rows(K).Cells("year").Value = "Total"
                dgvaccount.Rows(K).Cells("paid").Value = paidTotal
                dgvaccount.Rows(K).Cells("outstanding").Value = outstandingTotal
            ElseIf Me.ComboBoxYear.Text = "" Then
                MessageBox.Show("Please select year")
            End If
            ' The grid already holds copies of the values, so the adapter and dataset can be
            ' released.
            da.Dispose()
            ds.Dispose()

        Catch ex As Exception
            ' A failure partway through can leave the grid partly filled.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim m_xlApp As Excel.ApplicationClass = Nothing
        Try
            If dgvaccount.Columns.Count = 0 Or dgvaccount.Rows.Count = 0 Then Exit Sub
            Dim ds As DataSet = New DataSet()
            ds.Tables.Add()
            For i As Integer = 0 To dgvaccount.ColumnCount - 1
                ' Header texts become DataTable column names, which must be unique, so duplicate
                ' headers would throw and be reported by the Catch below.
                ds.Tables(0).Columns.Add(dgvaccount.Columns(i).HeaderText)
            Next

            ' Every grid row, the Total row included, is copied cell by cell into the table.
            For m As Integer = 0 To dgvaccount.RowCount - 1
                Dim mrow As DataRow = ds.Tables(0).NewRow
                For n As Integer = 0 To dgvaccount.Columns.Count - 1
                    mrow(n) = dgvaccount.Rows(m).Cells(n).Value
                Next
                ds.Tables(0).Rows.Add(mrow)
            Next
            m_xlApp = New Excel.ApplicationClass
            Dim m_xlWrkBk As Excel.Workbook = m_xlApp.Workbooks.Add
            Dim m_xlWrkSht As Excel.Worksheet = m_xlWrkBk.ActiveSheet

            Dim tble As DataTable = ds.Tables(0)
            Dim iCol As Integer = 0
            Dim iRow As Integer = 0

            ' Excel cells are 1-based. Headers fill sheet row 1, and data row r goes to sheet row
            ' r+1, so after two year rows the Total row lands on row 4.
            For Each column As DataColumn In tble.Columns
                iCol = iCol + 1
                m_xlApp.Cells(1, iCol) = column.ColumnName
            Next
            For Each row As DataRow In tble.Rows
                iRow = iRow + 1
                iCol = 0
                For Each column As DataColumn In tble.Columns
                    iCol = iCol + 1
                    m_xlApp.Cells(iRow + 1, iCol) = row(column.ColumnName)
                Next
            Next

            m_xlWrkSht.Columns.AutoFit()
            ' Joined to Excel's default folder, where SaveAs puts a bare name.
            Dim filePath As String = System.IO.Path.Combine(m_xlApp.DefaultFilePath, "YearwiseCollection.xls")
            Dim isFileExists As Boolean = False
            Try
                Dim fs As FileStream = System.IO.File.OpenWrite(filePath)
                fs.Close()
            Catch ex As Exception
                isFileExists = False
            End Try
            ' OpenWrite creates the file when it is absent, so this check finds the file either
            ' way and deletes it before SaveAs.
            If System.IO.File.Exists(filePath) Then
                System.IO.File.Delete(filePath)
            End If
            m_xlWrkBk.SaveAs(filePath)
            ' The saved file is opened again in the same Excel instance before Excel is made
            ' visible to the user.
            m_xlApp.Workbooks.Open(filePath)
            m_xlApp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Excel is quit and released only when it was never shown, so a workbook already
                ' visible to the user stays open after an error.
                If m_xlApp IsNot Nothing AndAlso Not m_xlApp.Visible Then
                    m_xlApp.DisplayAlerts = False
                    m_xlApp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_xlApp)
                End If
            Catch
            End Try
        End Try

    End Sub
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Try
            ' Errors inside summary are already shown by its own handler.
            Call summary()
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
