' Code for the OPD form that manages procedure templates, lets the user pick a medicine when one
' name has several types, fills the prescription fields and quantity for the chosen medicine, and
' shows a patient's unpaid balance. Procedure templates live in proceduretemp, keyed by template
' name. cmbprocedure lists the names, picking one loads its detail, and the save button inserts a
' new template or, once confirmed, updates an existing one. When checkmultiplemedicine finds
' several rows for a medicine name it shows typelist, and a double-click or Enter there loads the
' chosen row. The ExecuteNonQuery calls need objsqlhelper.con to be open already, while adapter
' fills open and close a closed connection themselves.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Math
Imports WinMessage
Imports System.Drawing.Imaging
Imports System.ServiceProcess
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

#Region "Procedure fill"
    ''' <summary>
    ''' Rebuilds cmbprocedure from the distinct template names. It has no Try, so a database error
    ''' reaches the caller; the save handler shows it in a message box.
    ''' </summary>
    Function fillproceduretemplate()
        Dim da As New SqlDataAdapter
        Dim ds As New DataSet
        da = New SqlDataAdapter("Select distinct template from proceduretemp", objsqlhelper.con)
        ds.Clear()
        da.Fill(ds)
        cmbprocedure.Items.Clear()
        Dim i As Integer
        For i = 0 To ds.Tables(0).Rows.Count - 1
            cmbprocedure.Items.Add(ds.Tables(0).Rows(i)("template"))
        Next
    End Function
    Private Sub btnprocedure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprocedure.Click
        Try
            Dim cmd As New SqlCommand
            Dim cmdstr As String
            ' A blank template name does nothing and shows no message.
            If cmbprocedure.Text <> "" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                ds.Clear()
                da = New SqlDataAdapter("Select template from proceduretemp where template=@template", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@template", cmbprocedure.Text)
                da.Fill(ds)
                ' Checking for the name first means a save never adds a second row with a name
                ' that already exists. It either inserts the new name or offers to overwrite the
                ' stored detail.
                If ds.Tables(0).Rows.Count <= 0 Then
                    cmdstr = "Insert into proceduretemp ([template],[detail]) VALUES(@template,@detail)"
                    cmd = New SqlCommand(cmdstr, objsqlhelper.con)
                    cmd.Parameters.AddWithValue("@template", cmbprocedure.Text)
                    cmd.Parameters.AddWithValue("@detail", txtprocedure.Text)
                    cmd.ExecuteNonQuery()
                    MsgBox("Template saved successfully", MsgBoxStyle.Information, "Procedure")
                    fillproceduretemplate()
                Else
                    ' Answering No leaves the stored detail untouched and skips the list refresh.
                    If MsgBox("Template already exist. Do you want to update this data?", MsgBoxStyle.YesNo, "Procedure Template") = MsgBoxResult.Yes Then
                        cmdstr = "UPDATE [proceduretemp] SET [detail] = @detail WHERE template=@template"
                        cmd = New SqlCommand(cmdstr, objsqlhelper.con)
                        cmd.Parameters.AddWithValue("@detail", txtprocedure.Text)
                        cmd.Parameters.AddWithValue("@template", cmbprocedure.Text)
                        cmd.ExecuteNonQuery()
                        MsgBox("Template updated successfully", MsgBoxStyle.Information, "Procedure")
                        ' The list is reloaded after both insert and update, so the names stay in
                        ' step with the table.
                        fillproceduretemplate()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbprocedure_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbprocedure.SelectedIndexChanged
        Try
            Dim da As New SqlDataAdapter("select detail from proceduretemp where template=@template", objsqlhelper.con)
            Dim ds As New DataSet
            da.SelectCommand.Parameters.AddWithValue("@template", cmbprocedure.Text)
            da.Fill(ds)
            ' If no row matches the typed text, Rows(0) throws. A NULL detail cannot convert to
            ' String either. In both cases the empty Catch leaves txtprocedure as it was.
            txtprocedure.Text = ds.Tables(0).Rows(0)("detail")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmprint with "proc" as its report kind, along with the patient, visit and doctor id.
    ''' </summary>
    Private Sub ProcedureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProcedureToolStripMenuItem.Click
        Try
            Try

                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
                ds.Clear()
                da.Fill(ds)
                Dim doc As Integer
                ' Uses the first doctmast row whose name equals cmbdoctor's text. If no doctor
                ' matches, this throws and no print form opens.
                doc = ds.Tables(0).Rows(0)("id")
                Dim a As New frmprint
                a.MdiParent = MDIMain
                a.Dock = DockStyle.Fill
                a.Label1.Text = txtpatientid.Text
                a.lbldoctorid.Text = doc
                a.visitid.Text = txtvisitno.Text
                a.reporttext.Text = "proc"
                a.Show()
                ContextMenuStrip1.Close()
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TabPage3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage3.Paint
        Try
            Dim b As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The gradient's end colour is an ARGB integer read from the language column of
            ' setting row 2, and it is queried again on every repaint. If that read or conversion
            ' fails, the handler paints nothing.
            Using w As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(b, Color.Beige, Color.FromArgb(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0)), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(w, b)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Paints the same gradient as TabPage3 from the same setting row.
    ''' </summary>
    Private Sub TabPage4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage4.Paint
        Try
            Dim b As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            Using w As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(b, Color.Beige, Color.FromArgb(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0)), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(w, b)
            End Using
        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Fills cmbprocedurename with the procedure types already recorded in visitdetails. Errors are
    ''' swallowed, so a failed query leaves the list as it was.
    ''' </summary>
    Function fillprocedurename()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select distinct proceduretype from visitdetails", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbprocedurename.Items.Clear()
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Blank and NULL procedure types are left out of the list.
                If Not ds.Tables(0).Rows(i)("proceduretype") & "" = "" Then
                    cmbprocedurename.Items.Add(ds.Tables(0).Rows(i)("proceduretype"))
                End If
            Next
        Catch ex As Exception
        End Try
    End Function

#End Region

    Private Sub SUMMARYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SUMMARYToolStripMenuItem.Click
        Try
            ' Passes the event args as the sender too, reusing the summary picture box's click
            ' behaviour.
            pboxsummary_Click(e, e)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnsavevisittemp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavevisittemp.Click
        Try
            ' A blank template name is refused before savevisittemplates runs.
            If cmbvisittemplate.Text <> "" Then
                savevisittemplates()
            Else
                MsgBox("Template name can not left blank")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnunpaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnunpaid.Click
        Try
            ' The logged-in user name shown on MDIMain must have the "Paid Unpaid" permission.
            ' Only then does the patient check follow.
            If permissions.ChkUserPermission(MDIMain.lbluname.Text, "Paid Unpaid", "true") = True Then
                If txtpatientname.Text = "" Then
                    MsgBox("Please select patient first")
                Else
                    ' Opens the cash receipt form with the current patient's id and name filled
                    ' in.
                    Dim a As New Cashreceive
                    a.MdiParent = MDIMain
                    a.Dock = DockStyle.Fill
                    a.txtpid.Text = txtpatientid.Text
                    a.txtpname.Text = txtpatientname.Text
                    a.Show()
                End If
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when more than one medicinemast row has this name. In that case typelist
    ''' gets one entry per row's medicinetype, in query order, and is shown and focused so the user
    ''' can choose. With zero or one match it returns False and leaves typelist alone.
    ''' </summary>
    Function checkmultiplemedicine(ByVal s As String) As Boolean
        Dim da As New SqlDataAdapter
        Dim ds As New DataSet
        da = New SqlDataAdapter("Select * from medicinemast where name=@name", objsqlhelper.con)
        da.SelectCommand.Parameters.AddWithValue("@name", s)
        ds.Clear()
        da.Fill(ds)
        If ds.Tables(0).Rows.Count > 1 Then
            Dim i As Integer
            typelist.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                typelist.Items.Add(ds.Tables(0).Rows(i)("medicinetype"))
            Next
            typelist.Visible = True
            typelist.Focus()
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub typelist_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles typelist.DoubleClick
        Try
            Dim i, purchaseid As Integer
            Dim j As Integer = 0
            ' Each grid row with the same medicine name asks again, so j ends up holding the
            ' answer to the last prompt. For example, with two matching rows, answering No and
            ' then Yes leaves j = 0 and the medicine is added.
            For i = 0 To dgvprescription.Rows.Count - 1
                If cmbmedicinename.Text = dgvprescription.Rows(i).Cells("medicinename").Value Then
                    If MsgBox("Medicine already Exist are you want to add this medicine another time", MsgBoxStyle.YesNo, "OPD") = MsgBoxResult.Yes Then
                        j = 0
                    Else
                        j = 1
                    End If
                End If
            Next

            If Not j = 1 Then
                Dim cmd As New SqlCommand
                cmd = New SqlCommand("Select * from medicinemast where name=@name and medicinetype=@type", objsqlhelper.con)
                cmd.Parameters.AddWithValue("@name", cmbmedicinename.Text)
                ' If no type is selected, SelectedItem is Nothing and ToString throws. The outer
                ' Catch then ends the handler silently.
                cmd.Parameters.AddWithValue("@type", typelist.SelectedItem.ToString())
                ' myDA and myDS are form-level, so this refills the shared medicinemast table in
                ' place of whatever it held.
                myDA = New SqlDataAdapter(cmd)
                myDS.Tables("medicinemast").Clear()
                myDA.Fill(myDS.Tables("medicinemast"))

                ' True when at least one row matched the name and type. Only the first row is
                ' used.
                If myDS.Tables("medicinemast").Rows.Count - 1 >= 0 Then

                    cmbmedicinename.Text = myDS.Tables("medicinemast").Rows(0).Item("name")
                    Cmbpresctype.Text = myDS.Tables("medicinemast").Rows(0).Item("Medicinetype")
                    labelpresdrug.Text = myDS.Tables("medicinemast").Rows(0).Item("drug")
                    cmbcurrentdose.Text = myDS.Tables("medicinemast").Rows(0).Item("dosage")
                    txtcurrentday.Text = myDS.Tables("medicinemast").Rows(0).Item("duration")
                    cmbcurrentdosageremark.Text = conv_dosageremark(myDS.Tables("medicinemast").Rows(0).Item("Dosageremarks"))


                    cmbpresnotes.Text = conv_notes(myDS.Tables("medicinemast").Rows(0).Item("Notes"))
                    LabelpresIE.Text = myDS.Tables("medicinemast").Rows(0).Item("InternalExternal")
                    labelpresmid.Text = myDS.Tables("medicinemast").Rows(0).Item("ID")
                    ' Total quantity is 1 when the dosage remark is flagged "isone". Otherwise it
                    ' is the remark's per-day VALUE times the days. For example, VALUE 3 over 5
                    ' days gives 15. If no dosage remark row matches, the lookup throws and
                    ' txttotalmenual keeps its old value.
                    Try
                        Dim str As String = cmbcurrentdosageremark.Text
                        If getdosageremarkvalue("isone", str) = "true" Then
                            txttotalmenual.Text = 1
                        Else
                            txttotalmenual.Text = getdosageremarkvalue("VALUE", str) * Val(txtcurrentday.Text)
                        End If
                    Catch ex As Exception
                    End Try
                    Dim purchaserate As Double
                    Dim medmrp As Double
                    Dim menualprofit As Double
                    Try
                        Dim da As New SqlDataAdapter
                        Dim ds As New DataSet

                        ' Finds the latest purchase of this medicine and type as the highest
                        ' medpurchaseid. With no purchases, max returns NULL, the Integer
                        ' conversion throws, and the whole pricing step is skipped.
                        da = New SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medicinename=@name and type=@type", objsqlhelper.con)
                        da.SelectCommand.Parameters.AddWithValue("@name", myDS.Tables("medicinemast").Rows(0).Item("name"))
                        da.SelectCommand.Parameters.AddWithValue("@type", myDS.Tables("medicinemast").Rows(0).Item("Medicinetype"))
                        ds.Clear()
                        da.Fill(ds)
                        purchaseid = ds.Tables(0).Rows(0)("medpurchaseid")

                        da = New SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & purchaseid, objsqlhelper.con)
                        ds.Clear()
                        da.Fill(ds)
                        medmrp = ds.Tables(0).Rows(0)("medmrp")
                        purchaserate = ds.Tables(0).Rows(0)("purchaserate")
                        ' Rates are scaled by the total quantity. With MRP 10, purchase rate 6 and
                        ' quantity 15, medmrp becomes 150, purchaserate 90 and menualprofit 60.
                        medmrp = medmrp * txttotalmenual.Text
                        purchaserate = purchaserate * txttotalmenual.Text
                        menualprofit = medmrp - purchaserate
                        ds.Dispose()
                        da.Dispose()
                    Catch ex As Exception
                    End Try
                    ' precount goes up once for each medicine loaded through this list. Focus then
                    ' moves to btnenter so the entry can be confirmed.
                    precount = precount + 1
                    j = 0
                    typelist.Visible = False
                    btnenter.Focus()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns the named column from the first dosageremark row matching the current dose and type.
    ''' The remark may match any of the four language columns. The column name is placed directly
    ''' into the SQL, and the callers here pass "isone" and "VALUE". If no row matches, Rows(0)
    ''' throws to the caller.
    ''' </summary>
    Private Function getdosageremarkvalue(ByVal column As String, ByVal remark As String) As Object
        Dim da As New SqlDataAdapter("Select " & column & " from dosageremark where DOSE=@dose and type=@type and (english=@remark or hindi=@remark or gujarati=@remark or marathi=@remark)", objsqlhelper.con)
        Dim ds As New DataSet
        da.SelectCommand.Parameters.AddWithValue("@dose", cmbcurrentdose.Text)
        da.SelectCommand.Parameters.AddWithValue("@type", Cmbpresctype.Text)
        da.SelectCommand.Parameters.AddWithValue("@remark", remark)
        da.Fill(ds)
        Return ds.Tables(0).Rows(0)(column)
    End Function
    Private Sub typelist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles typelist.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then

                ' Enter follows the same path as a double-click on the type list.
                typelist_DoubleClick(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Widens the drop-down to fit the widest item text and never narrows it. For example, a
    ''' DropDownWidth of 120 with one item measuring 180 becomes 180.
    ''' </summary>
    Private Sub cmbvisittemplate_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbvisittemplate.DropDown
        Try
            Dim d As ComboBox = CType(sender, ComboBox)
            Dim intNewWidth As Integer = d.DropDownWidth
            Using objGraphics As System.Drawing.Graphics = d.CreateGraphics
            Dim objFont As System.Drawing.Font = d.Font
            Dim intItemWidth As Integer
            Dim strText As String
            For Each strText In DirectCast(sender, ComboBox).Items
                intItemWidth = CInt(objGraphics.MeasureString(strText, objFont).Width)
                If intNewWidth < intItemWidth Then
                    intNewWidth = intItemWidth
                End If
            Next
            End Using
            d.DropDownWidth = intNewWidth
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmbvisittemplate_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbvisittemplate.SelectedIndexChanged
        Try
            ' Loads the selected visit template's data into the form. Any error is ignored.
            Loadvisittemplatedata(sender)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Opens the BMI graph for the current patient only when a patient name is filled in.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Try
            If txtpatientname.Text <> "" Then
                Dim adinfo As New BMI_Graph
                adinfo.MdiParent = MDIMain
                adinfo.Dock = DockStyle.Fill
                adinfo.pid = txtpatientid.Text
                adinfo.pname = txtpatientname.Text
                adinfo.StartPosition = FormStartPosition.CenterScreen
                adinfo.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Has the same body as the Click handler above, opening BMI_Graph with the current patient's
    ''' id and name.
    ''' </summary>
    Private Sub PictureBox12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseClick
        Try
            If txtpatientname.Text <> "" Then
                Dim adinfo As New BMI_Graph
                adinfo.MdiParent = MDIMain
                adinfo.Dock = DockStyle.Fill
                adinfo.pid = txtpatientid.Text
                adinfo.pname = txtpatientname.Text
                adinfo.StartPosition = FormStartPosition.CenterScreen
                adinfo.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Function viewunpaid()
        Try

            Dim cmd = New SqlCommand
            Dim cmdStr As String

            ' Empties the working table before rebuilding it, so rows from a previous patient are
            ' not counted again.
            cmdStr = "delete from temppaidunpaid where id > 0"
            cmd = New SqlCommand(cmdStr, objsqlhelper.con)
            cmd.ExecuteNonQuery()
            myDS.Clear()

            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            Dim j As Integer
            Dim k As Integer
            Dim unpaidamount As Integer


            ' DISTINCT merges receipts whose paid, unpaid, patient id and receipt number are all
            ' identical into one row.
            da = New SqlDataAdapter("select distinct paid,unpaid,patientid,receiptno from patientreceipt where patientid=@pid", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pid", txtpatientid.Text)
            ds.Clear()
            da.Fill(ds)
            Try
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    ' Values are placed straight into the SQL text. An insert error ends this
                    ' loop, and the rows already inserted stay.
                    cmdStr = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(" & ds.Tables(0).Rows(i)("paid") & "," & ds.Tables(0).Rows(i)("unpaid") & "," & ds.Tables(0).Rows(i)("patientid") & ")"
                    cmd = New SqlCommand(cmdStr, objsqlhelper.con)
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception
            End Try

            ' Adds per-patient paid and unpaid sums from paidunpaid for every patient, not just
            ' the current one.
            da = New SqlDataAdapter("select sum(paid) as paid, sum(unpaid) as unpaid, pid from paidunpaid group by pid", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            Try
                For j = 0 To ds.Tables(0).Rows.Count - 1

                    cmdStr = "INSERT INTO temppaidunpaid([paid],[unpaid],[pid])VALUES(" & ds.Tables(0).Rows(j)("paid") & "," & ds.Tables(0).Rows(j)("unpaid") & "," & ds.Tables(0).Rows(j)("pid") & ")"
                    cmd = New SqlCommand(cmdStr, objsqlhelper.con)
                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception
            End Try

            unpaidamount = 0

            da = New SqlDataAdapter("select distinct paid,unpaid,patientid,receiptno from patientreceipt where patientid=@pid", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pid", txtpatientid.Text)
            ds.Clear()
            da.Fill(ds)
            For k = 0 To ds.Tables(0).Rows.Count - 1
                ' CInt rounds each unpaid amount to a whole number before adding. For example,
                ' receipts of 120 and 80 give 200.
                unpaidamount = CInt(ds.Tables(0).Rows(k)("unpaid")) + unpaidamount
            Next

            da = New SqlDataAdapter("SELECT sum(unpaid) as unpaid from paidunpaid where pid=@pid", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pid", txtpatientid.Text)
            ds.Clear()
            da.Fill(ds)
            ' If paidunpaid has no rows for this patient, sum returns NULL, which counts as 0.
            Dim unpaidtmp As Integer = Val(ds.Tables(0).Rows(0)("unpaid") & "")

            ' Combines receipt dues with the paidunpaid total. For example, 200 plus -50 gives
            ' 150.
            Dim totalu As Integer = unpaidamount + unpaidtmp

            ' Positive and negative totals both show the label; only zero hides it.
            If totalu > 0 Then
                unpaidamnt.Text = "Unpaid amount :  " & totalu
                unpaidamnt.Visible = True
            ElseIf totalu = 0 Then
                unpaidamnt.Visible = False
            ElseIf totalu < 0 Then
                unpaidamnt.Text = "Unpaid amount :  " & totalu
                unpaidamnt.Visible = True
            End If

        Catch ex As Exception
        End Try
    End Function

    Private Sub Button4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Multiplies the height text by 30, so 5.5 becomes 165. Non-numeric text throws, and
            ' the Catch leaves the text unchanged.
            txtheight.Text = txtheight.Text * 30

        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
