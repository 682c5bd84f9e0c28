' A form that lists patients registered between two dates, optionally only those with a given
' referrer, and can export the listed rows to an Excel workbook. On load, fillcombo fills the
' referrer combo from RefMast and "All" is appended. The Show button calls summary, which picks
' one of two parameterized queries depending on whether "All" is chosen, binds the result to the
' grid and shows the row count. Export copies the grid's headers and cell values into a DataTable,
' writes them into a new Excel sheet, saves the workbook in Excel's default folder and shows it.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Printing

Imports System.IO.Ports
Imports System.ServiceProcess
Imports System.Windows.Forms
Namespace gp
Public Class ReferredData
    ''' <summary>
    ''' Provides the connection that summary's queries use; fillcombo reads through the separate
    ''' objsqlhelper instance.
    ''' </summary>
    Dim sqlh As New vellenix.Data.SqlHelper
    Dim objclscommonfun
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    Private Sub ReferredData_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub ReferredData_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    
''' <summary>
''' Both RegDate and the two date boxes are converted with style 105 (dd-mm-yyyy), so text in
''' another format makes the server conversion fail and the message box shows the error. BETWEEN
''' keeps both end dates.
''' </summary>
Public Sub summary()
    Try

        Dim datatbl As New DataTable
        Dim objda As New SqlDataAdapter
        Dim ds As New DataSet


        ' Unbinding first means a failed query leaves the grid empty instead of showing the
        ' previous result.
        dgvref.DataSource = Nothing
        
        ' Any text other than "All" filters on RefBy equal to it, including a typed name that
        ' isn't in the list; no match gives an empty grid and "Total : 0".
        If cmbreferred.Text <> "All" Then
            objda = New SqlDataAdapter("SELECT RegDate,ID,PatientName,BirthDate,Address,Area,CityTownVillage,ContactNo,RefBy as ReferredBy " & _
                      " from PatientMast where CONVERT(datetime,RegDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and RefBy=@refby", sqlh.con)
            objda.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            objda.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            objda.SelectCommand.Parameters.AddWithValue("@refby", cmbreferred.Text)
            ds.Clear()
            objda.Fill(ds)
            dgvref.DataSource = Nothing
            dgvref.DataSource = ds.Tables(0)
            LabelTotal.Text = "Total : " & ds.Tables(0).Rows.Count
        Else
            ' "All" drops the RefBy condition, so patients of every referrer in the range are
            ' listed.
            objda = New SqlDataAdapter("SELECT RegDate,ID,PatientName,BirthDate,Address,Area,CityTownVillage,ContactNo,RefBy as ReferredBy " & _
                     " from PatientMast where CONVERT(datetime,RegDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)", sqlh.con)
            objda.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            objda.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            ds.Clear()
            objda.Fill(ds)
            dgvref.DataSource = Nothing
            dgvref.DataSource = ds.Tables(0)
            LabelTotal.Text = "Total : " & ds.Tables(0).Rows.Count
        End If
        

    Catch ex As Exception
        MsgBox(ex.Message)
    End Try
End Sub
  
    Private Sub btnshow_Click(sender As System.Object, e As System.EventArgs) Handles btnshow.Click
        Try
            ' Blank combo text prompts instead of querying.
            If cmbreferred.Text <> "" Then
                summary()
            Else
                MsgBox("Please select Referred By")
            End If


        Catch ex As Exception

        End Try
    End Sub
   

    Private Sub btnexport_Click(sender As System.Object, e As System.EventArgs) Handles btnexport.Click
        Dim m_objExcel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' Stops when there is nothing to export.
            If dgvref.Columns.Count = 0 Or dgvref.Rows.Count = 0 Then Exit Sub

            Dim ds As DataSet = New DataSet()
            ds.Tables.Add()
            For col As Integer = 0 To dgvref.ColumnCount - 1
                ' Columns are named by header text, so two grid columns with the same header would
                ' make Columns.Add throw.
                ds.Tables(0).Columns.Add(dgvref.Columns(col).HeaderText)
            Next

            For row As Integer = 0 To dgvref.RowCount - 1
                Dim dr As DataRow = ds.Tables(0).NewRow()
                For col As Integer = 0 To dgvref.Columns.Count - 1

                    dr(col) = dgvref.Rows(row).Cells(col).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next


            m_objExcel = New Microsoft.Office.Interop.Excel.ApplicationClass()
            Dim m_objBooks As Microsoft.Office.Interop.Excel.Workbook = m_objExcel.Workbooks.Add()
            Dim m_objSheet As Microsoft.Office.Interop.Excel.Worksheet = DirectCast(m_objBooks.ActiveSheet(), Microsoft.Office.Interop.Excel.Worksheet)
            Dim colHeadrs As Integer = 0, rowIndex As Integer = 0
            Dim dt As DataTable = ds.Tables(0)
            For Each col As DataColumn In dt.Columns

                colHeadrs += 1
                ' Excel cells are 1-based, so headers fill row 1.
                m_objExcel.Cells(1, colHeadrs) = col.ColumnName
            Next

            For Each row As DataRow In dt.Rows

                rowIndex += 1
                colHeadrs = 0

                For Each col As DataColumn In dt.Columns

                    colHeadrs += 1
                    ' rowIndex + 1 skips the header row: the first DataRow (rowIndex 1) lands in
                    ' sheet row 2. Cells on the application object addresses the active sheet of
                    ' the new workbook.
                    m_objExcel.Cells(rowIndex + 1, colHeadrs) = row(col.ColumnName)
                Next
            Next

            ' ''''''''''''''''''''AutoSize''''''''''''''''''
            m_objSheet.Columns.AutoFit()


            ' Joined to Excel's default folder, where SaveAs puts it, so each export replaces the
            ' same file.
            Dim filee As String = System.IO.Path.Combine(m_objExcel.DefaultFilePath, "ReferredData.xls")
            Dim blnFileOpen As Boolean = False

            Try


                ' OpenWrite creates the file if it does not exist; the stream is closed at once so
                ' the delete below is not blocked by it.
                Dim fileTemp As System.IO.FileStream = System.IO.File.OpenWrite(filee)
                fileTemp.Close()
            Catch ex As Exception
                blnFileOpen = False

            End Try

            ' Removes an earlier export so SaveAs writes a new file. If the delete fails, the
            ' outer Catch shows the message.
            If System.IO.File.Exists(filee) Then
                System.IO.File.Delete(filee)
            End If


            ' Saving happens before Visible is set, so the user sees Excel only once the file
            ' exists.
            m_objBooks.SaveAs(filee)
            m_objExcel.Workbooks.Open(filee)
            m_objExcel.Visible = True

        Catch ex As Exception
            ' Shows the message. If Excel was never made visible, it is quit without prompts and
            ' released, so no hidden Excel instance is left running. Errors during this cleanup
            ' are ignored.
            MsgBox(ex.Message)
            Try
                If m_objExcel IsNot Nothing AndAlso Not m_objExcel.Visible Then
                    m_objExcel.DisplayAlerts = False
                    m_objExcel.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(m_objExcel)
                End If
            Catch
            End Try
        End Try
    End Sub
    Private Sub ReferredData_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            cmbreferred.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbreferred.AutoCompleteSource = AutoCompleteSource.ListItems

            cmbreferred.Items.Clear()
            ' fillcombo clears and refills the items, so "All" is added afterwards to keep it as
            ' the last entry, after the sorted names.
            fillcombo()
            cmbreferred.Items.Add("All")


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads referrer names from RefMast in name order. A failing query shows its message, and Load
    ''' still appends "All".
    ''' </summary>
    Public Sub fillcombo()
        Try

            Dim objda As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            objda = New SqlDataAdapter("Select name from RefMast order by name", objsqlhelper.con)
            ds.Clear()
            objda.Fill(ds)
            cmbreferred.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbreferred.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next
 
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
 
End Class
End Namespace
