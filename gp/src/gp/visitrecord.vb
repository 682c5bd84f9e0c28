' Lists patient visits from View_SearchPatient between two chosen dates, either for one doctor or
' for all of them, counts new and follow-up visits, and can copy the grid into an Excel workbook.
' On load the form opens a connection, sets both date pickers to today and fills the doctor list
' through loaddoctor, which reads the user's default doctor. The Show button then queries the view
' and shows a fixed set of columns. Export reads whatever the grid currently holds, writes it cell
' by cell through Excel interop, saves it as OPDDATA_TYPE2.xls in Excel's default folder and
' leaves that workbook open for the user.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports System.Windows.Forms.DataVisualization.Charting

Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop.Excel.XlBorderWeight
Imports Microsoft.Office.Interop.Excel.XlColorIndex
Imports Microsoft.Office.Interop.Excel.XlLineStyle
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel


Namespace gp
Public Class visitrecord

    ''' <summary>
    ''' Two helper instances are held: Show queries through sqlh's connection, while Load and
    ''' loaddoctor use objsqlhelper's.
    ''' </summary>
    Dim sqlh As New vellenix.Data.SqlHelper
    Dim objclscommonfun As Object
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    ''' <summary>
    ''' btnshow_Click declares its own local p and k, so that method never changes these fields.
    ''' </summary>
    Dim p As Integer = 0
    Dim k As Integer = 0
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click

        Try
            If cmbdoctor.Text = "" Then
                MessageBox.Show("Please select doctor")
                Return
            ElseIf cmbdoctor.Text <> "" And cmbdoctor.Text <> "All" Then
                Dim sqldt2 As New DataTable
                Dim sqlda2 As New SqlDataAdapter
                Dim sqlds2 As New DataSet
                ' Style 105 in CONVERT reads text as dd-mm-yyyy, so the pickers' Text must parse
                ' in that form. BETWEEN includes both ends, so picking the same day twice returns
                ' that day's visits.
                sqlda2 = New SqlDataAdapter("SELECT * from View_SearchPatient where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and doctor=@doctor order by visitno", sqlh.con)
                sqlda2.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                sqlda2.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                sqlda2.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                sqlds2.Clear()
                sqlda2.Fill(sqlds2)

                grdpatientdetails.DataSource = sqlds2.Tables(0)
                grdpatientdetails.Columns(1).Width = 120
                ' Every column is hidden first, including the designer's Column1 at index 0. Only
                ' the named columns below are shown again, and each name must exist in the view or
                ' the lookup fails and the labels keep their old values. They are spelled as the view
                ' spells them: Mono looks grid columns up by name with case.
                For k As Integer = 0 To grdpatientdetails.Columns.Count - 1
                    grdpatientdetails.Columns(k).Visible = False
                    grdpatientdetails.Columns(k).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                Next

                grdpatientdetails.Columns("visitno").Visible = True
                grdpatientdetails.Columns("VisitDate").Visible = True
                grdpatientdetails.Columns("Patientid").Visible = True
                grdpatientdetails.Columns("PatientName").Visible = True
                grdpatientdetails.Columns("RegDate").Visible = True
                grdpatientdetails.Columns("doctor").Visible = True

                grdpatientdetails.Columns("Familyname").Visible = True
                grdpatientdetails.Columns("visittime").Visible = True

                ' The total is the grid's row count, taken after binding.
                Label4.Text = grdpatientdetails.Rows.Count
                Dim o As Integer = 0
                Dim p As Integer = 0
                ' Rows are read from the table by the grid's row index, which relies on the grid
                ' being bound to that table in the same order. A visit whose RegDate equals its
                ' VisitDate counts as new and any other visit as follow-up. For example, 10 rows
                ' with 3 matching give "New Visit : 3  And Followup Visit : 7".
                For i As Integer = 0 To grdpatientdetails.Rows.Count - 1
                    If sqlds2.Tables(0).Rows(i).Item("RegDate") = sqlds2.Tables(0).Rows(i).Item("VisitDate") Then
                        o = o + 1
                    Else
                        p = p + 1
                    End If
                Next
                LabelNewFollow.Text = "New Visit : " & o & "  And Followup Visit : " & p

            ElseIf cmbdoctor.Text = "All" Then
                Dim sqldt2 As New DataTable
                Dim sqlda2 As New SqlDataAdapter
                Dim sqlds2 As New DataSet


                sqlda2 = New SqlDataAdapter("SELECT * from View_SearchPatient where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by visitno", sqlh.con)
                sqlda2.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                sqlda2.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                sqlds2.Clear()
                sqlda2.Fill(sqlds2)

                grdpatientdetails.DataSource = sqlds2.Tables(0)
                grdpatientdetails.Columns(1).Width = 120
                For k As Integer = 0 To grdpatientdetails.Columns.Count - 1
                    grdpatientdetails.Columns(k).Visible = False
                    grdpatientdetails.Columns(k).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                Next
                grdpatientdetails.Columns("visitno").Visible = True
                grdpatientdetails.Columns("VisitDate").Visible = True
                grdpatientdetails.Columns("Patientid").Visible = True
                grdpatientdetails.Columns("PatientName").Visible = True
                grdpatientdetails.Columns("RegDate").Visible = True
                grdpatientdetails.Columns("doctor").Visible = True

                grdpatientdetails.Columns("Familyname").Visible = True
                grdpatientdetails.Columns("visittime").Visible = True

                Label4.Text = grdpatientdetails.Rows.Count
                Dim o As Integer = 0
                Dim p As Integer = 0
                For i As Integer = 0 To grdpatientdetails.Rows.Count - 1
                    If sqlds2.Tables(0).Rows(i).Item("RegDate") = sqlds2.Tables(0).Rows(i).Item("VisitDate") Then
                        o = o + 1
                    Else
                        p = p + 1
                    End If
                Next
                LabelNewFollow.Text = "New Visit : " & o & "  And Followup Visit : " & p
            End If
        Catch ex As Exception
            ' Any failure, such as a column name missing from the view, is reported here and the
            ' grid keeps what binding already set.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Disposes the form once it has closed, whether it was closed by Escape, by Button1 or by the
    ''' window itself.
    ''' </summary>
    Private Sub visitrecord_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
    Private Sub visitrecord_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    ''' <summary>
    ''' Errors here are swallowed, so a failed query leaves the doctor list as it was. Autocomplete
    ''' suggests only from the items added below.
    ''' </summary>
    Public Sub loaddoctor()
        Try
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            Dim sqldadefaultdata As New SqlDataAdapter
            Dim ds2defaultdata As New DataSet
            sqldadefaultdata = New SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            ' The logged-in user's name is taken from the label on the main MDI form.
            sqldadefaultdata.SelectCommand.Parameters.AddWithValue("@username", My.Forms.MDIMain.lbluname.Text)
            ds2defaultdata.Clear()
            sqldadefaultdata.Fill(ds2defaultdata)
            ' Only the first defaultdata row for the logged-in user is read; a missing row counts
            ' as "All". With "All", the list holds
            ' "All" followed by every doctor. Otherwise the list is emptied and the text is fixed
            ' to the user's default doctor, so Show filters on that doctor alone.
            If ds2defaultdata.Tables(0).Rows.Count = 0 OrElse ds2defaultdata.Tables(0).Rows(0)("defaultdr").ToString = "All" Then
                Dim sqldadr As New SqlDataAdapter
                Dim ds2dr As New DataSet
                sqldadr = New SqlDataAdapter("Select name from doctmast", objsqlhelper.con)
                sqldadr.Fill(ds2dr)
                cmbdoctor.Items.Clear()
                cmbdoctor.Items.Add("All")
                For i As Integer = 0 To ds2dr.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(ds2dr.Tables(0).Rows(i).Item("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                ' With no items in the list, the text alone carries the default doctor to the Show
                ' query.
                cmbdoctor.Text = ds2defaultdata.Tables(0).Rows(0)("defaultdr").ToString
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub visitrecord_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opens the connection only when it is closed, because calling Open on an open
            ' connection throws.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            ' Both pickers start at today, so the first Show covers a single day.
            date1.Value = System.DateTime.Now
            date2.Value = System.DateTime.Now
            loaddoctor()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Export works from the grid, not from the database, so it reflects the last Show.
    ''' </summary>
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim xlApp As Excel.ApplicationClass = Nothing
        Try
            ' Returns before Excel is started when there is nothing to copy.
            If grdpatientdetails.Columns.Count = 0 Or grdpatientdetails.Rows.Count = 0 Then
                Exit Sub
            End If
            Dim ds As New DataSet()
            ds.Tables.Add()
            ' Every grid column is copied, hidden ones included, and each is named by its header
            ' text. DataTable throws if two headers are the same.
            For iColCount As Integer = 0 To grdpatientdetails.ColumnCount - 1
                ds.Tables(0).Columns.Add(grdpatientdetails.Columns(iColCount).HeaderText)
            Next
            For iRowCount As Integer = 0 To grdpatientdetails.RowCount - 1
                Dim dRow As DataRow
                dRow = ds.Tables(0).NewRow()
                For iColCount As Integer = 0 To grdpatientdetails.Columns.Count - 1
                    ' Cells are copied by position, so column iColCount of the table matches grid
                    ' column iColCount.
                    dRow(iColCount) = grdpatientdetails.Rows(iRowCount).Cells(iColCount).Value
                Next
                ds.Tables(0).Rows.Add(dRow)
            Next

            xlApp = New Excel.ApplicationClass()
            Dim xlWorkBook As Excel.Workbook
            Dim xlWorkSheet As Excel.Worksheet

            xlWorkBook = xlApp.Workbooks.Add()
            xlWorkSheet = xlWorkBook.ActiveSheet

            Dim dataTab As DataTable = ds.Tables(0)

            Dim columnNum As Integer = 0
            Dim rowNum As Integer = 0

            ' Excel cells are 1-based. Headers fill row 1 and data row n goes to sheet row n+1, so
            ' the first record lands on row 2.
            For Each col As DataColumn In dataTab.Columns
                columnNum += 1
                xlApp.Cells(1, columnNum) = col.ColumnName
            Next

            For Each row As DataRow In dataTab.Rows
                rowNum += 1
                columnNum = 0
                For Each col As DataColumn In dataTab.Columns
                    columnNum += 1
                    xlApp.Cells(rowNum + 1, columnNum) = row(col.ColumnName)
                Next
            Next

            ' AutoFit runs after all values are written so the widths fit the data.
            xlWorkSheet.Columns.AutoFit()
            ' B and K are the 2nd and 11th exported columns. Which grid columns they hold depends
            ' on the view's column order, because hidden columns are exported too.
            xlWorkSheet.Range("B:B").NumberFormat = ("DD-MM-YYYY")
            xlWorkSheet.Range("K:K").NumberFormat = ("DD-MM-YYYY")

            ' DefaultFilePath is the folder Excel itself uses as its default save location.
            Dim strFileName As String = System.IO.Path.Combine(xlApp.DefaultFilePath, "OPDDATA_TYPE2.xls")
            Dim fileExists As Boolean = False
            Try
                ' OpenWrite creates the file when it is absent and throws when it cannot be opened
                ' for writing. That error is caught and ignored here.
                Dim fs As FileStream = File.OpenWrite(strFileName)
                fs.Close()
            Catch ex As Exception
                fileExists = False
            End Try
            ' Removing any earlier file first means SaveAs never finds an existing workbook at
            ' that path.
            If File.Exists(strFileName) Then
                File.Delete(strFileName)
            End If
            xlWorkBook.SaveAs(strFileName, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, _
                XlSaveAsAccessMode.xlNoChange, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)

            ' On success the saved file is reopened and Excel is made visible, and that Excel
            ' instance is left running for the user.
            xlApp.Workbooks.Open(strFileName, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            xlApp.Visible = True
        Catch ex As Exception
            ' On failure, alerts are turned off so Quit closes Excel without asking to save, and
            ' then the COM reference is released.
            If xlApp IsNot Nothing Then
                Try
                    xlApp.DisplayAlerts = False
                    xlApp.Quit()
                Catch
                End Try
                releaseObject(xlApp)
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' ReleaseComObject drops this runtime's reference to the COM object. GC.Collect in Finally
    ''' runs whether or not the release throws. Setting obj to Nothing clears only this parameter,
    ''' because it is passed ByVal.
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
    ''' Closing here raises FormClosed, which disposes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
