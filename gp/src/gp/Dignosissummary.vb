' On load the form rebuilds the finaldiag table from VisitDetails and fills ComboBox1 with the
' distinct diagnoses it finds. It does this by deleting the old rows and inserting one row for
' each comma-separated diagnosis of each visit, copying the patient fields in from PatientMast.
' Two picture-box buttons move diagnoses between ComboBox1 and ListBox4. GlassButton1 stores the
' chosen date range in tempdate row 1, then selects the finaldiag rows for the ListBox4 diagnoses
' (or for all diagnoses when ListBox4 is empty) within that range. It shows them through three
' report objects that all take the shared dataset das. Every query runs on the one connection in
' objshelper, which the Load handler opens.
Imports System.IO.IsolatedStorage
Imports System.Data.SqlClient
Namespace gp
Public Class Dignosissummary
    ''' <summary>
    ''' Every command and adapter on this form uses objshelper.con, and only the Load handler opens
    ''' it.
    ''' </summary>
    Dim objshelper As New gp.vellenix.Data.SqlHelper

    ''' <summary>
    ''' This adapter is replaced for each query, so it holds only the last one built.
    ''' </summary>
    Private dad As New SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The finaldiag and tempdate tables of das feed all three reports. das.Clear empties both
    ''' tables, which is why tempdate is filled again after every finaldiag query.
    ''' </summary>
    Dim das As New gpDataSet1

    ''' <summary>
    ''' The three report objects are created once with the form and bound to das again on each
    ''' button click.
    ''' </summary>
    Dim rfdiag As New Finaldignosissummary
    Dim rfiagdetail As New Finaldiagnosisdetail
    Dim rfinalsum As New finalsum

    Private Sub Dignosissummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

    Private Sub Dignosissummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' A form gets KeyDown for keys typed into its child controls only when its KeyPreview
            ' is on.
            If (e.KeyCode = Keys.Escape) Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Dignosissummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opening an already open connection throws, so it is opened only when closed.
            If (objshelper.con.State = (ConnectionState.Closed)) Then
                objshelper.con.Open()
            End If
            ' Autocomplete suggestions come from the items that sepreate adds to ComboBox1.
            ComboBox1.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            ComboBox1.AutoCompleteSource = AutoCompleteSource.ListItems
            ' Errors that escape sepreate, such as a failed VisitDetails fill, end up in the empty
            ' catch below and are not shown.
            sepreate()


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds finaldiag and returns no value. Example: a diagnosis text "Fever, Cough,," splits
    ''' into "Fever", " Cough", "" and "", giving two inserts, "Fever" and "Cough", once trimmed.
    ''' </summary>
    Public Function sepreate()

        Dim cmd As New SqlClient.SqlCommand

        Dim da As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        Dim sqlstr As String
        Try
            ' The inserts below always give visitid a non-empty string, so this clears what a
            ' previous run wrote and keeps reruns from duplicating rows.
            sqlstr = "delete from finaldiag where visitid <>''"
            cmd = New SqlCommand(sqlstr, objshelper.con)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' If the delete fails, the message is shown and the inserts still run, adding to any
            ' rows already there.
            MessageBox.Show(ex.Message)
        End Try
        da = New SqlClient.SqlDataAdapter
        ds = New DataSet

        ' This fill sits outside any Try in this method, so a failure leaves the method at once.
        da = New SqlClient.SqlDataAdapter("select * from VisitDetails", objshelper.con)
        da.Fill(ds)
        Dim cmdstr As String
        Dim j As Integer
        Dim fulltext As String

        Dim fulltextsplit() As String

        Dim k As Integer
        Try


            For j = 0 To ds.Tables(0).Rows.Count - 1

                ' A DBNull diagnosis is read as an empty string, so that visit adds no rows and
                ' the loop goes on.
                fulltext = "" & ds.Tables(0).Rows(j)("VisitFianlDiagnosis")
                fulltextsplit = fulltext.Split(",")
                For k = 0 To fulltextsplit.Length - 1

                    ' Empty or blank pieces, such as those left by trailing commas, are skipped.
                    If fulltextsplit(k).ToString.Trim <> "" Then


                        ' ListBox1 to ListBox3 run in parallel: each index holds the diagnosis,
                        ' patient id and visit id of one insert. The list shows the untrimmed
                        ' piece, while the table gets the trimmed one.
                        ListBox1.Items.Add(fulltextsplit(k).ToString).ToString.Trim()
                        ListBox2.Items.Add(ds.Tables(0).Rows(j)("patientid"))
                        ListBox3.Items.Add(ds.Tables(0).Rows(j)("id"))

                        ' Patient details are copied into each row, so later report queries read
                        ' finaldiag alone.
                        cmdstr = "INSERT INTO [finaldiag]([findg],[visitid],[patientid],[patientname],[address],[area],[city],[contact],[vdate])VALUES(@findg,@visitid,@patientid,@patientname,@address,@area,@city,@contact,@vdate)"
                        cmd = New SqlCommand(cmdstr, objshelper.con)
                        cmd.Parameters.AddWithValue("@findg", fulltextsplit(k).ToString.Trim)
                        cmd.Parameters.AddWithValue("@visitid", "" & ds.Tables(0).Rows(j)("id"))
                        cmd.Parameters.AddWithValue("@patientid", "" & ds.Tables(0).Rows(j)("patientid"))
                        ' Each patient field is a separate getdata lookup by patient id. A visit
                        ' with three diagnoses therefore makes fifteen lookups.
                        cmd.Parameters.AddWithValue("@patientname", "" & objshelper.getdata("select PatientName from PatientMast where ID=" & ds.Tables(0).Rows(j)("patientid"), "PatientName", 0, 0))
                        cmd.Parameters.AddWithValue("@address", "" & objshelper.getdata("select Address from PatientMast where ID=" & ds.Tables(0).Rows(j)("patientid"), "Address", 0, 0))
                        cmd.Parameters.AddWithValue("@area", "" & objshelper.getdata("select Area from PatientMast where ID=" & ds.Tables(0).Rows(j)("patientid"), "Area", 0, 0))
                        cmd.Parameters.AddWithValue("@city", "" & objshelper.getdata("select CityTownVillage from PatientMast where ID=" & ds.Tables(0).Rows(j)("patientid"), "CityTownVillage", 0, 0))
                        cmd.Parameters.AddWithValue("@contact", "" & objshelper.getdata("select ContactNo from PatientMast where ID=" & ds.Tables(0).Rows(j)("patientid"), "ContactNo", 0, 0))
                        ' The visit date is stored as text, and the report queries convert it with
                        ' style 105 (dd-mm-yyyy). Date filtering therefore depends on the text
                        ' having that form.
                        cmd.Parameters.AddWithValue("@vdate", "" & ds.Tables(0).Rows(j)("visitdate"))
                        cmd.ExecuteNonQuery()

                    End If
                Next

            Next


            Try
                Dim da1 As New SqlClient.SqlDataAdapter
                Dim ds1 As New DataSet

                ' Items are cleared first so that repeated calls do not list a diagnosis twice.
                da1 = New SqlClient.SqlDataAdapter("Select distinct findg from finaldiag", objshelper.con)
                ds1.Clear()
                da1.Fill(ds1)
                ComboBox1.Items.Clear()
                For j = 0 To ds1.Tables(0).Rows.Count - 1

                    ComboBox1.Items.Add(ds1.Tables(0).Rows(j).Item(0))
                Next
            Catch ex As Exception
                MessageBox.Show(ex.Message)

            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    Private Sub SplitContainer1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer1.Paint
        Try
            ' The gradient spans the whole form size and ends in an ARGB colour read from setting
            ' row id=2 on every paint. If the lookup or conversion fails, the fill is skipped
            ' silently.
            Dim MyRectangle As New Rectangle(0, 0, Me.Width, Me.Height)
            Dim MyBrush As Drawing.Brush = New _
               Drawing2D.LinearGradientBrush(MyRectangle, Color.Beige, _
               Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(MyBrush, MyRectangle)
            MyBrush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the finaldiag rows whose diagnosis exactly equals the current ComboBox1 text.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Try


            dad = New SqlClient.SqlDataAdapter("Select * from finaldiag where findg=@findg", objshelper.con)
            dad.SelectCommand.Parameters.AddWithValue("@findg", ComboBox1.Text)
            das.Clear()
            dad.Fill(das.Tables("finaldiag"))

            rfdiag.SetDataSource(das)
            CrystalReportViewer1.ReportSource = rfdiag
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Try
            ' Only text that exactly matches an item is moved. Removing it from ComboBox1 stops
            ' the same diagnosis from being added to ListBox4 twice.
            If ComboBox1.Text <> "" AndAlso ComboBox1.Items.IndexOf(ComboBox1.Text) >= 0 Then
                ListBox4.Items.Add(ComboBox1.Text)
                ComboBox1.Items.RemoveAt(ComboBox1.Items.IndexOf(ComboBox1.Text))
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' With no selection, SelectedItem is Nothing and ToString throws. The empty catch
            ' turns that into a click that does nothing.
            If ListBox4.SelectedItem.ToString <> "" Then
                ComboBox1.Items.Add(ListBox4.SelectedItem)
                ListBox4.Items.RemoveAt(ListBox4.Items.IndexOf(ListBox4.SelectedItem.ToString))
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public fstring As String

    Private Sub AddReportParameters(ByVal command As SqlClient.SqlCommand)
        Dim i As Integer

        For i = 0 To ListBox4.Items.Count - 1
            command.Parameters.AddWithValue("@findg" & i, ListBox4.Items(i).ToString())
        Next
        command.Parameters.AddWithValue("@date1", date1.Value.ToString("dd-MM-yyyy"))
        command.Parameters.AddWithValue("@date2", Date2.Value.ToString("dd-MM-yyyy"))
    End Sub

    ''' <summary>
    ''' Runs the filtered reports when ListBox4 has diagnoses, and reports on all diagnoses in the
    ''' range when it is empty.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        Dim fstring As String
        Try


            Try
                Dim i As Integer

                ' Example: for the items A, B and C, fstring becomes "@findg0 OR findg=@findg1 OR
                ' findg=@findg2", so the query reads (findg=@findg0 OR findg=@findg1 OR
                ' findg=@findg2).
                For i = 0 To ListBox4.Items.Count - 1
                    If fstring = "" Then
                        fstring = "@findg" & i
                    Else
                        fstring = fstring & " OR findg=@findg" & i

                    End If


                Next
            Catch ex As Exception

            End Try

            Try
                Dim cmd As New SqlClient.SqlCommand

                ' Row 1 of tempdate holds the range as the pickers' display text and is read back
                ' into das for the report headers.
                cmd.CommandText = "UPDATE [tempdate]  SET [date1] = @date1,[date2] = @date2 WHERE id=1"
                cmd.Parameters.AddWithValue("@date1", date1.Text)
                cmd.Parameters.AddWithValue("@date2", Date2.Text)
                cmd.Connection = objshelper.con
                cmd.ExecuteNonQuery()

            Catch ex As Exception

            End Try

            ' With ListBox4 empty, fstring is Nothing and the clause ends "findg=)". The fill then
            ' throws, the outer catch skips the rest, and the block further down handles that
            ' case.
            dad = New SqlClient.SqlDataAdapter("select * from finaldiag where (findg=" & fstring & ") and CONVERT(datetime, vdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)", objshelper.con)
            AddReportParameters(dad.SelectCommand)
            das.Clear()
            dad.Fill(das.Tables("finaldiag"))
            dad = New SqlClient.SqlDataAdapter("select * from tempdate where id=1", objshelper.con)

            dad.Fill(das.Tables("tempdate"))

            ' The detail report and the second detail layout are given das while it holds the
            ' selected rows. The summary steps below clear das and refill it.
            rfdiag.SetDataSource(das)
            CrystalReportViewer1.ReportSource = rfdiag
            CrystalReportViewer1.RefreshReport()

            'for all detail report
            rfiagdetail.SetDataSource(das)
            CrystalReportViewer2.ReportSource = rfiagdetail
            CrystalReportViewer2.RefreshReport()

            'For SUMMARY 
            dad = New SqlClient.SqlDataAdapter("select count(findg) as visitid,findg from finaldiag where  (findg=" & fstring & ") and CONVERT(datetime, vdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by[findg]", objshelper.con)
            AddReportParameters(dad.SelectCommand)
            das.Clear()
            dad.Fill(das.Tables("finaldiag"))
            dad = New SqlClient.SqlDataAdapter("select * from tempdate where id=1", objshelper.con)
            dad.Fill(das.Tables("tempdate"))

            rfinalsum.SetDataSource(das)
            CrystalReportViewer3.ReportSource = rfinalsum
            CrystalReportViewer3.RefreshReport()

        Catch ex As Exception

        End Try

        Try
            ' Runs only when no diagnosis was chosen, and repeats the same three reports without a
            ' diagnosis filter.
            If ListBox4.Items.Count = 0 Then

                Try
                    Dim cmd As New SqlClient.SqlCommand

                    cmd.CommandText = "UPDATE [tempdate]  SET [date1] = @date1,[date2] = @date2 WHERE id=1"
                    cmd.Parameters.AddWithValue("@date1", date1.Text)
                    cmd.Parameters.AddWithValue("@date2", Date2.Text)
                    cmd.Connection = objshelper.con
                    cmd.ExecuteNonQuery()

                Catch ex As Exception

                End Try

                dad = New SqlClient.SqlDataAdapter("select * from finaldiag where CONVERT(datetime, vdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)", objshelper.con)
                ' With ListBox4 empty the parameter loop adds nothing, so only @date1 and @date2
                ' are supplied.
                AddReportParameters(dad.SelectCommand)
                das.Clear()
                dad.Fill(das.Tables("finaldiag"))
                dad = New SqlClient.SqlDataAdapter("select * from tempdate where id=1", objshelper.con)

                dad.Fill(das.Tables("tempdate"))

                rfdiag.SetDataSource(das)
                CrystalReportViewer1.ReportSource = rfdiag
                CrystalReportViewer1.RefreshReport()

                'for all detail report
                rfiagdetail.SetDataSource(das)
                CrystalReportViewer2.ReportSource = rfiagdetail
                CrystalReportViewer2.RefreshReport()

                'For SUMMARY 
                dad = New SqlClient.SqlDataAdapter("select count(findg) as visitid,findg from finaldiag where CONVERT(datetime, vdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by[findg]", objshelper.con)
                AddReportParameters(dad.SelectCommand)
                das.Clear()
                dad.Fill(das.Tables("finaldiag"))
                dad = New SqlClient.SqlDataAdapter("select * from tempdate where id=1", objshelper.con)
                dad.Fill(das.Tables("tempdate"))

                rfinalsum.SetDataSource(das)
                CrystalReportViewer3.ReportSource = rfinalsum
                CrystalReportViewer3.RefreshReport()

            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
