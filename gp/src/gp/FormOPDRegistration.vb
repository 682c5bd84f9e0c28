' This form lists outpatient visits between two dates, optionally for one doctor, in a grid, and
' exports that grid to an Excel workbook. On load it opens the connection held by the SqlHelper
' field, sets both date pickers to today, and fills the doctor combo from doctmast with an extra
' "All" entry. The refresh button calls loaddata, which picks one of two queries depending on the
' combo's text and copies each result row into the grid. The export button copies the grid into a
' DataTable, writes it cell by cell into a new workbook, saves it in Excel's default folder and
' reopens it visibly.
Imports gp.vellenix.Data
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.IO
Namespace gp
Public Class FormOPDRegistration
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every query in this form runs on this helper's con, which Load opens if it is closed.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper

    ''' <summary>
    ''' Any exception from Dispose is swallowed, so closing never shows an error.
    ''' </summary>
    Private Sub FormOPDRegistration_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Escape closes the form the same way the Close button does.
    ''' </summary>
    Private Sub FormOPDRegistration_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loaddata()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer = 0
            Dim t1, t2, t3, t4, t5, total As Integer
            t1 = 0
            t2 = 0
            t3 = 0
            t4 = 0
            t5 = 0
            total = 0
            ' Load adds "All" as the last combo entry, and choosing it drops the doctor filter.
            ' Any other text is matched by equality, so a name that matches no doctor gives zero
            ' rows.
            If cmbdoctor.Text = "All" Then
                ' VisitDate and both picker texts are converted with style 105 (dd-mm-yyyy), so
                ' the range is compared as dates, not strings. Grouping on every selected column
                ' collapses identical rows: two visits by one patient on one date with one doctor
                ' appear once.
                da = New SqlDataAdapter("SELECT dbo.VisitDetails.VisitDate, dbo.PatientMast.PatientName, dbo.PatientMast.BirthDate, " _
                                        + "dbo.PatientMast.Age, dbo.PatientMast.month, dbo.PatientMast.days, dbo.PatientMast.Gender, " _
                                        + "dbo.PatientMast.CityTownVillage, dbo.PatientMast.ContactNo, dbo.VisitDetails.doctor FROM dbo.PatientMast INNER " _
                                        + "JOIN dbo.VisitDetails ON dbo.PatientMast.ID = dbo.VisitDetails.Patientid where convert(datetime,dbo.VisitDetails.VisitDate,105) between convert(datetime,@fromdate,105) and convert(datetime,@todate,105) " _
                                        + " GROUP BY dbo.VisitDetails.VisitDate, dbo.PatientMast.PatientName, dbo.PatientMast.BirthDate, " _
                                        + "dbo.PatientMast.Age, dbo.PatientMast.month, dbo.PatientMast.days, dbo.PatientMast.Gender, " _
                                        + "dbo.PatientMast.CityTownVillage, dbo.PatientMast.ContactNo, dbo.VisitDetails.doctor Order by convert(datetime,dbo.VisitDetails.VisitDate,105) asc", objsqlhelper.con)
                ' The pickers' Text values must parse under style 105. If they don't, the
                ' conversion fails and the outer catch shows the error.
                da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpvisitdt.Text)
                da.SelectCommand.Parameters.AddWithValue("@todate", DateTimePicker1.Text)
                ds.Clear()
                da.Fill(ds)
            Else
                da = New SqlDataAdapter("SELECT dbo.VisitDetails.VisitDate, dbo.PatientMast.PatientName, dbo.PatientMast.BirthDate, " _
                                        + "dbo.PatientMast.Age, dbo.PatientMast.month, dbo.PatientMast.days, dbo.PatientMast.Gender, " _
                                        + "dbo.PatientMast.CityTownVillage, dbo.PatientMast.ContactNo, dbo.VisitDetails.doctor FROM dbo.PatientMast INNER " _
                                        + "JOIN dbo.VisitDetails ON dbo.PatientMast.ID = dbo.VisitDetails.Patientid where convert(datetime,dbo.VisitDetails.VisitDate,105) between convert(datetime,@fromdate,105) and convert(datetime,@todate,105) and dbo.VisitDetails.doctor=@doctor" _
                                        + " GROUP BY dbo.VisitDetails.VisitDate, dbo.PatientMast.PatientName, dbo.PatientMast.BirthDate, " _
                                        + "dbo.PatientMast.Age, dbo.PatientMast.month, dbo.PatientMast.days, dbo.PatientMast.Gender, " _
                                        + "dbo.PatientMast.CityTownVillage, dbo.PatientMast.ContactNo, dbo.VisitDetails.doctor Order by convert(datetime,dbo.VisitDetails.VisitDate,105) asc", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@fromdate", dtpvisitdt.Text)
                da.SelectCommand.Parameters.AddWithValue("@todate", DateTimePicker1.Text)
                da.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                ds.Clear()
                da.Fill(ds)
            End If
            ' The grid is emptied first so repeated refreshes don't stack results, and each result
            ' row then lands at index i.
            dgvopdsummary.Rows.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                ' The serial number is 1-based, while i is 0-based.
                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1

                dgvopdsummary.Rows(i).Cells("ptname").Value = ds.Tables(0).Rows(i)("PatientName")
                dgvopdsummary.Rows(i).Cells("visitdt").Value = ds.Tables(0).Rows(i)("VisitDate")
                dgvopdsummary.Rows(i).Cells("bth").Value = ds.Tables(0).Rows(i)("BirthDate")
                dgvopdsummary.Rows(i).Cells("page").Value = ds.Tables(0).Rows(i)("Age")
                dgvopdsummary.Rows(i).Cells("pmonth").Value = ds.Tables(0).Rows(i)("month")
                dgvopdsummary.Rows(i).Cells("pdays").Value = ds.Tables(0).Rows(i)("days")
                dgvopdsummary.Rows(i).Cells("pgender").Value = ds.Tables(0).Rows(i)("gender")
                dgvopdsummary.Rows(i).Cells("pcity").Value = ds.Tables(0).Rows(i)("CityTownVillage")
                dgvopdsummary.Rows(i).Cells("pcontact").Value = ds.Tables(0).Rows(i)("ContactNo")
                dgvopdsummary.Rows(i).Cells("dr").Value = ds.Tables(0).Rows(i)("doctor")


            Next
            ' Subtraction binds tighter than &, so the arithmetic happens first. The label is one
            ' less than the grid's row count, which matches data rows plus an editable grid's
            ' blank entry row: with 5 results it reads "Total OPD : 5".
            LabelTotal.Text = "Total OPD : " & dgvopdsummary.Rows.Count - 1
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub FormOPDRegistration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only when closed, because calling Open on an already open
            ' connection throws.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            ' Both pickers start at today, so the first refresh covers only today's visits.
            dtpvisitdt.Text = Date.Today
            DateTimePicker1.Text = Date.Today
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer = 0

            da = New SqlDataAdapter("Select name from doctmast", objsqlhelper.con)
            da.Fill(ds)
            ' Clearing first stops names being duplicated if Load runs again. "All" is added after
            ' every doctor name.
            cmbdoctor.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbdoctor.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next
            cmbdoctor.Items.Add("All")
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Try
            loaddata()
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
    ''' Export goes grid to DataTable to Excel cells. The Excel instance is kept in exapp so the
    ''' catch can shut it down if something fails before it is shown.
    ''' </summary>
    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        Dim exapp As Excel.ApplicationClass = Nothing
        Try
            ' Or evaluates both conditions, and the export stops if the grid has no columns or no
            ' rows.
            If dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet
            Dim dt As DataTable
            ds.Tables.Add()
            Dim rowheader As DataRow
            For i As Integer = 0 To dgvopdsummary.ColumnCount - 1
                ' Header texts become DataTable column names, so two identical header texts would
                ' throw a duplicate-column error.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next
            'fill data in dataset from dgvopdsummary
            For i As Integer = 0 To dgvopdsummary.RowCount - 1
                rowheader = ds.Tables(0).NewRow
                For j As Integer = 0 To dgvopdsummary.Columns.Count - 1
                    rowheader(j) = dgvopdsummary.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(rowheader)
            Next
            Dim Xrow As Integer = 0
            Dim xcol As Integer = 0
            ' Xrow and xcol are 1-based Excel indices. The header goes in row 1, so data starts at
            ' row 2.
            exapp = New Excel.ApplicationClass
            Dim exbook As Excel.Workbook
            Dim exsheet As Excel.Worksheet
            exbook = exapp.Workbooks.Add
            exsheet = exbook.ActiveSheet
            dt = ds.Tables(0)
            Dim column As DataColumn
            Dim tablerow As DataRow
            'Add header
            For Each column In dt.Columns
                xcol = xcol + 1
                exapp.Cells(1, xcol) = column.ColumnName
            Next
            For Each tablerow In dt.Rows
                Xrow += 1
                xcol = 0
                For Each column In dt.Columns
                    xcol = xcol + 1
                    ' Row offset example: the first data row has Xrow = 1 and is written to sheet
                    ' row 2, under the header.
                    exapp.Cells(Xrow + 1, xcol) = tablerow(column.ColumnName)
                Next
            Next

            ' AutoFit runs after all values are written, so widths fit the actual content.
            exsheet.Columns.AutoFit()

            ' Sheet columns B and D (the grid's second and fourth columns) get day-month-year
            ' display.
            exsheet.Range("B:B").NumberFormat = "DD-MM-YYYY"
            exsheet.Range("D:D").NumberFormat = "DD-MM-YYYY"
            Dim filename As String
            ' Built on Excel's default folder, so the File calls and SaveAs resolve it to the same place.
            filename = Path.Combine(exapp.DefaultFilePath, "OPDVisitPatientRegistration.xls")

            'Check file is open or not
            Dim Isfile As Boolean = False
            Try
                ' OpenWrite throws if another process holds the file, and that exception is
                ' caught. When the file is absent, OpenWrite creates it, so the Exists check below
                ' finds a file in both cases.
                Dim stfile As FileStream = File.OpenWrite(filename)
                stfile.Close()
            Catch ex As Exception
                Isfile = False
            End Try
            ' Deleting first means SaveAs writes a new file instead of meeting an existing one at
            ' that path.
            If File.Exists(filename) Then
                File.Delete(filename)
            End If
            exbook.SaveAs(filename)
            ' The saved file is reopened in the same instance and Excel is made visible, which
            ' hands the instance over to the user.
            exapp.Workbooks.Open(filename)
            exapp.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Cleanup runs only when Excel is not yet visible, so a workbook already shown is
                ' left open. DisplayAlerts is turned off so Quit doesn't prompt to save the
                ' unsaved workbook.
                If exapp IsNot Nothing AndAlso Not exapp.Visible Then
                    exapp.DisplayAlerts = False
                    exapp.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(exapp)
                End If
            Catch
            End Try
        End Try
    End Sub
End Class
End Namespace
