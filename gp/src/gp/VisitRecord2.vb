' A Windows form that lists visit records from viewopdall2 between two dates, shows them in a grid
' with a row count, and can export that grid to Excel. On load it opens the helper connection,
' sets both date pickers to now and fills the doctor combo from the defaultdata row of the user
' name shown on MDIMain. The show button filters by the combo's text unless that text is "All".
' The export copies the grid into a DataTable, writes it cell by cell into a new workbook through
' Office interop, saves it as OPDDataType3.xls and shows it in Excel.
Imports gp.vellenix.Data
Imports System
Imports System.Data

Imports System.Data.SqlClient
Imports System.Windows.Forms
Namespace gp
Public Class VisitRecord2
    ''' <summary>
    ''' Two helper instances are held: the load opens and uses objsqlhelper.con, while btnshow_Click
    ''' queries through sqlh.con.
    ''' </summary>
    Dim sqlh As New gp.vellenix.Data.SqlHelper
    Dim objclscommonfun As Object
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper
    Dim sql As String = String.Empty

    ''' <summary>
    ''' Once closed, the form is disposed, so each close frees its controls; the Escape key and
    ''' Button1 both end here through Close.
    ''' </summary>
    Private Sub VisitRecord2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub VisitRecord2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub VisitRecord2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            date1.Value = DateTime.Now
            date2.Value = DateTime.Now
            Call loaddoctor()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the doctor choices from the current user's defaultdata row, looked up by the user
    ''' name label on MDIMain.
    ''' </summary>
    Sub loaddoctor()
        Try

            Me.cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            Me.cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            Dim da As New SqlDataAdapter
            Dim ds2 As New DataSet
            da = New SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds2.Clear()
            da.Fill(ds2)

            ' A user with no defaultdata row is treated as "All".
            If ds2.Tables(0).Rows.Count = 0 OrElse ds2.Tables(0).Rows(0).Item("defaultdr").ToString = "All" Then
                Dim da1 As New SqlDataAdapter
                Dim ds1 As New DataSet
                ' With no default row or a default of "All", the list holds every doctor name from
                ' doctmast, with "All" added last.
                da1 = New SqlDataAdapter("Select name from doctmast", objsqlhelper.con)
                da1.Fill(ds1)
                Me.cmbdoctor.Items.Clear()
                For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                    Me.cmbdoctor.Items.Add(ds1.Tables(0).Rows(i).Item("name"))
                Next
                Me.cmbdoctor.Items.Add("All")
            Else
                ' With a specific default doctor, that name becomes the combo's text but is not a
                ' list item, so the only other choice in the list is "All".
                Me.cmbdoctor.Items.Clear()
                Me.cmbdoctor.Text = ds2.Tables(0).Rows(0).Item("defaultdr").ToString
                Me.cmbdoctor.Items.Add("All")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            Dim dt As New DataTable
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet

            ' Dates are passed as the pickers' display text and parsed with CONVERT style 105
            ' (dd-mm-yyyy), so the picker format must match that order; BETWEEN includes both end
            ' dates.
            If cmbdoctor.Text = "All" Then
                da = New SqlDataAdapter("SELECT * from viewopdall2 where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                ds.Clear()
                da.Fill(ds)
                ' Clearing the data source first drops the old binding so the grid rebuilds its
                ' columns for the new table.
                DataGridView1.DataSource = Nothing
                DataGridView1.DataSource = ds.Tables(0)

                ' The row count is converted to text implicitly, so 12 matching visits show as
                ' "12".
                Me.Label4.Text = ds.Tables(0).Rows.Count
            Else
                da = New SqlDataAdapter("SELECT * from viewopdall2 where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and doctor=@doctor", sqlh.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
                da.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                ds.Clear()
                da.Fill(ds)
                DataGridView1.DataSource = Nothing
                DataGridView1.DataSource = ds.Tables(0)

                Me.Label4.Text = ds.Tables(0).Rows.Count
            End If

            da.Dispose()
            ds.Dispose()


        Catch ex As Exception
            ' On any failure the grid and count are cleared so results from an earlier search are
            ' not left on screen.
            DataGridView1.DataSource = Nothing
            Me.Label4.Text = String.Empty
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnexport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim App As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try

            Dim isFileOpen As Boolean

            ' An empty grid exports nothing and shows no message.
            If Me.DataGridView1.Columns.Count = 0 Or Me.DataGridView1.Rows.Count = 0 Then

            Else
                ''For Excel 
                Dim dsExport As New DataSet()
                dsExport.Tables.Add()

                For i As Integer = 0 To DataGridView1.ColumnCount - 1
                    ' Grid header texts become DataTable column names, so two columns with the
                    ' same header would make Columns.Add throw.
                    dsExport.Tables(0).Columns.Add(DataGridView1.Columns(i).HeaderText)
                Next

                For j As Integer = 0 To DataGridView1.RowCount - 1
                    Dim myRow As DataRow = dsExport.Tables(0).NewRow()
                    For k As Integer = 0 To DataGridView1.Columns.Count - 1
                        myRow(k) = DataGridView1.Rows(j).Cells(k).Value
                    Next
                    dsExport.Tables(0).Rows.Add(myRow)
                Next

                App = New Microsoft.Office.Interop.Excel.ApplicationClass()

                Dim workbook As Microsoft.Office.Interop.Excel.Workbook
                Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet

                workbook = App.Workbooks.Add()
                worksheet = workbook.ActiveSheet()

                Dim dt As DataTable = Nothing
                dt = dsExport.Tables(0)
                Dim iColumn As Integer = 0
                Dim iRow As Integer = 0

                For Each dc As DataColumn In (dt.Columns)
                    iColumn = iColumn + 1
                    ' Excel cells are 1-based: headers go to row 1, and data row iRow lands on row
                    ' iRow + 1, so the first record is on row 2.
                    App.Cells(1, iColumn) = dc.ColumnName
                Next

                For Each dr As DataRow In (dt.Rows)
                    iRow = iRow + 1
                    iColumn = 0

                    For Each dc As DataColumn In (dt.Columns)
                        iColumn = iColumn + 1
                        App.Cells(iRow + 1, iColumn) = dr(dc.ColumnName)
                    Next
                Next

                worksheet.Columns.AutoFit()
                'Set date format in columns B, G, H, AJ
                worksheet.Range("B:B").NumberFormat = "DD-MM-YYYY"
                worksheet.Range("G:G").NumberFormat = "DD-MM-YYYY"
                worksheet.Range("H:H").NumberFormat = "DD-MM-YYYY"
                worksheet.Range("AJ:AJ").NumberFormat = "DD-MM-YYYY"

                ' The file name is resolved against the process's current working directory.
                Dim strFName As [String] = System.IO.Path.GetFullPath("OPDDataType3.xls")
                isFileOpen = False
                Try
                    Dim file As System.IO.FileStream = System.IO.File.OpenWrite(strFName)
                    file.Close()
                Catch ex As Exception
                    isFileOpen = False
                End Try

                If System.IO.File.Exists(strFName) Then
                    ' Any earlier export at the same path is deleted before SaveAs; if the file is
                    ' still held open the delete throws and the outer handler reports it.
                    System.IO.File.Delete(strFName)
                End If
                workbook.SaveAs(strFName)
                ' The saved workbook is reopened and Excel is made visible, leaving the instance
                ' in the user's hands.
                App.Workbooks.Open(strFName)
                App.Visible = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Cleanup runs only when Excel has not yet been shown; a visible instance is left
                ' alone, and errors during cleanup are ignored.
                If App IsNot Nothing AndAlso Not App.Visible Then
                    App.DisplayAlerts = False
                    App.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(App)
                End If
            Catch
            End Try
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
