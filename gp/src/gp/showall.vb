' Shows outpatient visit records for a chosen date range in a grid and can export that grid to an
' Excel workbook. Load sets both date pickers to today and opens one helper's connection; the show
' button runs summary, which queries the viewopdall view between the two picker dates and fills
' dgvpatientdata cell by cell. Export reads only what is currently in the grid, so show must run
' first or export exits with nothing written. Closing by the button or by Escape ends in
' FormClosed, which disposes the form.
Imports gp.vellenix.Data

Namespace gp
Public Class showall
    ''' <summary>
    ''' Connection holder used by summary; its connection is handed straight to the data adapter.
    ''' </summary>
    Dim sqlh As New SqlHelper
    Dim objclscommonfun
    ''' <summary>
    ''' A separate helper instance whose connection is the one Load opens.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    Dim sql As String = String.Empty

    ''' <summary>
    ''' Every way of closing the form reaches this handler, so disposal happens once per close.
    ''' </summary>
    Private Sub showall_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub showall_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' Errors while opening the connection or setting dates are swallowed, so the form still opens
    ''' with whatever state it reached.
    ''' </summary>
    Private Sub showall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            date1.Value = Date.Now()
            date2.Value = Date.Now
        Catch ex As Exception

        End Try
    End Sub
  

    ''' <summary>
    ''' Rebuilds the grid from scratch on each call, one grid row per result row, ordered by visit
    ''' number.
    ''' </summary>
    Sub summary()
        Try
            Dim dt As New DataTable
            Dim da As New System.Data.SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ' Style 105 in CONVERT is the dd-mm-yyyy form, applied to both the stored VisitDate
            ' and the two parameters, so the comparison works on converted datetimes. BETWEEN is
            ' inclusive, so visits dated on either bounding day are returned.
            da = New System.Data.SqlClient.SqlDataAdapter("SELECT * from viewopdall where CONVERT(datetime,VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by visitno", sqlh.con)
            ' The pickers' Text is sent as a string, so the parameter only matches if the picker
            ' shows its date in the dd-mm-yyyy order that style 105 expects.
            da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            ds.Clear()
            ' Fill opens sqlh.con itself if it is closed and returns it to its prior state
            ' afterward, so Load need not have opened this connection.
            da.Fill(ds)
            ' Emptying the grid first keeps grid row i aligned with result row i in the loop
            ' below.
            dgvpatientdata.Rows.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dgvpatientdata.Rows.Add()
                ' Grid column names and view column names differ in many places (for example rbs
                ' takes weist, vpulse takes Plus), so this mapping is the only link between them.
                ' A column missing from the view throws here; the rows already added stay in the
                ' grid and the message box reports the error.
                dgvpatientdata.Rows(i).Cells("vid").Value = ds.Tables(0).Rows(i).Item("visitno")
                dgvpatientdata.Rows(i).Cells("vdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                dgvpatientdata.Rows(i).Cells("pid").Value = ds.Tables(0).Rows(i).Item("ID")
                dgvpatientdata.Rows(i).Cells("pname").Value = ds.Tables(0).Rows(i).Item("PatientName")
                dgvpatientdata.Rows(i).Cells("pregdate").Value = ds.Tables(0).Rows(i).Item("RegDate")
                dgvpatientdata.Rows(i).Cells("pbirthdate").Value = ds.Tables(0).Rows(i).Item("BirthDate")
                dgvpatientdata.Rows(i).Cells("page").Value = ds.Tables(0).Rows(i).Item("Age")
                dgvpatientdata.Rows(i).Cells("pmonth").Value = ds.Tables(0).Rows(i).Item("month")
                dgvpatientdata.Rows(i).Cells("pdays").Value = ds.Tables(0).Rows(i).Item("days")
                dgvpatientdata.Rows(i).Cells("pgender").Value = ds.Tables(0).Rows(i).Item("Gender")
                dgvpatientdata.Rows(i).Cells("prelation").Value = ds.Tables(0).Rows(i).Item("Relation")
                dgvpatientdata.Rows(i).Cells("pfamilyid").Value = ds.Tables(0).Rows(i).Item("Familyid")
                dgvpatientdata.Rows(i).Cells("pfamilyname").Value = ds.Tables(0).Rows(i).Item("Familyname")
                dgvpatientdata.Rows(i).Cells("pbloodgroup").Value = ds.Tables(0).Rows(i).Item("BloodGroup")
                dgvpatientdata.Rows(i).Cells("pallergy").Value = ds.Tables(0).Rows(i).Item("Allergy")
                dgvpatientdata.Rows(i).Cells("prefby").Value = ds.Tables(0).Rows(i).Item("RefBy")
                dgvpatientdata.Rows(i).Cells("paddress").Value = ds.Tables(0).Rows(i).Item("Address")
                dgvpatientdata.Rows(i).Cells("pcitytownvillage").Value = ds.Tables(0).Rows(i).Item("CityTownVillage")
                dgvpatientdata.Rows(i).Cells("pstate").Value = ds.Tables(0).Rows(i).Item("State")
                dgvpatientdata.Rows(i).Cells("pcontactno").Value = ds.Tables(0).Rows(i).Item("ContactNo")
                dgvpatientdata.Rows(i).Cells("parea").Value = ds.Tables(0).Rows(i).Item("Area")
                dgvpatientdata.Rows(i).Cells("ppin").Value = ds.Tables(0).Rows(i).Item("Pin")
                dgvpatientdata.Rows(i).Cells("pcountry").Value = ds.Tables(0).Rows(i).Item("Country")
                dgvpatientdata.Rows(i).Cells("pemail").Value = ds.Tables(0).Rows(i).Item("Email")
                dgvpatientdata.Rows(i).Cells("pallergym").Value = ds.Tables(0).Rows(i).Item("allergym")
                dgvpatientdata.Rows(i).Cells("poccupation").Value = ds.Tables(0).Rows(i).Item("Occupation")
                dgvpatientdata.Rows(i).Cells("psmoke").Value = ds.Tables(0).Rows(i).Item("smoke")
                dgvpatientdata.Rows(i).Cells("palcohol").Value = ds.Tables(0).Rows(i).Item("alcohol")
                dgvpatientdata.Rows(i).Cells("ptobacco").Value = ds.Tables(0).Rows(i).Item("drugabuse")
                dgvpatientdata.Rows(i).Cells("vheight").Value = ds.Tables(0).Rows(i).Item("Height")
                dgvpatientdata.Rows(i).Cells("vweight").Value = ds.Tables(0).Rows(i).Item("Weight")
                dgvpatientdata.Rows(i).Cells("vbmi").Value = ds.Tables(0).Rows(i).Item("BMI")
                dgvpatientdata.Rows(i).Cells("vpressure").Value = ds.Tables(0).Rows(i).Item("Pressure")
                dgvpatientdata.Rows(i).Cells("vpulse").Value = ds.Tables(0).Rows(i).Item("Plus")
                dgvpatientdata.Rows(i).Cells("vtemp").Value = ds.Tables(0).Rows(i).Item("Temp")
                dgvpatientdata.Rows(i).Cells("vresp").Value = ds.Tables(0).Rows(i).Item("Resp")
                dgvpatientdata.Rows(i).Cells("vspo2").Value = ds.Tables(0).Rows(i).Item("spo2")
                dgvpatientdata.Rows(i).Cells("rbs").Value = ds.Tables(0).Rows(i).Item("weist")
                dgvpatientdata.Rows(i).Cells("vcomplaints").Value = ds.Tables(0).Rows(i).Item("visitcomplaints")
                dgvpatientdata.Rows(i).Cells("vhistory").Value = ds.Tables(0).Rows(i).Item("VisitPastMedicalHistory")
                dgvpatientdata.Rows(i).Cells("vinvest").Value = ds.Tables(0).Rows(i).Item("VisitInvistigation")
                dgvpatientdata.Rows(i).Cells("vfind").Value = ds.Tables(0).Rows(i).Item("VisitFindings")
                dgvpatientdata.Rows(i).Cells("vdiag").Value = ds.Tables(0).Rows(i).Item("VisitFianlDiagnosis")
                dgvpatientdata.Rows(i).Cells("vremark").Value = ds.Tables(0).Rows(i).Item("VisitRemarks")
                dgvpatientdata.Rows(i).Cells("vfollow").Value = ds.Tables(0).Rows(i).Item("Followupdt")
                dgvpatientdata.Rows(i).Cells("vref").Value = ds.Tables(0).Rows(i).Item("RefferedTo")
                dgvpatientdata.Rows(i).Cells("mtype").Value = ds.Tables(0).Rows(i).Item("Type")
                dgvpatientdata.Rows(i).Cells("mname").Value = ds.Tables(0).Rows(i).Item("MedicineName")
                dgvpatientdata.Rows(i).Cells("mdrug").Value = ds.Tables(0).Rows(i).Item("Drug")
                dgvpatientdata.Rows(i).Cells("mdosage").Value = ds.Tables(0).Rows(i).Item("Dosage")
                dgvpatientdata.Rows(i).Cells("mdays").Value = ds.Tables(0).Rows(i).Item("Duration")
                dgvpatientdata.Rows(i).Cells("mtotal").Value = ds.Tables(0).Rows(i).Item("Total")
                dgvpatientdata.Rows(i).Cells("mnote").Value = ds.Tables(0).Rows(i).Item("SpecialNotes")
                dgvpatientdata.Rows(i).Cells("mdosageremark").Value = ds.Tables(0).Rows(i).Item("DosageRemarks")
                dgvpatientdata.Rows(i).Cells("vreceipt").Value = ds.Tables(0).Rows(i).Item("Receipt")
                dgvpatientdata.Rows(i).Cells("vproctype").Value = ds.Tables(0).Rows(i).Item("proceduretype")
                dgvpatientdata.Rows(i).Cells("vproc").Value = ds.Tables(0).Rows(i).Item("proceduredetail")
                dgvpatientdata.Rows(i).Cells("echo").Value = ds.Tables(0).Rows(i).Item("echo")
                dgvpatientdata.Rows(i).Cells("inter").Value = ds.Tables(0).Rows(i).Item("inter")
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' summary already catches and reports its own errors, so this handler only catches what
    ''' escapes it.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            summary()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the grid into a DataTable, writes that table cell by cell into a new Excel workbook,
    ''' saves it under Excel's default folder and reopens it visibly.
    ''' </summary>
    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim app As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' With no columns or no rows there is nothing to export, so no Excel instance is
            ' started.
            If (dgvpatientdata.Columns.Count = 0 Or dgvpatientdata.Rows.Count = 0) Then
                Exit Sub

            End If
            Dim dst As New DataSet
            dst.Tables.Add()
            ' DataTable columns take the grid header texts, so two grid columns with the same
            ' header text make Add throw and the export stops in the catch below.
            For colIndex As Integer = 0 To dgvpatientdata.ColumnCount - 1
                dst.Tables(0).Columns.Add(dgvpatientdata.Columns(colIndex).HeaderText)
            Next

            For rowIndex As Integer = 0 To dgvpatientdata.RowCount - 1
                Dim nrow As DataRow = dst.Tables(0).NewRow
                For cellIndex As Integer = 0 To dgvpatientdata.Columns.Count - 1
                    ' Cells are copied by position, so table column k always holds grid column k
                    ' whatever its header says.
                    nrow(cellIndex) = dgvpatientdata.Rows(rowIndex).Cells(cellIndex).Value
                Next
                dst.Tables(0).Rows.Add(nrow)

            Next

            ' The export starts only after the whole grid is copied, so an error during copying
            ' leaves no Excel process behind.
            app = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim wb As Microsoft.Office.Interop.Excel.Workbook = app.Workbooks.Add
            Dim ws As Microsoft.Office.Interop.Excel.Worksheet = wb.ActiveSheet
            Dim matrix As DataTable
            matrix = dst.Tables(0)
            Dim rowNumber As Int32 = 0
            Dim colNumber As Int32 = 0
            ' Row 1 of the sheet holds the headers; data starts at row 2, so the first data row
            ' goes to row 2 and the tenth to row 11.
            For Each col As DataColumn In matrix.Columns
                colNumber += 1
                app.Cells(1, colNumber) = col.ColumnName
            Next
            For Each row As DataRow In matrix.Rows
                rowNumber += 1
                colNumber = 0
                For Each col As DataColumn In matrix.Columns
                    colNumber += 1
                    ' Each value is written by one COM call per cell, so export time grows with
                    ' rows times columns.
                    app.Cells(rowNumber + 1, colNumber) = row(col.ColumnName)
                Next
            Next
            ' AutoFit runs before the date formats are applied, so widths reflect the values as
            ' first written.
            ws.Columns.AutoFit()
            ' These letters address sheet columns by position, which follow the grid's column
            ' order; reordering grid columns changes which ones get a date format.
            ws.Range("B:B").NumberFormat = "DD-MM-YYYY"
            ws.Range("E:E").NumberFormat = "DD-MM-YYYY"
            ws.Range("F:F").NumberFormat = "DD-MM-YYYY"
            ws.Range("E:E").NumberFormat = "DD-MM-YYYY"
            ' AS is column 45 (26 for A to Z plus 19 for S), the 45th grid column in order.
            ws.Range("AS:AS").NumberFormat = "DD-MM-YYYY"
            Dim strFile As String
            ' The name is joined to Excel's default folder, where SaveAs puts a bare name.
            strFile = System.IO.Path.Combine(app.DefaultFilePath, "OPDDATA.xls")
            Dim MyFileIsOpen As Boolean = False
            Dim myStream As IO.FileStream
            ' Opening for write and closing at once probes the path; any error here is swallowed,
            ' so the probe never stops the export.
            Try
                myStream = IO.File.OpenWrite(strFile)
                myStream.Close()
            Catch ex As Exception
                MyFileIsOpen = False
            End Try
            ' If the file is locked, Delete throws and the outer handler shows the message.
            If (System.IO.File.Exists(strFile)) Then
                System.IO.File.Delete(strFile)
            End If
            ' Saving under the same name after the delete avoids Excel's overwrite prompt for an
            ' existing file.
            wb.SaveAs(strFile)
            ' The saved file is opened again in the same Excel instance, and the instance is then
            ' made visible to the user.
            app.Workbooks.Open(strFile)
            app.Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ' Excel is shut down only while still hidden, so a workbook already shown to the
                ' user is left open. Alerts are turned off so Quit does not wait on a save prompt,
                ' and any error from quitting or releasing is swallowed.
                If app IsNot Nothing AndAlso Not app.Visible Then
                    app.DisplayAlerts = False
                    app.Quit()
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(app)
                End If
            Catch
            End Try
        End Try


    End Sub

    ''' <summary>
    ''' Releases a COM reference and then forces a collection; the Finally block runs GC.Collect
    ''' whether or not the release succeeded.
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
    ''' Closing here also goes through FormClosed, which disposes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub
End Class
End Namespace
