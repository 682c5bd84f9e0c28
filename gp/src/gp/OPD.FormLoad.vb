' Loads the OPD form and fills its lists from the database, saves the prescription grid as a named
' template, and works out BMI from height and weight. OPD_Load runs first: it opens the shared
' objsqlhelper.con and reads one setting. It then calls the fill and reset methods in a fixed
' order and builds the columns of the form-level table. Most queries reuse that shared connection
' through data adapters, and the prescription template list is reloaded from the same distinct
' query both at load and after a save. Most errors are either shown in a message box or silently
' dropped.
Imports System
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Namespace gp
Partial Public Class OPD
    Inherits Form

    Public Sub SavePrescriptionTemplates()
        Dim da As New SqlClient.SqlDataAdapter

        Dim ds As New DataSet
        Try
            ' The save goes ahead only when the value getdata returns for the typed name differs
            ' from that name. Doubling each quote keeps the name inside the SQL literal, so O'Neil
            ' is sent as 'O''Neil'.
            If objsqlhelper.getdata("select templates from PrescriptionTemplates where templates='" & Replace(cmbprescriptionTemp.Text, "'", "''") & "'", "templates", 0, 0) <> cmbprescriptionTemp.Text Then
                ' One insert per grid row, and each row repeats the template name. With an empty
                ' grid nothing is inserted, but the success message and list reload still run.
                For i As Integer = 0 To dgvprescription.RowCount - 1

                    sql = "insert into PrescriptionTemplates (Templates,IE,Type,Drug,Medicine,Dosage,Duration,Total,DosageRemarks,Notes,price,purchaseamount,difference,specialnotes,mid)values("
                    sql = sql & "@templates,@ie,@type,@drug,@medicine,@dosage,@duration,@total,@dosageremarks,@notes,@price,@purchaseamount,@difference,@specialnotes,@mid)"
                    ' Every row opens and disposes its own connection with no transaction, so an
                    ' error part way through keeps the rows already inserted. The catch below then
                    ' ends the save and shows the error.
                    Using insertcon As New SqlConnection(vellenix.Data.SqlHelper.strCon)
                        Using cmd As New SqlCommand(sql, insertcon)
                            cmd.Parameters.AddWithValue("@templates", cmbprescriptionTemp.Text)
                            ' Joining with "" turns a Nothing cell value into an empty string.
                            ' Every parameter is therefore sent as a string, numeric columns such
                            ' as price and total included, and conversion is left to the server.
                            cmd.Parameters.AddWithValue("@ie", dgvprescription.Rows(i).Cells("ie").Value & "")
                            cmd.Parameters.AddWithValue("@type", dgvprescription.Rows(i).Cells("type").Value & "")
                            cmd.Parameters.AddWithValue("@drug", dgvprescription.Rows(i).Cells("drug").Value & "")
                            cmd.Parameters.AddWithValue("@medicine", dgvprescription.Rows(i).Cells("medicinename").Value & "")
                            cmd.Parameters.AddWithValue("@dosage", dgvprescription.Rows(i).Cells("Dosage").Value & "")
                            cmd.Parameters.AddWithValue("@duration", dgvprescription.Rows(i).Cells("duration").Value & "")
                            cmd.Parameters.AddWithValue("@total", dgvprescription.Rows(i).Cells("total").Value & "")
                            cmd.Parameters.AddWithValue("@dosageremarks", dgvprescription.Rows(i).Cells("dosageremarks").Value & "")
                            cmd.Parameters.AddWithValue("@notes", dgvprescription.Rows(i).Cells("Notes").Value & "")
                            cmd.Parameters.AddWithValue("@price", dgvprescription.Rows(i).Cells("price").Value & "")
                            cmd.Parameters.AddWithValue("@purchaseamount", dgvprescription.Rows(i).Cells("purchaseamount").Value & "")
                            cmd.Parameters.AddWithValue("@difference", dgvprescription.Rows(i).Cells("diff").Value & "")
                            ' The special notes come from one text box, so every row of the
                            ' template gets the same text.
                            cmd.Parameters.AddWithValue("@specialnotes", TextBox22.Text)
                            cmd.Parameters.AddWithValue("@mid", dgvprescription.Rows(i).Cells("mid").Value & "")
                            ' The connection is opened only after all parameters are set and is
                            ' closed by the Using at the end of each row.
                            insertcon.Open()
                            cmd.ExecuteNonQuery()
                        End Using
                    End Using
                Next
                ' The list is emptied before the message box and refilled after it, so the new
                ' template shows up once the user closes the message.
                cmbprescriptionTemp.Items.Clear()
                MsgBox("Prescription template saved succefully", MsgBoxStyle.Information, "Save Template")

                ' The refill reads distinct names from the table just written, so it includes the
                ' rows inserted above.
                da = New SqlClient.SqlDataAdapter("select DISTINCT Templates from PrescriptionTemplates", objsqlhelper.con)
                ds.Clear()
                da.Fill(ds)
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    cmbprescriptionTemp.Items.Add(ds.Tables(0).Rows(i).Item("templates"))
                Next
            Else
                ' The typed name already matched a stored template, so no rows are written.
                MsgBox("Template already exist", MsgBoxStyle.Information, "opd")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Public Sub printpatient()

        Try

            MsgBox("call new printpatient")
        Catch ex As Exception

        End Try
    End Sub
    Public Sub deletepatient()

    End Sub
    Private Sub OPD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Selecting tabpage2 and then tabpage1 leaves tabpage1 as the selected tab once
            ' loading ends.
            TabControl1.SelectTab("tabpage2")
            TabControl1.SelectTab("tabpage1")
            Dim da As SqlClient.SqlDataAdapter
            Dim ds As DataSet
            Try
                ' If opening fails here the error is ignored. Fill opens a closed connection by
                ' itself, so the later queries can still run.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
            Catch ex As Exception

            End Try

            Me.Icon = MDIMain.Icon

            Me.KeyPreview = True
            Me.CenterToParent()
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            cmbreferedby.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbreferedby.AutoCompleteSource = AutoCompleteSource.ListItems
            cmbreferedto.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbreferedto.AutoCompleteSource = AutoCompleteSource.ListItems

            da = New SqlClient.SqlDataAdapter
            ds = New DataSet
            ' The language column of setting row 11 is kept in autoremarks. If that row is
            ' missing, Rows(0) throws and the outer Catch skips every later step, table columns
            ' included.
            da = New SqlClient.SqlDataAdapter("Select language from setting where id=11", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            autoremarks = ds.Tables(0).Rows(0).Item("language")
            da.Dispose()
            ds.Dispose()
            ' These calls run in order inside one Try, so an exception in any of them skips the
            ' rest and shows only its message.
            filldoctor()

            NewPatient(False)
            Fillallcmb()
            LoadOperationTemplate()
            LoadDischargeTemplate()
            Makeautocomplete()
            txtpatientname.Select()
            fillproceduretemplate()
            Loadreceiptcomboset(False, False)
            clscommonfun.setlable(Me)
            PictureBox6.Width = Me.Width
            PictureBox7.Width = Me.Width
            PictureBox8.Width = Me.Width
            PictureBox9.Width = Me.Width
            Timer1.Enabled = True
            Timer1.Start()
            changeclr()
            clear()
            VitalForm.clearall()
            fillallery(False, True)
            getdosageremarks()
            filldosageremark2()
            TextBox221.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            TextBox221.AutoCompleteSource = AutoCompleteSource.ListItems
            TextBox221.AutoCompleteSource = AutoCompleteSource.ListItems
            autocompletespecialnotes()
            ' The picture is read outside System.IO (GDI+), where Mono's path mapping does not turn a backslash into a separator.
            pboxvaccine.ImageLocation = System.IO.Path.Combine(Application.StartupPath, "a12df")
            chknewadded()
            lbltotalcustom.Text = 0
            ' Every column of the form-level table is typed as String. The columns are added each
            ' time this handler runs.
            table.Columns.Add("MedicineName", System.Type.GetType("System.String"))
            table.Columns.Add("Type", System.Type.GetType("System.String"))
            table.Columns.Add("Drug", System.Type.GetType("System.String"))
            table.Columns.Add("Dosage", System.Type.GetType("System.String"))
            table.Columns.Add("Duration", System.Type.GetType("System.String"))
            table.Columns.Add("Total", System.Type.GetType("System.String"))
            table.Columns.Add("DosageRemarks", System.Type.GetType("System.String"))
            table.Columns.Add("Notes", System.Type.GetType("System.String"))
            table.Columns.Add("Amount", System.Type.GetType("System.String"))
            table.Columns.Add("PurchaseAmount", System.Type.GetType("System.String"))
            table.Columns.Add("Difference", System.Type.GetType("System.String"))
            table.Columns.Add("IE", System.Type.GetType("System.String"))
            table.Columns.Add("ID", System.Type.GetType("System.String"))
            table.Columns.Add("MID", System.Type.GetType("System.String"))
            table.Columns.Add("ptype", System.Type.GetType("System.String"))
            table.Columns.Add("X", System.Type.GetType("System.String"))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This sits in its own Try, so PrescriptionDetails is filled even when the block above
        ' failed, and its own errors are ignored.
        Try
            PrescriptionDetailsTableAdapter.Fill(GpDataSet.PrescriptionDetails)
        Catch ex As Exception

        End Try

    End Sub
    Public Sub Makeautocomplete()
        Try

            ' Each call replaces objclscommonfun with a new instance, and any error in
            ' construction is ignored.
            objclscommonfun = New clscommonfun()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A default of "All" lists every doctor. Any other default clears the list and shows only that
    ''' name, so the user cannot pick another doctor. A user with no defaultdata row gets every
    ''' doctor, as with "All".
    ''' </summary>
    Public Sub filldoctor()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim dss As New DataSet
            da = New SqlClient.SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            ' The user name is read from the label on the main window, so the default doctor
            ' follows whoever is shown as logged in there.
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            dss.Clear()
            da.Fill(dss)
            ' OrElse stops before Rows(0) is read when the user has no defaultdata row.
            If dss.Tables(0).Rows.Count = 0 OrElse dss.Tables(0).Rows(0).Item("defaultdr").ToString = "All" Then
                Dim da1 As New SqlClient.SqlDataAdapter
                Dim dss1 As New DataSet
                da1 = New SqlClient.SqlDataAdapter("Select name from doctmast", objsqlhelper.con)
                da1.Fill(dss1)

                cmbdoctor.Items.Clear()
                For i As Integer = 0 To dss1.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(dss1.Tables(0).Rows(i).Item("name"))

                Next
            Else
                cmbdoctor.Items.Clear()
                cmbdoctor.Text = dss.Tables(0).Rows(0).Item("defaultdr").ToString
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Public Sub fillinvestigator()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("Select name from RefMast order by name", objsqlhelper.con)
            da.Fill(ds)
            ' Items cannot be changed while a DataSource is bound, so the binding is dropped
            ' before Clear. Errors in this method are silently ignored.
            cmbinvestigator.DataSource = Nothing
            cmbinvestigator.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbinvestigator.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
            da.Dispose()
            ds.Dispose()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' All lists are filled in order inside one Try. An error in any query, or a null joined with +
    ''' below, leaves that list and every later one unfilled and shows the error message.
    ''' </summary>
    Public Sub Fillallcmb()
        Try

            ' The same RefMast query fills three combo boxes, one call per box.
            objsqlhelper.fillcombobox("select id,name from RefMast order by name", "id", "name", cmbreferedby)
            objsqlhelper.fillcombobox("select id,name from RefMast order by name", "id", "name", cmbreferedto)
            objsqlhelper.fillcombobox("select id,name from RefMast order by name", "id", "name", cmbinvestigator)
            ' One adapter and data set are reused for each list below. Clear empties the rows
            ' before each Fill, and the list reads its column by name from Tables(0).
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("select  Name FROM medicinemast ORDER BY Name", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbmedicinename.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbmedicinename.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next

            da = New SqlClient.SqlDataAdapter("Select distinct dose from dosageremark", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbcurrentdose.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbcurrentdose.Items.Add(ds.Tables(0).Rows(i).Item("dose"))
            Next

            da = New SqlClient.SqlDataAdapter("Select distinct groupname from investigation", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbinvettype.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbinvettype.Items.Add(ds.Tables(0).Rows(i).Item("groupname"))
            Next
            '-------------------- used for investigation ------------------------------------ 
            da = New SqlClient.SqlDataAdapter("Select distinct testname from investigation order by testname asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxInvestigation.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxInvestigation.Items.Add(ds.Tables(0).Rows(i).Item("testname"))
            Next
            '-------------------- used for complaints -------------------------------------- 
            da = New SqlClient.SqlDataAdapter("Select distinct groupname from complaints order by groupname asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxComplaints.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxComplaints.Items.Add(ds.Tables(0).Rows(i).Item("groupname"))
            Next
            '-------------------- used for history ----------------------------------------- 
            da = New SqlClient.SqlDataAdapter("Select distinct subgroup, detail from history order by subgroup, detail asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxHistory.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Each entry joins the two columns with a dash, so subgroup Past and detail
                ' Diabetes give "Past-Diabetes".
                ComboBoxHistory.Items.Add(ds.Tables(0).Rows(i).Item("subgroup") + "-" + ds.Tables(0).Rows(i).Item("detail"))
            Next
            '-------------------- used for findings ---------------------------------------- 
            da = New SqlClient.SqlDataAdapter("Select distinct groupname, subgroup, detail from findings order by groupname, subgroup, detail asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxFindings.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Three parts are joined, so the entries read group-subgroup-detail, for example
                ' "Chest-Breath-Wheeze".
                ComboBoxFindings.Items.Add(ds.Tables(0).Rows(i).Item("groupname") + "-" + ds.Tables(0).Rows(i).Item("subgroup") + "-" + ds.Tables(0).Rows(i).Item("detail"))
            Next
            '-------------------- used for final diagnosis --------------------------------- 
            da = New SqlClient.SqlDataAdapter("Select distinct detail from finaldiagnosis order by detail asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxProvisional.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxProvisional.Items.Add(ds.Tables(0).Rows(i).Item("detail"))
            Next
            '-------------------- used for remarks ----------------------------------------- 
            da = New SqlClient.SqlDataAdapter("Select distinct detail from remarks order by detail asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxRemarks.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxRemarks.Items.Add(ds.Tables(0).Rows(i).Item("detail"))
            Next
            da = New SqlClient.SqlDataAdapter("Select description from chargesmast order by description asc", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ComboBoxReceiptDescription.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxReceiptDescription.Items.Add(ds.Tables(0).Rows(i).Item("description"))
            Next
            da.Dispose()
            ds.Dispose()

            '------------- used to fill presctiptiontemp box ---------------------------
            Dim a As Boolean
            a = False
            Dim da5 As New SqlClient.SqlDataAdapter
            Dim ds5 As New DataSet
            ' This is the same distinct query that SavePrescriptionTemplates uses to refill this
            ' box after a save.
            da5 = New SqlClient.SqlDataAdapter("select DISTINCT Templates from PrescriptionTemplates", objsqlhelper.con)
            ds5.Clear()
            da5.Fill(ds5)
            cmbprescriptionTemp.Items.Clear()
            For i As Integer = 0 To ds5.Tables(0).Rows.Count - 1
                cmbprescriptionTemp.Items.Add(ds5.Tables(0).Rows(i).Item("templates"))
            Next
            '------------- used to fill visit box ---------------------------
            Dim da6 As New SqlClient.SqlDataAdapter
            Dim ds6 As New DataSet
            da6 = New SqlClient.SqlDataAdapter("select DISTINCT Templates from visitTemplates", objsqlhelper.con)
            ds6.Clear()
            da6.Fill(ds6)
            cmbvisittemplate.Items.Clear()
            For i As Integer = 0 To ds6.Tables(0).Rows.Count - 1
                cmbvisittemplate.Items.Add(ds6.Tables(0).Rows(i).Item("templates"))
            Next
            da6.Dispose()
            ds6.Dispose()
            ' ds5 is cleared and reused for the investigation template names.
            da5 = New SqlClient.SqlDataAdapter("select DISTINCT tempname from templateinvestigation", objsqlhelper.con)
            ds5.Clear()
            da5.Fill(ds5)
            cmbtempinvest.Items.Clear()
            ' An empty entry goes first, ahead of the stored names, so a blank choice is on the
            ' list.
            cmbtempinvest.Items.Add("")
            For i As Integer = 0 To ds5.Tables(0).Rows.Count - 1
                cmbtempinvest.Items.Add(ds5.Tables(0).Rows(i).Item("tempname"))
            Next
            da5.Dispose()
            ds5.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub txtheight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtheight.DoubleClick
        Try
            ' frmvital is shown as a modal dialog, so the OPD form waits until it is closed.
            frmvital.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtweight_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtweight.DoubleClick

        Try
            ' Double-clicking weight opens the same modal dialog as height.
            frmvital.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Function BMI(ByVal height As Object, ByVal weight As Object)
        Try

            ' Both values go through ToString, so blank text skips the calculation. And evaluates
            ' both sides, and a Nothing argument throws into the empty Catch.
            If (Not (height.ToString() = "")) And (Not (weight.ToString() = "")) Then
                ' Weight is multiplied by 2.204 and height divided by 2.54, taking kilograms and
                ' centimetres to pounds and inches for the 703 formula. For example, 70 and 170
                ' give 154.28 lb and about 66.93 in.
                weight *= 2.204
                height /= 2.54

                ' Continuing the example, 154.28 / (66.93 × 66.93) × 703 is about 24.21, which
                ' rounds to 24.2.
                Dim bmiVal = weight / (height * height) * 703
                Dim bmiValRounded = Math.Round(bmiVal, 1)

                ' A negative result is shown as 0. NaN, which 0 divided by 0 gives, fails this
                ' test and is also shown as 0.
                If (bmiValRounded >= 0) Then
                    txtbmi.Text = bmiValRounded
                    BMI_Message(bmiValRounded)
                Else
                    txtbmi.Text = 0
                End If
                ' A zero height gives Infinity, which passes the test above and is written as
                ' text, so it is reset to 0 here.
                If (txtbmi.Text = "Infinity") Then
                    txtbmi.Text = 0
                End If
            End If
        Catch ex As Exception

        End Try
    End Function
    Sub BMI_Message(ByVal BMI_Value As Double)
        Try


            ' The value arrives rounded to one decimal and is never negative, so the gaps between
            ' ranges, such as 18.5 to 18.6, hold no value it can take.
            Select Case BMI_Value
                Case 0 To 18.5
                Case 18.6 To 24.9
                Case 25 To 29.9
                Case Is >= 30
            End Select
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
