' Lists outpatient visits whose dates fall between the dates typed in date1 and date2, filling the
' dgvopdsummary grid from View_SearchPatient, and can copy that grid into a new Excel workbook.
' Export works only on what a refresh has put in the grid and returns at once when the grid has no
' rows or columns. Export first copies the grid cells into a DataSet table, then writes that table
' cell by cell into the active sheet through Excel interop. It then saves the workbook in Excel's
' default folder and shows it. Escape or the Close button closes the form, and closing also
' disposes it.
Imports System.Runtime.InteropServices.Marshal
Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Namespace gp
Public Class FormOPDCLINICALDETAILS
    ''' <summary>
    ''' Supplies the con connection used by the refresh query.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Private Sub FormOPDCLINICALDETAILS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormOPDCLINICALDETAILS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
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

    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Try
            dgvopdsummary.Rows.Clear()
            Dim cmd As New SqlClient.SqlDataAdapter
            Dim dtst As New DataSet
            ' Style 105 reads dates as dd-mm-yyyy, so both text boxes must hold dates in that
            ' form. BETWEEN includes both end dates.
            cmd = New SqlClient.SqlDataAdapter("select visitno,visitdate,PatientName,age,gender,area,VisitFianlDiagnosis,Weist,Pressure from View_SearchPatient where convert(datetime,visitdate,105) between convert(datetime,@date1,105) and convert(datetime,@date2,105) order by visitno ", objsqlhelper.con)
            cmd.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            cmd.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            dtst.Clear()
            cmd.Fill(dtst)

            dgvopdsummary.Rows.Clear()
            ' The grid was cleared before this loop, so grid row i lines up with result row i.
            ' slno counts from 1, so the third result row gets 3.
            For i = 0 To dtst.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("slno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("visitdt").Value = dtst.Tables(0).Rows(i).Item("VisitDate")
                dgvopdsummary.Rows(i).Cells("pname").Value = dtst.Tables(0).Rows(i).Item("PatientName")
                dgvopdsummary.Rows(i).Cells("page").Value = dtst.Tables(0).Rows(i).Item("age")
                dgvopdsummary.Rows(i).Cells("psex").Value = dtst.Tables(0).Rows(i).Item("gender")
                dgvopdsummary.Rows(i).Cells("parea").Value = dtst.Tables(0).Rows(i).Item("area")
                dgvopdsummary.Rows(i).Cells("pdiagnosis").Value = dtst.Tables(0).Rows(i).Item("VisitFianlDiagnosis")
                dgvopdsummary.Rows(i).Cells("prbs").Value = dtst.Tables(0).Rows(i).Item("Weist")
                dgvopdsummary.Rows(i).Cells("ppressure").Value = dtst.Tables(0).Rows(i).Item("Pressure")
            Next i
            cmd.Dispose()
            dtst.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles ButtonExport.Click
        ' Any failure during export, including Excel being unavailable, is shown in a message box.
        Dim excelObj As Excel.ApplicationClass = Nothing
        Try
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then Exit Sub

            Dim dst As New DataSet()
            dst.Tables.Add()
            'Setting column name for export to excel
            For i As Integer = 0 To dgvopdsummary.ColumnCount - 1
                ' Export columns are named after the header texts, so two equal headers would make
                ' Add throw, and the message box would show that error.
                dst.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next

            Dim datarowExport As DataRow
            For n As Integer = 0 To dgvopdsummary.RowCount - 1
                datarowExport = dst.Tables(0).NewRow()
                For m As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    ' Cells are copied by position, so table column m matches grid column m.
                    datarowExport.Item(m) = dgvopdsummary.Rows(n).Cells(m).Value
                Next
                dst.Tables(0).Rows.Add(datarowExport)
            Next

            excelObj = New Excel.ApplicationClass
            'Adding new WorkBook
            Dim workbook As Excel.Workbook = excelObj.Workbooks.Add()

            Dim worksheet As Excel.Worksheet = CType(workbook.ActiveSheet, Excel.Worksheet)
            'selecting the datatable which is to be exported.
            Dim exptable As DataTable = dst.Tables(0)
            'variable for counting columns and rows
            Dim colCount, rowCount As Int32
            rowCount = 0
            colCount = 0
            'looping for columns
            For Each col As DataColumn In exptable.Columns
                colCount = colCount + 1
                ' Headers fill Excel row 1, and excelObj.Cells addresses the active sheet, which
                ' is the sheet being built.
                excelObj.Cells(1, colCount) = col.ColumnName
            Next
            'looping for rows
            For Each row As DataRow In exptable.Rows
                rowCount = rowCount + 1
                colCount = 0
                'looping to set each column value
                For Each col As DataColumn In exptable.Columns
                    colCount = colCount + 1
                    ' Data starts one row below the header: the first data row has rowCount 1 and
                    ' is written to sheet row 2.
                    excelObj.Cells(rowCount + 1, colCount) = row(col.ColumnName)
                Next
            Next
            'To AutoFit The cell 
            worksheet.Columns.AutoFit()
            ' TO format Cell
            worksheet.Range("B:B").NumberFormat = "DD-MM-YYYY"
            'save file
            Dim fullname As String
            ' The name is joined to Excel's default folder, so File.Exists, File.Delete and
            ' SaveAs all use the same folder.
            fullname = Path.Combine(excelObj.DefaultFilePath, "OPDDataShortFormat.xls")
            Dim ex As Boolean = False
            Try
                Dim fsChk As FileStream = File.OpenWrite(fullname)
                fsChk.Close()
            Catch exChk As Exception
                ex = False
            End Try
            ' Removing an existing file first keeps SaveAs from stopping on an overwrite question.
            If File.Exists(fullname) Then File.Delete(fullname)
            workbook.SaveAs(fullname)
            excelObj.Workbooks.Open(fullname)
            ' Making Excel visible hands the workbook to the user. The error handler checks this
            ' flag to decide whether to shut Excel down.
            excelObj.Visible = True
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Try
                ' An error handler quits only an Excel instance that the user has not yet seen.
                ' Alerts are turned off first so that quitting does not stop on a prompt to save
                ' the unsaved workbook.
                If excelObj IsNot Nothing AndAlso Not excelObj.Visible Then
                    excelObj.DisplayAlerts = False
                    excelObj.Quit()
                    ReleaseComObject(excelObj)
                End If
            Catch exQuit As Exception
            End Try
        End Try
    End Sub

End Class
End Namespace
