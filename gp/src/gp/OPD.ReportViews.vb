' Code behind the OPD form's print and report menus, patient photo handling, lookup lists and
' keyboard or menu shortcuts. Most print handlers find the doctor's id by the name in cmbdoctor.
' They then open frmprint as an MDI child and pass it the patient id, doctor id, visit number and
' a report key. The receipt handlers skip the doctor lookup and set frmprint.language to "AFTER"
' instead. The fill methods clear and reload combo items and autocomplete sources from the
' database, so they can be called again after master data changes. Several menu items call the
' form's existing click handlers rather than repeating their logic.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form


#Region "spl"
    ''' <summary>
    ''' Translates a special note into the language held in the setting table. Any of the four
    ''' language columns may match s, and the column for the configured language is returned. For
    ''' example, with the language set to Hindi, a note stored with spenglish "Rest" returns that
    ''' row's sphindi. If the language is none of the four values, or an exception occurs, Nothing
    ''' is returned.
    ''' </summary>
    Public Function conv_notes(ByVal s As String) As String

        Try
            Dim nt As String
            ' Doubles single quotes so the text stays inside the quoted SQL literals below; "it's"
            ' becomes "it''s".
            s = Replace(s, "'", "''")
            ' The setting is read again for each condition tested, so a Marathi or unrecognised
            ' language costs four reads before any note query runs.
            If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                nt = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select spgujarati from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                nt = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select sphindi from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                nt = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select spenglish from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                nt = objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select spmarathi from specialnotes where spenglish='" & s & "' or sphindi='" & s & "' or spgujarati='" & s & "' or spmarathi='" & s & "'")
            End If
            Return nt
        Catch ex As Exception
        End Try
    End Function
#End Region

#Region "Context Menu Items"
    ''' <summary>
    ''' Runs loadprintreportdata first, then resolves the doctor and opens frmprint with report key
    ''' "casea5". Failures, including an unknown doctor name, are shown in a message box.
    ''' </summary>
    Private Sub A5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ToolStripMenuItem.Click
        Try
            loadprintreportdata()
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim dt As DataSet = New DataSet
            ' The doctor is found by the display name typed or picked in cmbdoctor, not by a
            ' stored id.
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dt.Clear()
            da.Fill(dt)
            Dim docid As Integer
            ' If several doctors share the name, the first row is used. If none matches, Rows(0)
            ' throws and the Catch shows the message.
            docid = dt.Tables(0).Rows(0)("id")
            Dim obj As New frmprint

            ' frmprint opens inside MDIMain and fills it; Show returns at once, so this handler
            ' does not wait for printing.
            obj.MdiParent = gp.MDIMain
            obj.Dock = DockStyle.Fill
            obj.Label1.Text = txtpatientid.Text
            obj.lbldoctorid.Text = docid
            obj.visitid.Text = txtvisitno.Text
            ' The report key is the only thing that differs among the print handlers, and frmprint
            ' chooses its report from it.
            obj.reporttext.Text = "casea5"
            obj.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as A5ToolStripMenuItem_Click, with report key "pres".
    ''' </summary>
    Private Sub A4ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ToolStripMenuItem1.Click
        Try
            loadprintreportdata()
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim dt As DataSet = New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dt.Clear()
            da.Fill(dt)
            Dim docid As Integer
            docid = dt.Tables(0).Rows(0)("id")
            Dim obj As New frmprint

            obj.MdiParent = gp.MDIMain
            obj.Dock = DockStyle.Fill
            obj.Label1.Text = txtpatientid.Text
            obj.lbldoctorid.Text = docid
            obj.visitid.Text = txtvisitno.Text
            obj.reporttext.Text = "pres"
            obj.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub


    ''' <summary>
    ''' Same flow as A5ToolStripMenuItem_Click, with report key "presa5".
    ''' </summary>
    Private Sub A5ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ToolStripMenuItem1.Click
        Try
            loadprintreportdata()
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim dt As DataSet = New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dt.Clear()
            da.Fill(dt)
            Dim docid As Integer
            docid = dt.Tables(0).Rows(0)("id")
            Dim obj As New frmprint

            obj.MdiParent = gp.MDIMain
            obj.Dock = DockStyle.Fill
            obj.Label1.Text = txtpatientid.Text

            obj.lbldoctorid.Text = docid
            obj.visitid.Text = txtvisitno.Text
            obj.reporttext.Text = "presa5"
            obj.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Receipt print with key "rec": no doctor lookup and no loadprintreportdata call. Errors are
    ''' swallowed with no message.
    ''' </summary>
    Private Sub A4ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ToolStripMenuItem2.Click
        Try
            Dim obj As New frmprint
            obj.MdiParent = gp.MDIMain
            obj.Dock = DockStyle.Fill
            obj.Label1.Text = txtpatientid.Text
            obj.visitid.Text = txtvisitno.Text
            obj.reporttext.Text = "rec"
            obj.language = "AFTER"
            obj.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A5 receipt print with key "reca5", otherwise identical to A4ToolStripMenuItem2_Click.
    ''' </summary>
    Private Sub A5ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ToolStripMenuItem2.Click
        Try
            Dim obj As New frmprint
            obj.MdiParent = gp.MDIMain
            obj.Dock = DockStyle.Fill
            obj.Label1.Text = txtpatientid.Text
            obj.visitid.Text = txtvisitno.Text
            obj.reporttext.Text = "reca5"
            obj.language = "AFTER"
            obj.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Opens the summary dialog only when both the patient name and id are filled in. The values go
    ''' into summaryall's fields before ShowDialog so the dialog can read them when it loads.
    ''' </summary>
    Private Sub pboxsummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxsummary.Click
        Try
            If txtpatientname.Text <> "" Then
                If txtpatientid.Text <> "" Then
                    summaryall.sumpatientid = txtpatientid.Text
                    summaryall.sumpatientname = txtpatientname.Text
                    summaryall.ShowDialog()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Reloads the charge descriptions offered by NewColumn in the receipt grid. It clears the list
    ''' first so repeated calls do not duplicate items. The function sets no return value, so it
    ''' returns Nothing.
    ''' </summary>
    Public Function fillreceipt()
        Try
            Dim dareceipt As New SqlDataAdapter
            Dim dsreceipt As New DataSet

            dareceipt = New SqlDataAdapter("Select Description from ChargesMast", objsqlhelper.con)
            dsreceipt.Clear()
            dareceipt.Fill(dsreceipt)
            NewColumn.Items.Clear()
            Dim i As Integer
            For i = 0 To dsreceipt.Tables(0).Rows.Count - 1
                NewColumn.Items.Add(dsreceipt.Tables(0).Rows(i)("Description").ToString)
            Next
            ' Refreshes the cell being edited so an open editor picks up the rebuilt item list.
            dgvreceipt.RefreshEdit()
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Opens the camera dialog only for a patient already stored in patientmast. If no row matches,
    ''' Rows(0) throws and the user is asked to check that the patient is saved.
    ''' </summary>
    Private Sub btnphoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnphoto.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("Select id from patientmast where id=@id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
            ds.Clear()
            da.Fill(ds)
            ' The stored id is compared with the textbox text through late-bound conversion; a
            ' non-numeric id raises an exception and falls into the same message.
            If ds.Tables(0).Rows(0)("id") = txtpatientid.Text Then
                ' frmcamera receives 2 in LabelWhich and the patient id before it is shown
                ' modally.
                frmcamera.LabelWhich.Text = 2
                frmcamera.LabelPatientID.Text = Me.txtpatientid.Text
                frmcamera.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("Please check patient saved or not", MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the patient's photo from "&lt;folder&gt;&lt;patientid&gt;.jpg". The folder comes from
    ''' pimagepath.bin when that file exists, otherwise Temp under the startup folder. A missing or
    ''' unreadable file is ignored and leaves the current picture in place.
    ''' </summary>
    Public Function getpicture()
        Try
            Try

                Dim photoStream As Stream
                Dim photo As Image
                If System.IO.File.Exists(Application.StartupPath & "\pimagepath.bin") Then
                    ' The file's text is used as a raw prefix, so it must end with a backslash:
                    ' "C:\img\" plus "15" gives "C:\img\15.jpg".
                    path = System.IO.File.ReadAllText(Application.StartupPath & "\pimagepath.bin")
                Else
                    path = Application.StartupPath & "\Temp\"
                End If
                photoStream = System.IO.File.OpenRead(path & txtpatientid.Text & ".jpg")
                Using photoStream
                    Using img As Image = Image.FromStream(photoStream)
                        ' The image is copied into a new Bitmap because an Image from FromStream
                        ' needs its stream to stay open. The copy stays valid after both Using
                        ' blocks close the file, and the jpg is not left locked.
                        photo = New Bitmap(img)
                    End Using
                End Using
                patientphoto.Image = photo

            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Same existence check and camera dialog as btnphoto_Click.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("Select id from patientmast where id=@id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
            ds.Clear()
            da.Fill(ds)
            If ds.Tables(0).Rows(0)("id") = txtpatientid.Text Then
                frmcamera.LabelWhich.Text = 2
                frmcamera.LabelPatientID.Text = Me.txtpatientid.Text
                frmcamera.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox("Please check patient saved or not", MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmrefmaster modally with which set to "OPD"; PictureBox10 does the same.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Try
            frmrefmaster.which = "OPD"
            frmrefmaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Try
            frmrefmaster.which = "OPD"
            frmrefmaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Selects the tab before calling Focus, because a control on a hidden tab cannot take focus.
    ''' </summary>
    Private Sub VISITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VISITToolStripMenuItem.Click
        Try
            TabControl1.SelectTab(TabPage1)
            txtcomplaints.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches to the prescription tab and puts the cursor in the medicine name box.
    ''' </summary>
    Private Sub PRESCRIPTIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRESCRIPTIONToolStripMenuItem.Click
        Try
            TabControl1.SelectTab(TabPage2)
            cmbmedicinename.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches to TabPager and focuses GENERATEREC.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            TabControl1.SelectTab(TabPager)
            GENERATEREC.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' These menu items pass e as both arguments, so the called handlers get an EventArgs as sender
    ''' and must not rely on sender.
    ''' </summary>
    Private Sub SAVEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEToolStripMenuItem.Click
        Try
            pboxsave_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub NEWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEWToolStripMenuItem.Click
        Try
            pboxnewpatient_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EDITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITToolStripMenuItem.Click
        Try
            pboxedit_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DELETEToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEToolStripMenuItem1.Click
        Try
            pboxdelete_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OLDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OLDToolStripMenuItem.Click
        Try
            pboxoldpatient_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Try
            pboxprint_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PhotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotoToolStripMenuItem.Click
        Try
            btnphoto_Click(e, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads cmbfamilyname with family names in ascending order. It clears first, so calling it
    ''' again replaces the list rather than appending to it.
    ''' </summary>
    Public Function fillfamilycombo()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("select name from familymast order by name asc", objsqlhelper.con)
            ds.Clear()
            cmbfamilyname.Items.Clear()
            da.Fill(ds)
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbfamilyname.Items.Add(ds.Tables(0).Rows(i)("name"))
            Next
        Catch ex As Exception
        End Try
    End Function


    ''' <summary>
    ''' On each tick, refreshes the visit number, the next receipt number and the visit time. All
    ''' three steps share one Try, so a failure in an earlier step skips the later ones silently.
    ''' </summary>
    Private Sub timeroldpatient_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timeroldpatient.Tick

        Try
            Try
                txtvisitno.Text = Getid("select max(id) from VisitDetails")

                ' The next receipt number is the current maximum plus one: a highest receiptno of
                ' 120 shows 121.
                receiptno.Text = CInt(objsqlhelper.ExecuteScalarValue(gp.vellenix.Data.SqlHelper.strCon, "Select max(receiptno) from receiptdetails")) + 1
                ' Hour and minute are not zero-padded, so 9:05 appears as "9:5".
                TextVisitTime.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Try
            frmchargesmaster.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Investigation print with key "investa5". Unlike the case and prescription prints, it does
    ''' not call loadprintreportdata, and errors are swallowed silently.
    ''' </summary>
    Private Sub A5ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ToolStripMenuItem3.Click
        Try
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim dt As DataSet = New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dt.Clear()
            da.Fill(dt)
            Dim docid As Integer
            docid = dt.Tables(0).Rows(0)("id")
            Dim obj As New frmprint


            obj.MdiParent = gp.MDIMain
            obj.Dock = DockStyle.Fill
            obj.Label1.Text = txtpatientid.Text
            obj.lbldoctorid.Text = docid
            obj.visitid.Text = txtvisitno.Text
            obj.reporttext.Text = "investa5"
            obj.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as A5ToolStripMenuItem3_Click, with report key "invest".
    ''' </summary>
    Private Sub A4ToolStripMenuItem3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ToolStripMenuItem3.Click
        Try
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim dt As DataSet = New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            dt.Clear()
            da.Fill(dt)
            Dim docid As Integer
            docid = dt.Tables(0).Rows(0)("id")
            Dim obj As New frmprint

            obj.MdiParent = gp.MDIMain
            obj.Dock = DockStyle.Fill
            obj.Label1.Text = txtpatientid.Text
            obj.lbldoctorid.Text = docid
            obj.visitid.Text = txtvisitno.Text
            obj.reporttext.Text = "invest"
            obj.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the area and pin autocomplete sources, the city list, and the distinct visitat
    ''' values already recorded in visitdetails. Each target is cleared before it is filled, so the
    ''' method can be rerun after new entries are saved.
    ''' </summary>
    Public Function chknewadded()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet

            da = New SqlDataAdapter("Select area from viewarea", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            txtarea.AutoCompleteCustomSource.Clear()
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                txtarea.AutoCompleteCustomSource.Add(ds.Tables(0).Rows(i)("area"))
            Next
            '---------------------------------------------------------------------------
            da = New SqlDataAdapter("Select Pin from viewpin", objsqlhelper.con)
            ' ds is reused. Clear removes rows but keeps Tables(0), so each Fill adds its column
            ' to the same table, and the values must be read by column name as done here.
            ds.Clear()
            da.Fill(ds)
            txtpin.AutoCompleteCustomSource.Clear()
            Dim j As Integer
            For j = 0 To ds.Tables(0).Rows.Count - 1
                txtpin.AutoCompleteCustomSource.Add(ds.Tables(0).Rows(j)("Pin"))
            Next
            '-------------------------------------------------------------
            Dim da1 As New SqlDataAdapter
            Dim ds1 As New DataSet
            da1 = New SqlDataAdapter("Select citytownvillage from viewcity", objsqlhelper.con)
            ds1.Clear()
            da1.Fill(ds1)
            cmbcitytownvillage.Items.Clear()
            Dim Check As Boolean = False
            Dim k As Integer
            For k = 0 To ds1.Tables(0).Rows.Count - 1
                cmbcitytownvillage.Items.Add(ds1.Tables(0).Rows(k)("citytownvillage").ToString)
            Next
            '--------------------------------------------------------------------------------------
            da = New SqlDataAdapter("Select distinct visitat from visitdetails", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            cmbvisitat.Items.Clear()
            ' Reuses i from the area loop; it is reset by the For statement.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbvisitat.Items.Add(ds.Tables(0).Rows(i)("visitat").ToString)
            Next
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Deletes every PrescriptionTemplates row whose templates value equals the combo text. Nothing
    ''' runs unless the text is non-empty and the user answers Yes.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem2.Click
        Try
            If cmbprescriptionTemp.Text <> "" Then
                If MsgBox("Are you sure want to delete this template", MsgBoxStyle.YesNo, "Delete Template") = MsgBoxResult.Yes Then
                    Dim cmd As New SqlCommand
                    cmd.CommandType = CommandType.Text
                    cmd.CommandText = "delete from PrescriptionTemplates where templates=@template"
                    ' Text is used, so a name typed without picking an item is deleted as well.
                    cmd.Parameters.AddWithValue("@template", cmbprescriptionTemp.Text)
                    ' The command runs on the shared objsqlhelper.con without opening it here, so
                    ' that connection must already be open; otherwise ExecuteNonQuery throws and
                    ' the Catch ignores it.
                    cmd.Connection = objsqlhelper.con
                    cmd.ExecuteNonQuery()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
