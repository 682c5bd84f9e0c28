' Shows one patient's visit history from viewhistorysummary in DataGridView1, keyed by the patient
' id in lblpatientid's text, which has to be set before the form loads. Load and Clear fetch every
' visit for that id, newest id first. Search narrows the list to visits between the dates in the
' two pickers. All three fill the same sixteen grid columns in the same way. The export button
' copies whatever the grid shows at that moment into a new Excel workbook through COM interop,
' saves it and leaves Excel open for the user.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft
Imports gp.vellenix.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Namespace gp
Public Class FormHistoryShort
    ''' <summary>
    ''' Provides the connection con that all three queries use; one instance lives as long as the
    ''' form.
    ''' </summary>
    Private objsqlhelper As New SqlHelper

    ''' <summary>
    ''' Releases the form and its controls once it has closed; any error from Dispose is ignored.
    ''' </summary>
    Private Sub FormHistoryShort_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormHistoryShort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form the same way ButtonClose does.
            If (e.KeyCode = Windows.Forms.Keys.Escape) Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid with the full history when the form opens, before the user has chosen any
    ''' dates.
    ''' </summary>
    Private Sub FormHistoryShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Both pickers start at today, so a Search without changing them shows only today's
            ' visits. Value, not Text: Mono's picker reads Text only in its display format.
            dtpf1.Value = DateTime.Now
            dtpf2.Value = DateTime.Now

            Dim dataadapterpi As New SqlDataAdapter
            Dim datasetpi As New DataSet

            ' No date filter here; order by id desc puts the highest id, and so the newest record,
            ' in the first grid row.
            Dim strreadpi As String = "SELECT * FROM viewhistorysummary WHERE Patientid = @patientid order by id desc"
            dataadapterpi = New SqlDataAdapter(strreadpi, objsqlhelper.con)
            ' The id goes in as a parameter holding the label's text as it stands, so any text in
            ' the label reaches the server only as a value.
            dataadapterpi.SelectCommand.Parameters.AddWithValue("@patientid", Me.lblpatientid.Text)
            datasetpi.Clear()
            ' Fill opens the connection if it is closed and closes it again afterwards, so the
            ' form never keeps it open between queries.
            dataadapterpi.Fill(datasetpi)
            ' Clearing first means a reload replaces the grid rather than appending to it, and
            ' makes the new row's index equal i.
            Me.DataGridView1.Rows.Clear()
            If datasetpi.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To datasetpi.Tables(0).Rows.Count - 1 Step 1
                    ' Each source row adds one blank grid row; if a view column named below is
                    ' missing, Item throws and the catch shows the message, leaving the rows added
                    ' so far.
                    Me.DataGridView1.Rows.Add()
                    Me.DataGridView1.Rows(i).Cells("visitdate").Value = datasetpi.Tables(0).Rows(i).Item("visitdate")
                    Me.DataGridView1.Rows(i).Cells("visittime").Value = datasetpi.Tables(0).Rows(i).Item("visittime")
                    ' Grid column names differ from view column names (complaint comes from
                    ' visitcomplaints), and the view names must be used exactly as spelled here.
                    Me.DataGridView1.Rows(i).Cells("complaint").Value = datasetpi.Tables(0).Rows(i).Item("visitcomplaints")
                    Me.DataGridView1.Rows(i).Cells("history").Value = datasetpi.Tables(0).Rows(i).Item("visitpastmedicalhistory")
                    Me.DataGridView1.Rows(i).Cells("investigation1").Value = datasetpi.Tables(0).Rows(i).Item("visitinvistigation")
                    Me.DataGridView1.Rows(i).Cells("investigation2").Value = datasetpi.Tables(0).Rows(i).Item("investigation")
                    Me.DataGridView1.Rows(i).Cells("echo").Value = datasetpi.Tables(0).Rows(i).Item("echo")
                    Me.DataGridView1.Rows(i).Cells("inter").Value = datasetpi.Tables(0).Rows(i).Item("inter")
                    Me.DataGridView1.Rows(i).Cells("findings").Value = datasetpi.Tables(0).Rows(i).Item("visitfindings")
                    Me.DataGridView1.Rows(i).Cells("diagnosis").Value = datasetpi.Tables(0).Rows(i).Item("visitfianldiagnosis")
                    Me.DataGridView1.Rows(i).Cells("remarks").Value = datasetpi.Tables(0).Rows(i).Item("visitremarks")
                    Me.DataGridView1.Rows(i).Cells("medicine").Value = datasetpi.Tables(0).Rows(i).Item("medicine")
                    ' The grid's amount column shows the view's totalamount.
                    Me.DataGridView1.Rows(i).Cells("amount").Value = datasetpi.Tables(0).Rows(i).Item("totalamount")
                    Me.DataGridView1.Rows(i).Cells("rxamount").Value = datasetpi.Tables(0).Rows(i).Item("rxamount")
                    Me.DataGridView1.Rows(i).Cells("rxdiscount").Value = datasetpi.Tables(0).Rows(i).Item("rxdiscount")
                    Me.DataGridView1.Rows(i).Cells("rxtotal").Value = datasetpi.Tables(0).Rows(i).Item("rxtotal")

                Next
            End If
            dataadapterpi.Dispose()
            datasetpi.Dispose()

        Catch ex As Exception
            ' Connection, query and missing-column errors all end here as a plain message; the
            ' grid keeps whatever was added before the failure.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets pid before ShowDialog so the certificate list opens for this patient; this form waits
    ''' until that dialog closes, and any error is ignored.
    ''' </summary>
    Private Sub ButtonCertificate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCertificate.Click
        Try
            FormCertiicateList.pid = lblpatientid.Text
            FormCertiicateList.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Puts both pickers back to today and reloads the unfiltered history, giving the same result
    ''' as opening the form.
    ''' </summary>
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        Try
            dtpf1.Value = DateTime.Now
            dtpf2.Value = DateTime.Now

            Dim dataadapterpi As New SqlDataAdapter
            Dim datasetpi As New DataSet

            Dim strreadpi As String = "SELECT * FROM viewhistorysummary WHERE Patientid = @patientid order by id desc"
            dataadapterpi = New SqlDataAdapter(strreadpi, objsqlhelper.con)
            dataadapterpi.SelectCommand.Parameters.AddWithValue("@patientid", Me.lblpatientid.Text)
            datasetpi.Clear()
            dataadapterpi.Fill(datasetpi)
            Me.DataGridView1.Rows.Clear()
            If datasetpi.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To datasetpi.Tables(0).Rows.Count - 1 Step 1
                    Me.DataGridView1.Rows.Add()
                    Me.DataGridView1.Rows(i).Cells("visitdate").Value = datasetpi.Tables(0).Rows(i).Item("visitdate")
                    Me.DataGridView1.Rows(i).Cells("visittime").Value = datasetpi.Tables(0).Rows(i).Item("visittime")
                    Me.DataGridView1.Rows(i).Cells("complaint").Value = datasetpi.Tables(0).Rows(i).Item("visitcomplaints")
                    Me.DataGridView1.Rows(i).Cells("history").Value = datasetpi.Tables(0).Rows(i).Item("visitpastmedicalhistory")
                    Me.DataGridView1.Rows(i).Cells("investigation1").Value = datasetpi.Tables(0).Rows(i).Item("visitinvistigation")
                    Me.DataGridView1.Rows(i).Cells("investigation2").Value = datasetpi.Tables(0).Rows(i).Item("investigation")
                    Me.DataGridView1.Rows(i).Cells("echo").Value = datasetpi.Tables(0).Rows(i).Item("echo")
                    Me.DataGridView1.Rows(i).Cells("inter").Value = datasetpi.Tables(0).Rows(i).Item("inter")
                    Me.DataGridView1.Rows(i).Cells("findings").Value = datasetpi.Tables(0).Rows(i).Item("visitfindings")
                    Me.DataGridView1.Rows(i).Cells("diagnosis").Value = datasetpi.Tables(0).Rows(i).Item("visitfianldiagnosis")
                    Me.DataGridView1.Rows(i).Cells("remarks").Value = datasetpi.Tables(0).Rows(i).Item("visitremarks")
                    Me.DataGridView1.Rows(i).Cells("medicine").Value = datasetpi.Tables(0).Rows(i).Item("medicine")
                    Me.DataGridView1.Rows(i).Cells("amount").Value = datasetpi.Tables(0).Rows(i).Item("totalamount")
                    Me.DataGridView1.Rows(i).Cells("rxamount").Value = datasetpi.Tables(0).Rows(i).Item("rxamount")
                    Me.DataGridView1.Rows(i).Cells("rxdiscount").Value = datasetpi.Tables(0).Rows(i).Item("rxdiscount")
                    Me.DataGridView1.Rows(i).Cells("rxtotal").Value = datasetpi.Tables(0).Rows(i).Item("rxtotal")

                Next
            End If
            dataadapterpi.Dispose()
            datasetpi.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the grid with this patient's visits whose visitdate falls in the picked range.
    ''' </summary>
    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Try
            Dim dataadapterpi As New SqlDataAdapter
            Dim datasetpi As New DataSet

            ' Style 105 reads text as dd-mm-yyyy on both sides, so the pickers' values are passed
            ' as dd-MM-yyyy text whatever the current culture. BETWEEN keeps visits on
            ' both end days.
            Dim strreadpi As String = "SELECT * FROM viewhistorysummary WHERE Patientid = @patientid and CONVERT(datetime, visitdate,105) between CONVERT(datetime, @fromdate,105) and CONVERT(datetime, @todate,105) order by id desc"
            dataadapterpi = New SqlDataAdapter(strreadpi, objsqlhelper.con)
            dataadapterpi.SelectCommand.Parameters.AddWithValue("@patientid", Me.lblpatientid.Text)
            ' The format drops the picker's time of day, so both ends convert to midnight. A
            ' visitdate holding only date text on the To day also converts to midnight, and
            ' BETWEEN still keeps it.
            dataadapterpi.SelectCommand.Parameters.AddWithValue("@fromdate", dtpf1.Value.ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
            ' If the From date is later than the To date, BETWEEN matches nothing and the grid
            ' ends up empty without an error.
            dataadapterpi.SelectCommand.Parameters.AddWithValue("@todate", dtpf2.Value.ToString("dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture))
            datasetpi.Clear()
            ' A visitdate that style 105 cannot read makes the server raise a conversion error,
            ' which reaches the message box.
            dataadapterpi.Fill(datasetpi)
            Me.DataGridView1.Rows.Clear()
            If datasetpi.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To datasetpi.Tables(0).Rows.Count - 1 Step 1
                    Me.DataGridView1.Rows.Add()
                    Me.DataGridView1.Rows(i).Cells("visitdate").Value = datasetpi.Tables(0).Rows(i).Item("visitdate")
                    Me.DataGridView1.Rows(i).Cells("visittime").Value = datasetpi.Tables(0).Rows(i).Item("visittime")
                    Me.DataGridView1.Rows(i).Cells("complaint").Value = datasetpi.Tables(0).Rows(i).Item("visitcomplaints")
                    Me.DataGridView1.Rows(i).Cells("history").Value = datasetpi.Tables(0).Rows(i).Item("visitpastmedicalhistory")
                    Me.DataGridView1.Rows(i).Cells("investigation1").Value = datasetpi.Tables(0).Rows(i).Item("visitinvistigation")
                    Me.DataGridView1.Rows(i).Cells("investigation2").Value = datasetpi.Tables(0).Rows(i).Item("investigation")
                    Me.DataGridView1.Rows(i).Cells("echo").Value = datasetpi.Tables(0).Rows(i).Item("echo")
                    Me.DataGridView1.Rows(i).Cells("inter").Value = datasetpi.Tables(0).Rows(i).Item("inter")
                    Me.DataGridView1.Rows(i).Cells("findings").Value = datasetpi.Tables(0).Rows(i).Item("visitfindings")
                    Me.DataGridView1.Rows(i).Cells("diagnosis").Value = datasetpi.Tables(0).Rows(i).Item("visitfianldiagnosis")
                    Me.DataGridView1.Rows(i).Cells("remarks").Value = datasetpi.Tables(0).Rows(i).Item("visitremarks")
                    Me.DataGridView1.Rows(i).Cells("medicine").Value = datasetpi.Tables(0).Rows(i).Item("medicine")
                    Me.DataGridView1.Rows(i).Cells("amount").Value = datasetpi.Tables(0).Rows(i).Item("totalamount")
                    Me.DataGridView1.Rows(i).Cells("rxamount").Value = datasetpi.Tables(0).Rows(i).Item("rxamount")
                    Me.DataGridView1.Rows(i).Cells("rxdiscount").Value = datasetpi.Tables(0).Rows(i).Item("rxdiscount")
                    Me.DataGridView1.Rows(i).Cells("rxtotal").Value = datasetpi.Tables(0).Rows(i).Item("rxtotal")
                Next
            End If
            dataadapterpi.Dispose()
            datasetpi.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the current grid contents, filtered or not, so the sheet matches what is on screen.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Declared outside the Try so the Catch can shut down an Excel instance that was started
        ' but never shown.
        Dim ObjApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            ' With no columns or no rows there is nothing to export, and Excel is never started.
            If DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then Return

            Dim dataset As New DataSet()
            dataset.Tables.Add()

            For i As Integer = 0 To DataGridView1.ColumnCount - 1
                ' Header texts become the table's column names and later the sheet's first row;
                ' two columns with the same header text would make Columns.Add throw.
                dataset.Tables(0).Columns.Add(DataGridView1.Columns(i).HeaderText)
            Next

            Dim dr As DataRow

            For i As Integer = 0 To DataGridView1.RowCount - 1
                dr = dataset.Tables(0).NewRow()
                For ii As Integer = 0 To DataGridView1.Columns.Count - 1
                    ' Cells are copied by position, so table column ii always pairs with grid
                    ' column ii.
                    dr(ii) = DataGridView1.Rows(i).Cells(ii).Value
                Next
                dataset.Tables(0).Rows.Add(dr)
            Next

            ' Starting Excel through COM requires Excel to be installed on the machine; it stays
            ' hidden until the end.
            ObjApp = New Microsoft.Office.Interop.Excel.Application()
            Dim ObjWorkBook As Microsoft.Office.Interop.Excel.Workbook
            ObjWorkBook = ObjApp.Workbooks.Add
            Dim ObjSheet As Microsoft.Office.Interop.Excel.Worksheet
            ObjSheet = ObjWorkBook.ActiveSheet

            Dim dt As DataTable = dataset.Tables(0)

            Dim NumberOfColumns As Integer = 0
            Dim RowNumber As Integer = 0

            For Each column As DataColumn In dt.Columns
                NumberOfColumns = NumberOfColumns + 1
                ' ObjApp.Cells addresses the active sheet of the workbook just added, using
                ' 1-based indexes, so headers fill row 1 from column 1.
                ObjApp.Cells(1, NumberOfColumns) = column.ColumnName
            Next

            For Each row As DataRow In dt.Rows
                RowNumber = RowNumber + 1
                NumberOfColumns = 0
                For Each column As DataColumn In dt.Columns
                    NumberOfColumns = NumberOfColumns + 1
                    ' Data starts one row below the headers: the first table row has RowNumber 1
                    ' and is written to sheet row 2.
                    ObjApp.Cells(RowNumber + 1, NumberOfColumns) = row(column.ColumnName)
                Next
            Next

            ' AutoFit runs after every cell is written so the widths fit the final contents.
            ObjSheet.Columns.AutoFit()
            ' Column A holds the first grid column, so this date format applies to whatever that
            ' column contains. Cells that Excel stored as text are not changed by it.
            ObjSheet.Range("A:A").NumberFormat = "DD-MM-YYYY"


            ' The name is fixed and kept in Excel's default file folder, so each export replaces
            ' the previous one.
            Dim pathFilename As String = Path.Combine(ObjApp.DefaultFilePath, "PatientHistoryData.xls")
            Dim e_File_Saving_Result As Boolean = False
            Try
                File.OpenWrite(pathFilename).Close()
            Catch PathFilenameException As Exception
                e_File_Saving_Result = False
            End Try
            ' Removing an existing file first keeps SaveAs from stopping at an overwrite prompt.
            ' If the old file is locked, Delete throws and the catch below closes the hidden
            ' Excel.
            If IO.File.Exists(pathFilename) Then
                IO.File.Delete(pathFilename)
            End If
            ObjWorkBook.SaveAs(pathFilename)


            ObjApp.Workbooks.Open(pathFilename)
            ' Once Excel is visible, the user owns the instance and the catch no longer quits it.
            ObjApp.Visible = True

        Catch ex As Exception
            ' Only a still-hidden Excel is shut down. DisplayAlerts off stops it asking to save
            ' the unsaved workbook, and errors during cleanup are swallowed so the original
            ' message still shows.
            If ObjApp IsNot Nothing Then
                Try
                    If Not ObjApp.Visible Then
                        ObjApp.DisplayAlerts = False
                        ObjApp.Quit()
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(ObjApp)
                    End If
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
