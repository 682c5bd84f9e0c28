' Provides a lookup window for vaccine records. It queries a database view for up to 100 rows
' matching the patient id and name boxes, and shows them in a grid with only the id and name
' columns visible. Loading runs one prefix search, and each keystroke in either box reruns a
' substring search. Both go through the shared query routine, which reuses one helper connection
' that stays open until the window closes. Picking a row by button or double-click hands its
' patient id to the active Vaccine child of the main MDI window, has it load that record, then
' closes this window.
Imports gp.vellenix.Data
Namespace gp
Public Class Search_Vaccine


    Dim objshelper As New SqlHelper
    ''' <summary>
    ''' Closes the helper connection that the query routine leaves open between searches, then
    ''' releases the form.
    ''' </summary>
    Private Sub Search_Vaccine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        objshelper.con.Close()
        Call Dispose()
    End Sub

    Private Sub Search_Vaccine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Search_Vaccine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Places this window at the coordinates of the Vaccine form's search button.
            Location = Vaccine.btnsearch.Location
            ' The load query joins its two prefix tests with OR, unlike the AND used while typing.
            ' An empty box turns its test into like '%', which matches every non-null value, so
            ' with OR one empty box lets every row through, up to the top 100.
            Call procfindvaccinedetails("Select  Top 100  * from vaccinedetaills_View where " & _
                                                              " patientid like @patientid + '%' or patientName like @patientname + '%'", _
                                                              New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@patientid", txtid.Text()), _
                                                                                            New SqlClient.SqlParameter("@patientname", txtpatientname.Text.Trim())})


            Try

                ' Sizes the grid to the sum of three column widths and makes the form 12 pixels
                ' wider than the grid. Any failure here, such as a missing column, leaves the
                ' designer sizes in place.
                Dim width As Integer = grdvaccine.Columns("patienid").Width + grdvaccine.Columns("Visitid").Width + grdvaccine.Columns("Patientname").Width
                grdvaccine.Size = New Size(width, 205)
                Me.Size = New Size(grdvaccine.Size.Width + 12, 298)
            Catch ex As Exception

            End Try

        Catch ex As Exception
        End Try

    End Sub

    Private Sub Search_Vaccine_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try

            Dim rect As Rectangle
            Dim br As Drawing.Brush

            rect = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The gradient's end colour is an ARGB integer read from the setting table. If the
            ' read or conversion fails, the catch skips the fill and the form keeps its default
            ' background.
            br = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(objshelper.getdata("Select language from setting where id=2", "language", 0, 0)), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(br, rect)
            br.Dispose()
        Catch ex As Exception
        End Try

    End Sub


    Sub procfindvaccinedetails(ByVal STRQUERY As String)
        ' Runs a query with no parameters through the overload below.
        Call procfindvaccinedetails(STRQUERY, New SqlClient.SqlParameter() {})
    End Sub

    Private Sub procfindvaccinedetails(ByVal STRQUERY As String, ByVal parameters() As SqlClient.SqlParameter)
        Try
            Dim adp As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            Try
                ' Open throws if the connection is still open from an earlier search, so the error
                ' is ignored and the open connection is reused.
                objshelper.con.Open()
            Catch ex As Exception
            End Try

            adp = New SqlClient.SqlDataAdapter(STRQUERY, objshelper.con)
            adp.SelectCommand.Parameters.AddRange(parameters)
            ds.Clear()
            adp.Fill(ds)
            grdvaccine.DataSource = ds.Tables(0)

            ' Every column is hidden and auto-sized, then only the id and name columns are shown
            ' again. The other view columns stay in the data source, where the grid row can still
            ' read them.
            For i As Integer = 0 To grdvaccine.Columns.Count - 1
                grdvaccine.Columns(i).Visible = False
                grdvaccine.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            grdvaccine.Columns("patientid").Visible = True
            grdvaccine.Columns("patientname").Visible = True

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Hands the selected row's patient id to the active Vaccine form, then has it load the
            ' record through its two edit methods. If the active child is not a Vaccine form or no
            ' row is selected, the cast or the lookup throws and this window stays open.
            CType(MDIMain.ActiveMdiChild, Vaccine).searchid = grdvaccine.CurrentRow.Cells("patientid").Value
            CType(MDIMain.ActiveMdiChild, Vaccine).editvacine()
            CType(MDIMain.ActiveMdiChild, Vaccine).editvaccine2()
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtid.TextChanged
        Try
            ' Both boxes are matched as substrings joined with AND. Typing "Ann" with an empty id
            ' keeps rows whose name contains Ann, because '%' + '' + '%' matches any non-null id.
            Call procfindvaccinedetails("Select  Top 100  * from vaccinedetaills_View where  patientid like '%' + @patientid + '%' AND patientName like '%' + @patientname + '%'", _
                                        New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@patientid", txtid.Text()), _
                                                                      New SqlClient.SqlParameter("@patientname", txtpatientname.Text.Trim())})


        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        Try
            Call procfindvaccinedetails("Select  Top 100  * from vaccinedetaills_View where  patientid like '%' + @patientid + '%' AND patientName like '%' + @patientname + '%'", _
                                        New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@patientid", txtid.Text()), _
                                                                      New SqlClient.SqlParameter("@patientname", txtpatientname.Text.Trim())})

        Catch ex As Exception
        End Try

    End Sub

    Private Sub grdvaccine_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdvaccine.DoubleClick
        Try

            ' Same hand-off as the Select button, triggered by double-clicking a row.
            CType(MDIMain.ActiveMdiChild, Vaccine).searchid = grdvaccine.CurrentRow.Cells("patientid").Value
            CType(MDIMain.ActiveMdiChild, Vaccine).editvacine()
            CType(MDIMain.ActiveMdiChild, Vaccine).editvaccine2()
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
End Namespace
