' A Windows Forms screen lists patient visits in a chosen date range, optionally for one doctor,
' and can export the listed rows to Excel. On load it opens the objsqlhelper connection, sets both
' date pickers to today and fills the doctor combo through loaddoctor. btnshow_Click queries
' View_SearchPatient and copies the rows into DataGridView1, keeping "New" or "Followup" visits by
' comparing each row's registration date with its visit date, and puts the row count in Label4.
' btnexport_Click copies the grid into a DataTable and writes it cell by cell into a new Excel
' workbook, which it saves under a fixed name in Excel's default folder and opens.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports excel = Microsoft.Office.Interop.Excel
Imports gp.vellenix.Data

Namespace gp
Public Class NewFollowVisitForm

    ''' <summary>
    ''' Connection holder used only by the visit queries in btnshow_Click; SqlDataAdapter.Fill opens
    ''' and closes a closed connection itself, so this one need not be opened first.
    ''' </summary>
    Dim sqlh As New SqlHelper
    Dim objclscommonfun
    ''' <summary>
    ''' Helper whose connection Load opens and loaddoctor queries through.
    ''' </summary>
    Private objsqlhelper As New SqlHelper
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Both combos must have text before any query runs; a doctor of "All" drops the doctor filter,
    ''' any other text is matched exactly against the view's doctor column.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            If cmbdoctor.Text = "" Then
                MessageBox.Show("Please select doctor")
            ElseIf ComboBox1.Text = "" Then
                MessageBox.Show("Please select VisitType")
            Else
                If cmbdoctor.Text = "All" Then
                    Dim dt As New DataTable
                    Dim da As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    ' The picker texts are converted with style 105 (dd-mm-yyyy), so the pickers
                    ' must display in that shape or the conversion fails; BETWEEN includes both
                    ' end days, and rows come newest visit number first.
                    da = New SqlDataAdapter("SELECT Patientid,visitno,Patientname,regdate,visitdate,CONVERT(NVARCHAR(5),visittime,100)as Visittime,doctor from View_SearchPatient where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by visitno desc", sqlh.con)
                    da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                    da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                    ds.Clear()
                    da.Fill(ds)
                    ' Clearing first stops repeated clicks from piling rows onto the previous
                    ' result.
                    DataGridView1.Rows.Clear()
                    Dim i As Integer
                    Dim ind As Integer = 0
                    ' k is the next grid row index, kept apart from i because filtered-out source
                    ' rows add no grid row.
                    Dim k As Integer = 0
                    ' A visit on the same day as registration counts as "New", any later visit as
                    ' "Followup", and "Both" keeps every row; any other combo text leaves the grid
                    ' empty and the count 0. Example: a patient registered and seen the same day
                    ' appears under New, and that patient's later visit appears under Followup.
                    If ComboBox1.Text = "New" Then
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            If ds.Tables(0).Rows(i).Item("regdate") = ds.Tables(0).Rows(i).Item("visitdate") Then
                                DataGridView1.Rows.Add()
                                DataGridView1.Rows(k).Cells("pid").Value = ds.Tables(0).Rows(i).Item("Patientid")
                                DataGridView1.Rows(k).Cells("pname").Value = ds.Tables(0).Rows(i).Item("Patientname")
                                DataGridView1.Rows(k).Cells("regdate").Value = ds.Tables(0).Rows(i).Item("regdate")
                                DataGridView1.Rows(k).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitno")
                                DataGridView1.Rows(k).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                                DataGridView1.Rows(k).Cells("vtime").Value = ds.Tables(0).Rows(i).Item("visittime")
                                DataGridView1.Rows(k).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("doctor")
                                k = k + 1
                            End If
                        Next
                    ElseIf ComboBox1.Text = "Followup" Then
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            If ds.Tables(0).Rows(i).Item("regdate") <> ds.Tables(0).Rows(i).Item("visitdate") Then
                                DataGridView1.Rows.Add()
                                DataGridView1.Rows(k).Cells("pid").Value = ds.Tables(0).Rows(i).Item("Patientid")
                                DataGridView1.Rows(k).Cells("pname").Value = ds.Tables(0).Rows(i).Item("Patientname")
                                DataGridView1.Rows(k).Cells("regdate").Value = ds.Tables(0).Rows(i).Item("regdate")
                                DataGridView1.Rows(k).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitno")
                                DataGridView1.Rows(k).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                                DataGridView1.Rows(k).Cells("vtime").Value = ds.Tables(0).Rows(i).Item("visittime")
                                DataGridView1.Rows(k).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("doctor")
                                k = k + 1
                            End If
                        Next
                    ElseIf ComboBox1.Text = "Both" Then
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            DataGridView1.Rows.Add()
                            DataGridView1.Rows(k).Cells("pid").Value = ds.Tables(0).Rows(i).Item("Patientid")
                            DataGridView1.Rows(k).Cells("pname").Value = ds.Tables(0).Rows(i).Item("Patientname")
                            DataGridView1.Rows(k).Cells("regdate").Value = ds.Tables(0).Rows(i).Item("regdate")
                            DataGridView1.Rows(k).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitno")
                            DataGridView1.Rows(k).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                            DataGridView1.Rows(k).Cells("vtime").Value = ds.Tables(0).Rows(i).Item("visittime")
                            DataGridView1.Rows(k).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("doctor")
                            k = k + 1
                        Next
                    End If
                    ' The row count is converted implicitly to text.
                    Label4.Text = DataGridView1.Rows.Count

                Else
                    Dim dt As New DataTable
                    Dim da As New SqlClient.SqlDataAdapter
                    Dim ds As New DataSet
                    ' Same query as the "All" branch plus doctor=@doctor, so the row filtering
                    ' below is identical for one doctor.
                    da = New SqlDataAdapter("SELECT Patientid,visitno,Patientname,regdate,visitdate,CONVERT(NVARCHAR(5),visittime,100)as Visittime,doctor from View_SearchPatient where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and doctor=@doctor order by visitno desc", sqlh.con)
                    da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                    da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                    da.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                    ds.Clear()
                    da.Fill(ds)
                    DataGridView1.Rows.Clear()
                    Dim i As Integer
                    Dim ind As Integer = 0
                    Dim k As Integer = 0
                    If ComboBox1.Text = "New" Then
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            If ds.Tables(0).Rows(i).Item("regdate") = ds.Tables(0).Rows(i).Item("visitdate") Then
                                DataGridView1.Rows.Add()
                                DataGridView1.Rows(k).Cells("pid").Value = ds.Tables(0).Rows(i).Item("Patientid")
                                DataGridView1.Rows(k).Cells("pname").Value = ds.Tables(0).Rows(i).Item("Patientname")
                                DataGridView1.Rows(k).Cells("regdate").Value = ds.Tables(0).Rows(i).Item("regdate")
                                DataGridView1.Rows(k).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitno")
                                DataGridView1.Rows(k).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                                DataGridView1.Rows(k).Cells("vtime").Value = ds.Tables(0).Rows(i).Item("visittime")
                                DataGridView1.Rows(k).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("doctor")
                                k = k + 1
                            End If
                        Next
                    ElseIf ComboBox1.Text = "Followup" Then
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            If ds.Tables(0).Rows(i).Item("regdate") <> ds.Tables(0).Rows(i).Item("visitdate") Then
                                DataGridView1.Rows.Add()
                                DataGridView1.Rows(k).Cells("pid").Value = ds.Tables(0).Rows(i).Item("Patientid")
                                DataGridView1.Rows(k).Cells("pname").Value = ds.Tables(0).Rows(i).Item("Patientname")
                                DataGridView1.Rows(k).Cells("regdate").Value = ds.Tables(0).Rows(i).Item("regdate")
                                DataGridView1.Rows(k).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitno")
                                DataGridView1.Rows(k).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                                DataGridView1.Rows(k).Cells("vtime").Value = ds.Tables(0).Rows(i).Item("visittime")
                                DataGridView1.Rows(k).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("doctor")
                                k = k + 1
                            End If
                        Next
                    ElseIf ComboBox1.Text = "Both" Then
                        For i = 0 To ds.Tables(0).Rows.Count - 1
                            DataGridView1.Rows.Add()
                            DataGridView1.Rows(k).Cells("pid").Value = ds.Tables(0).Rows(i).Item("Patientid")
                            DataGridView1.Rows(k).Cells("pname").Value = ds.Tables(0).Rows(i).Item("Patientname")
                            DataGridView1.Rows(k).Cells("regdate").Value = ds.Tables(0).Rows(i).Item("regdate")
                            DataGridView1.Rows(k).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitno")
                            DataGridView1.Rows(k).Cells("visitdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                            DataGridView1.Rows(k).Cells("vtime").Value = ds.Tables(0).Rows(i).Item("visittime")
                            DataGridView1.Rows(k).Cells("doctor").Value = ds.Tables(0).Rows(i).Item("doctor")
                            k = k + 1

                        Next
                    End If
                    Label4.Text = DataGridView1.Rows.Count

                End If

            End If
        Catch ex As Exception
            ' A failure midway leaves in the grid whatever rows were already added.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the logged-in user's default doctor from MDIMain. A default of "All" loads every
    ''' doctor name followed by "All". Any other default is set as the text, and "All" is the only
    ''' list item. A user with no row is treated as "All".
    ''' </summary>
    Public Sub loaddoctor()
        ' Any error here is swallowed, leaving the combo as it was.
        Try
            ' Suggestions come from the combo's own items, so they cover only what this method
            ' adds.
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select * from defaultdata where username=@username", Me.objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds.Clear()
            da.Fill(ds)
            ' OrElse keeps Rows(0) from being read when the user has no defaults row.
            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0).Item("defaultdr").ToString = "All" Then
                Dim db As New SqlDataAdapter
                Dim dr As New DataSet
                db = New SqlDataAdapter("Select name from doctmast", Me.objsqlhelper.con)
                db.Fill(dr)
                Me.cmbdoctor.Items.Clear()
                Dim i As Integer
                For i = 0 To dr.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(dr.Tables(0).Rows(i).Item("name"))
                Next
                ' "All" is appended after the doctor names, so it is the last item.
                cmbdoctor.Items.Add("All")
            Else
                Me.cmbdoctor.Items.Clear()
                ' The default doctor becomes the combo's text without being added to its items, so
                ' autocomplete offers only "All".
                cmbdoctor.Text = ds.Tables(0).Rows(0).Item("defaultdr").ToString
                cmbdoctor.Items.Add("All")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Disposing after close means a caller needs a new instance to show the form again.
    ''' </summary>
    Private Sub NewFollowVisitForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Escape closes the form; a key pressed while a child control has focus reaches this handler
    ''' only if KeyPreview is on.
    ''' </summary>
    Private Sub NewFollowVisitForm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opening the connection and setting both dates to today happen before loaddoctor; errors are
    ''' ignored, so the form still opens with an empty doctor list.
    ''' </summary>
    Private Sub NewFollowVisitForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            date1.Value = Date.Now
            date2.Value = Date.Now
            loaddoctor()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Exports exactly what the grid shows, not a fresh query.
    ''' </summary>
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim oExcel As Excel.ApplicationClass = Nothing
        Try
            ' Nothing is exported when the grid has no columns or no rows.
            If Me.DataGridView1.Columns.Count = 0 Or DataGridView1.Rows.Count = 0 Then Exit Sub
            Dim ds As New DataSet
            ds.Tables.Add()
            ' DataTable columns take the grid's header texts as names; two grid columns with the
            ' same header text would make Columns.Add throw.
            For i As Integer = 0 To DataGridView1.ColumnCount - 1
                ds.Tables(0).Columns.Add(DataGridView1.Columns(i).HeaderText)
            Next
            For i As Integer = 0 To DataGridView1.RowCount - 1
                Dim newRow As DataRow
                newRow = ds.Tables(0).NewRow
                For j As Integer = 0 To DataGridView1.Columns.Count - 1
                    ' Cells are copied by position, so table column j matches grid column j.
                    newRow(j) = DataGridView1.Rows(i).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(newRow)
            Next
            ' Starts a new Excel instance through COM.
            oExcel = New Excel.ApplicationClass
            Dim oBook As Excel.Workbook
            Dim oSheet As Excel.Worksheet
            oBook = oExcel.Workbooks.Add

            'Get the reference of first sheet. By default its name is Sheet1.
            'Store its reference to worksheet

            oSheet = oBook.ActiveSheet

            Dim dt As System.Data.DataTable = ds.Tables(0)
            Dim dc As System.Data.DataColumn
            Dim dr As System.Data.DataRow
            Dim colIndex As Integer = 0
            Dim rowIndex As Integer = 0
            For Each dc In dt.Columns
                colIndex = colIndex + 1
                ' Excel cells are 1-based, so headers go in row 1 from column 1.
                oExcel.Cells(1, colIndex) = dc.ColumnName
            Next
            'Now for all the rows in the dataTable, add them to xcel file
            'Leave the first row, as it contains the header information.
            For Each dr In dt.Rows
                rowIndex = rowIndex + 1
                colIndex = 0
                For Each dc In dt.Columns
                    colIndex = colIndex + 1
                    ' Data starts at row 2, below the headers; each assignment is a separate COM
                    ' call.
                    oExcel.Cells(rowIndex + 1, colIndex) = dr(dc.ColumnName)
                Next
            Next
            oSheet.Columns.AutoFit()
            ' Columns C and E get a day-month-year format, matching the third and fifth grid
            ' columns, which must hold the dates for this to apply.
            oSheet.Range("C:C").NumberFormat = "DD-MM-YYYY"
            oSheet.Range("E:E").NumberFormat = "DD-MM-YYYY"
            ' The fixed file name means every export replaces the previous one.
            Dim Filename As String = System.IO.Path.Combine(oExcel.DefaultFilePath, "OPDDATATYPE.xls")
            'Save the workbook in a file.
            Dim IsFileInUse As Boolean = False
            ' A probe that opens the file for writing and closes it; a failure here is caught and
            ' export continues.
            Try
                Dim f As System.IO.FileStream = System.IO.File.OpenWrite(Filename)
                f.Close()
            Catch exec As Exception
                IsFileInUse = False
            End Try
            ' Deleting first lets SaveAs write without an overwrite prompt; if another program
            ' holds the file, Delete throws and the outer handler reports it.
            If System.IO.File.Exists(Filename) Then
                System.IO.File.Delete(Filename)
            End If
            oBook.SaveAs(Filename)

            ' Opening the saved file and showing Excel hands the instance to the user, who then
            ' owns closing it.
            oExcel.Workbooks.Open(Filename)
            oExcel.Visible = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Cleanup quits Excel only if it was never shown; DisplayAlerts off keeps Quit from
            ' asking to save, and errors in cleanup are ignored.
            Try
                If oExcel IsNot Nothing AndAlso Not oExcel.Visible Then
                    oExcel.DisplayAlerts = False
                    oExcel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(oExcel)
                End If
            Catch
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Releases a COM reference and forces a garbage collection in Finally whether or not the
    ''' release succeeded; a release error is shown with its full text.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
            MessageBox.Show("Exception occured while releasing object " + ex.ToString())
        Finally
            GC.Collect()
        End Try
    End Sub
    ''' <summary>
    ''' Closes the form; FormClosed then disposes it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
