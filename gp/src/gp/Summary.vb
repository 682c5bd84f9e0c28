' A reporting launcher form: the user picks a report kind in cmbtype ("Summary" or "Viewdetails")
' and a grouping in cmbsubtype, and the form shows the one filter group box that matches the
' grouping. Pressing Show opens the matching report form as an MDI child of MDIMain and copies
' this form's date pickers and combo texts into that form's labels and fields. On load, fillcmb
' fills the filter combo boxes from master tables through the form's one SqlHelper instance. When
' a single family or patient is chosen, btnshow looks up its id before opening the report. adddate
' writes a pair of date strings into row 1 of tempdate over the same helper's connection.
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Imports DundasWinChart
Imports Microsoft.Office.Interop
Imports system.io

Namespace gp
Public Class Summary
  ''' <summary>
  ''' Shared by every adapter in fillcmb and by adddate through its con property. The id lookups in
  ''' btnshow pass SqlHelper.strCon instead of this connection object.
  ''' </summary>
  Dim objshelper As  New SqlHelper
  ''' <summary>
  ''' After the form has closed, the instance is disposed, so showing Summary again needs a new
  ''' instance.
  ''' </summary>
  Private Sub Summary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    Me.Dispose()
  End Sub
  ''' <summary>
  ''' Escape closes the form the same way btnclose does. Other keys are left alone.
  ''' </summary>
  Private Sub Summary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    Try
      If e.KeyCode = Keys.Escape Then
        Me.Close()
      End If
    Catch ex As Exception
    End Try
  End Sub
  ''' <summary>
  ''' Load only fills the combo boxes. The empty Catch here catches nothing in practice, because
  ''' fillcmb reports its own errors in a message box.
  ''' </summary>
  Private Sub Summary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      Me.fillcmb()
     
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' Each branch sets all nine group boxes explicitly, so afterwards exactly one box, or none, is
  ''' visible, whatever was showing before. Subtype text that matches no branch leaves the boxes as
  ''' they were.
  ''' </summary>
  Private Sub cmbsubtype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbsubtype.SelectedIndexChanged
    Try
      ' With no type chosen, the subtype alone changes nothing. cmbtype_SelectedIndexChanged calls
      ' this handler again once a type is picked.
      If cmbtype.Text <> "" Then
        If cmbsubtype.Text = "Familywise" Then
          Me.grpfamily.Visible = True : Me.grppatient.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.grdday.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Patientwise" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = True : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Daywise" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.grdday.Visible = True : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Departmentwise" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grpdepart.Visible = True : Me.grpdoctor.Visible = False : Me.grdday.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Doctorwise" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = True : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Description" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.groupdescription.Visible = True
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "TotalReceived" Then
          ' Every filter box is hidden because btnshow opens todaycollection without passing any
          ' dates or names from this form.
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.grdday.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Referred" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False
          Me.grpdoctor.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = True : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "PaidUnpaid" Then
          ' Nothing is shown here either: for this subtype btnshow only sets whichrpt on
          ' Cash_Print.
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "NewFollowup" Then
          ' No filter box is shown, since NewFollowCollection is opened with no values from this
          ' form.
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.grdday.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Userwise" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = True : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Paymentmode" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = True
        ElseIf cmbsubtype.Text = "Monthwise" Then
          ' Monthwise and Yearwise open their receipt forms with no parameters, so all boxes stay
          ' hidden.
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False
        ElseIf cmbsubtype.Text = "Yearwise" Then
          Me.grpfamily.Visible = False : Me.grppatient.Visible = False : Me.grdday.Visible = False : Me.grpdepart.Visible = False : Me.grpdoctor.Visible = False : Me.groupdescription.Visible = False
          Me.GroupBoxReferred.Visible = False : Me.GroupBoxUser.Visible = False : Me.GroupBoxPaymentmode.Visible = False

        End If


      End If

    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Re-runs the visibility switch so the filter panel matches the type and subtype pair even when
  ''' the subtype was picked first. The called handler reads neither argument, so passing e as the
  ''' sender has no effect.
  ''' </summary>
  Private Sub cmbtype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtype.SelectedIndexChanged
    Try
      cmbsubtype_SelectedIndexChanged(e, e)
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' Each list gets an "All" entry first, then the names in query order. Any failure is shown in a
  ''' message box, and the lists not yet reached stay empty, without even "All".
  ''' </summary>
  Public Function fillcmb()
    ' The same adapter variable and DataSet are reused for every query. ds.Clear drops the
    ' previous rows but keeps the table, so each Fill lands in Tables(0) again. Columns from
    ' earlier queries stay on that table holding nulls, and each loop reads only the column its
    ' own query returned.
    Try

    
      Dim cmd As New SqlDataAdapter
      Dim ds As New DataSet
      ' id is selected but only name is copied into the list. btnshow looks the id up again by
      ' name when a family is chosen.
      cmd = New SqlDataAdapter("select id,name from familymast order by name", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      cmbfamilyname.Items.Clear()
      cmbfamilyname.Items.Add("All")
      Dim I As Integer
      ' The loop runs from 0 to Count-1. With zero rows it does not run at all, so the list holds
      ' only "All".
      For I = 0 To ds.Tables(0).Rows.Count - 1
        Me.cmbfamilyname.Items.Add(ds.Tables(0).Rows(I).Item("name"))
      Next
      ' The patient list is built the same way. Its names are later used in btnshow to look up
      ' patientmast.id.
      cmd = New SqlDataAdapter("Select id,patientname from patientmast order by patientname", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      cmbpatient.Items.Clear()
      cmbpatient.Items.Add("All")
      Dim J As Integer
      For J = 0 To ds.Tables(0).Rows.Count - 1
        cmbpatient.Items.Add(ds.Tables(0).Rows(J).Item("patientname"))
      Next
      ' These doctor rows feed two lists: cmbdoctor here, and ComboBoxDescriptionDoctor just below
      ' from the same rows without running the query again.
      cmd = New SqlDataAdapter("Select name from doctmast order by name", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      cmbdoctor.Items.Clear()
      cmbdoctor.Items.Add("All")
      Dim K As Integer
      For K = 0 To ds.Tables(0).Rows.Count - 1
        cmbdoctor.Items.Add(ds.Tables(0).Rows(K).Item("name"))
      Next
      ComboBoxDescriptionDoctor.Items.Clear()
      ComboBoxDescriptionDoctor.Items.Add("All")
      Dim doctor As Integer
      For doctor = 0 To ds.Tables(0).Rows.Count - 1
        ComboBoxDescriptionDoctor.Items.Add(ds.Tables(0).Rows(doctor).Item("name"))
      Next

      
      ' The same doctmast query is run again for cmbemp, so cmbemp and cmbdoctor list the same
      ' names in the same order. The Doctorwise reports read cmbemp.
      cmd = New SqlDataAdapter("Select name from doctmast order by name", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      cmbemp.Items.Clear()
      cmbemp.Items.Add("All")
      Dim L As Integer
      For L = 0 To ds.Tables(0).Rows.Count - 1
        cmbemp.Items.Add(ds.Tables(0).Rows(L).Item("name"))
      Next
      ' DISTINCT collapses doctors who share a department into one entry, so each department name
      ' appears once, sorted.
      cmd = New SqlDataAdapter("Select distinct department from doctmast order by department", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      cmbdepart.Items.Clear()
      cmbdepart.Items.Add("All")
      Dim M As Integer
      For M = 0 To ds.Tables(0).Rows.Count - 1
        cmbdepart.Items.Add(ds.Tables(0).Rows(M).Item("department"))
      Next
      ' Charge descriptions are listed once each. The Description reports receive the chosen text
      ' unchanged.
      cmd = New SqlDataAdapter("Select distinct Description from ChargesMast order by Description", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      cmbdescription.Items.Clear()
      cmbdescription.Items.Add("All")
      Dim N As Integer
      For N = 0 To ds.Tables(0).Rows.Count - 1
        cmbdescription.Items.Add(ds.Tables(0).Rows(N).Item("Description"))
      Next
      ' Referrer names are listed without duplicates. The Referred report gets the chosen name
      ' through lblreferred.
      cmd = New SqlDataAdapter("select distinct Name from refmast order by Name", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      cmbreferred.Items.Clear()
      cmbreferred.Items.Add("All")
      Dim O As Integer
      For O = 0 To ds.Tables(0).Rows.Count - 1
        cmbreferred.Items.Add(ds.Tables(0).Rows(O).Item("Name"))
      Next
      ' User names come from the permission table, deduplicated, and feed the Userwise reports.
      cmd = New SqlDataAdapter("select distinct username from UserPermissionMast order by username", objshelper.con)
      ds.Clear()
      cmd.Fill(ds)
      ComboBoxUser.Items.Clear()
      ComboBoxUser.Items.Add("All")
      Dim P As Integer
      For P = 0 To ds.Tables(0).Rows.Count - 1
        ComboBoxUser.Items.Add(ds.Tables(0).Rows(P).Item("username"))
      Next

      ' This runs only after all eight queries and nine lists are done. An exception skips
      ' straight to the message box.
      cmd.Dispose()
      ds.Dispose()
    Catch ex As Exception
      MessageBox.Show(ex.Message)

    End Try
  End Function
  ''' <summary>
  ''' Dispatches first on cmbtype, then on the exact cmbsubtype text. Each click builds a new report
  ''' form, so repeated clicks open several MDI children. Every opened form fills the MDI client
  ''' area through Dock Fill.
  ''' </summary>
  Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
    Try
      ' Besides the subtypes the visibility switch knows, this branch also handles "ReferredCOP",
      ' "Monthwisecollection" and "Yearwisecollection". None of them has a filter box.
      If cmbtype.Text = "Summary" Then
        If cmbsubtype.Text = "Familywise" Then
          Dim f As New FormFamilysummary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = dtpf1.Text
          f.lbldate2.Text = dtpf2.Text
          ' When the family text is "All", both branches produce "All" for the id and the name,
          ' whatever cmbdoctor holds. Only a specific family name reaches the id lookup.
          If cmbfamilyname.Text = "All" And cmbdoctor.Text = "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          ElseIf cmbfamilyname.Text = "All" And cmbdoctor.Text <> "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          Else
            ' Apostrophes are doubled so that a name such as A'B becomes 'A''B' and stays one
            ' string literal in the query. LabelFamilyID receives the id as text, and LabelFamily
            ' receives the display name.
            f.LabelFamilyID.Text = CStr(objshelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select id from familymast where name='" & Me.cmbfamilyname.Text.Replace("'", "''") & "'"))
            f.LabelFamily.Text = cmbfamilyname.Text
          End If
          f.Show()
        End If
        ' Works the same as the family case but looks up the id in patientmast by patientname. The
        ' id is written to LabelFamilyID on the patient form as well.
        If cmbsubtype.Text = "Patientwise" Then
          Dim f As New FormPatientAccountSummary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = dtpp1.Text
          f.lbldate2.Text = dtpp2.Text
          If cmbpatient.Text = "All" And cmbdoctor.Text = "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          ElseIf cmbpatient.Text = "All" And cmbdoctor.Text <> "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          Else
            f.LabelFamilyID.Text = CStr(objshelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select id from patientmast where patientname='" & Me.cmbpatient.Text.Replace("'", "''") & "'"))
            f.LabelFamily.Text = cmbpatient.Text
          End If
          f.Show()
        End If
        ' The day report takes only the two dates, from dtpd1 and dtpd2.
        If cmbsubtype.Text = "Daywise" Then
          Dim f As New FormDaywisesummary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = dtpd1.Text
          f.lbldate2.Text = dtpd2.Text
          f.Show()
        End If
        If cmbsubtype.Text = "Departmentwise" Then
          ' DateTimePicker4 supplies the start label and DateTimePicker3 the end label. The
          ' department text, possibly "All", goes to lbldept.
          Dim f As New opddepartment_summary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker4.Text
          f.lbldate2.Text = DateTimePicker3.Text
          f.lbldept.Text = cmbdepart.Text
          f.Show()
        End If
        If cmbsubtype.Text = "Doctorwise" Then
          ' Reads cmbemp rather than cmbdoctor. fillcmb fills both with the same doctor names.
          Dim f As New doctoropsummary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker2.Text
          f.lbldate2.Text = DateTimePicker1.Text
          f.lbldept.Text = cmbemp.Text
          f.Show()
        End If
        If cmbsubtype.Text = "Description" Then
          ' The description text is passed twice, in lbldept and in descriptiondata. The doctor
          ' filter comes from ComboBoxDescriptionDoctor, which starts with "All".
          Dim f As New descriptionsummary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker6.Text
          f.lbldate2.Text = DateTimePicker5.Text
          f.lbldept.Text = cmbdescription.Text
          f.doctor = ComboBoxDescriptionDoctor.Text
          f.descriptiondata = cmbdescription.Text
          f.Show()
        End If
        If cmbsubtype.Text = "Userwise" Then
          ' The same user name goes into both lbldept and the doctor field of the user summary
          ' form.
          Dim f As New FormUserwiseSummary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePickerUser1.Text
          f.lbldate2.Text = DateTimePickerUser2.Text
          f.lbldept.Text = ComboBoxUser.Text
          f.doctor = ComboBoxUser.Text
          f.Show()
        End If
        If cmbsubtype.Text = "Paymentmode" Then
          ' The payment mode text is passed as shown, both in lbldept and in the doctor field.
          Dim f As New FormPaymentmodeSummary
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker8.Text
          f.lbldate2.Text = DateTimePicker7.Text
          f.lbldept.Text = ComboBoxPaymentMode.Text
          f.doctor = ComboBoxPaymentMode.Text
          f.Show()
        End If

        ' The Total Received report is opened with no dates or filters from this form.
        If cmbsubtype.Text = "TotalReceived" Then
          Dim todaycollection_obj As New todaycollection
          todaycollection_obj.MdiParent = MDIMain
          todaycollection_obj.Dock = DockStyle.Fill
          todaycollection_obj.Show()
        End If
        If cmbsubtype.Text = "ReferredCOP" Then
          Dim f As New copsummary()
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "NewFollowup" Then
          Dim f As New NewFollowCollection
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "Referred" Then
          Dim opdreferredaccount As New opd_referred_account
          opdreferredaccount.MdiParent = MDIMain
          opdreferredaccount.Dock = DockStyle.Fill
          opdreferredaccount.lbldate1.Text = dtreferredfrom.Text
          opdreferredaccount.lbldate2.Text = dtreferredto.Text
          opdreferredaccount.lblreferred.Text = cmbreferred.Text
          opdreferredaccount.Show()
        End If
        If cmbsubtype.Text = "PaidUnpaid" Then
          ' Both report types open the same Cash_Print form with whichrpt set to "detail".
          Dim obj As New Cash_Print
          obj.MdiParent = MDIMain
          obj.Dock = DockStyle.Fill
          obj.whichrpt = "detail"
          obj.Show()
        End If
        ' The month, year and collection forms below take no values from this form.
        If cmbsubtype.Text = "Monthwise" Then
          Dim f As New FormMonthwiseReceipt
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "Yearwise" Then
          Dim f As New FormYearwiseReceipt
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "Monthwisecollection" Then
          Dim f As New FormMonthwiseCollection
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "Yearwisecollection" Then
          Dim f As New FormYearwisecollection
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If


      End If
      ' The first eleven subtypes form one ElseIf chain, and the rest are separate If blocks.
      ' Since the subtype texts all differ, at most one form opens per click.
      If cmbtype.Text = "Viewdetails" Then
        If cmbsubtype.Text = "Familywise" Then
          ' Mirrors the Familywise summary: same pickers and the same "All" and id-lookup rules,
          ' but it opens the detail form.
          Dim f As New FormFamilyDetails
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = dtpf1.Text
          f.lbldate2.Text = dtpf2.Text
          If cmbfamilyname.Text = "All" And cmbdoctor.Text = "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          ElseIf cmbfamilyname.Text = "All" And cmbdoctor.Text <> "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          Else

            ' This is the same quote-doubled lookup as in the summary branch, with the result
            ' placed in the detail form's LabelFamilyID.
            f.LabelFamilyID.Text = CStr(objshelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select id from familymast where name='" & Me.cmbfamilyname.Text.Replace("'", "''") & "'"))
            f.LabelFamily.Text = cmbfamilyname.Text
          End If
          f.Show()
        ElseIf cmbsubtype.Text = "Patientwise" Then
          ' Patient details follow the patient summary rules, including the patientmast id lookup
          ' for a named patient.
          Dim f As New FormPatientAccountDetails
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = dtpp1.Text
          f.lbldate2.Text = dtpp2.Text
          If cmbpatient.Text = "All" And cmbdoctor.Text = "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          ElseIf cmbpatient.Text = "All" And cmbdoctor.Text <> "All" Then
            f.LabelFamilyID.Text = "All"
            f.LabelFamily.Text = "All"
          Else
            f.LabelFamilyID.Text = CStr(objshelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select id from patientmast where patientname='" & Me.cmbpatient.Text.Replace("'", "''") & "'"))
            f.LabelFamily.Text = cmbpatient.Text
          End If
          f.Show()
        ElseIf cmbsubtype.Text = "Daywise" Then
          Dim f As New FormDaywisedetails
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = dtpd1.Text
          f.lbldate2.Text = dtpd2.Text
          f.Show()
        ElseIf cmbsubtype.Text = "Departmentwise" Then
          ' The same date pickers and department text as the department summary, passed to the
          ' detail form.
          Dim f As New deptopdsummary_detail
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker4.Text
          f.lbldate2.Text = DateTimePicker3.Text
          f.lbldept.Text = cmbdepart.Text
          f.Show()
        ElseIf cmbsubtype.Text = "Doctorwise" Then
          Dim f As New doctoropddetails
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker2.Text
          f.lbldate2.Text = DateTimePicker1.Text
          f.lbldept.Text = cmbemp.Text
          f.Show()
        ElseIf cmbsubtype.Text = "Description" Then
          ' Unlike the summary form, only lbldept carries the description here. The doctor filter
          ' still comes from ComboBoxDescriptionDoctor.
          Dim f As New descriptiondetail
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker6.Text
          f.lbldate2.Text = DateTimePicker5.Text
          f.lbldept.Text = cmbdescription.Text
          f.doctor = ComboBoxDescriptionDoctor.Text
          f.Show()
        ElseIf cmbsubtype.Text = "TotalReceived" Then
          Dim todaycollection_obj As New todaycollection
          todaycollection_obj.MdiParent = MDIMain
          todaycollection_obj.Dock = DockStyle.Fill
          todaycollection_obj.Show()
        ElseIf cmbsubtype.Text = "ReferredCOP" Then
          Dim f As New copsummary()
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        ElseIf cmbsubtype.Text = "NewFollowup" Then
          Dim f As New NewFollowCollection
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        ElseIf cmbsubtype.Text = "Userwise" Then
          ' The detail forms receive the user or mode text through uname, where the summary forms
          ' use the doctor field.
          Dim f As New FormUserwiseDetail
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePickerUser1.Text
          f.lbldate2.Text = DateTimePickerUser2.Text
          f.lbldept.Text = ComboBoxUser.Text
          f.uname = ComboBoxUser.Text
          f.Show()
        ElseIf cmbsubtype.Text = "Paymentmode" Then
          Dim f As New FormPaymentmodedetail
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.lbldate1.Text = DateTimePicker8.Text
          f.lbldate2.Text = DateTimePicker7.Text
          f.lbldept.Text = ComboBoxPaymentMode.Text
          f.uname = ComboBoxPaymentMode.Text
          f.Show()
        End If
        ' The referred account form is identical under both types: the dates from the referred
        ' pickers and the referrer name in lblreferred.
        If cmbsubtype.Text = "Referred" Then
          Dim opdreferredaccount As New opd_referred_account
          opdreferredaccount.MdiParent = MDIMain
          opdreferredaccount.Dock = DockStyle.Fill
          opdreferredaccount.lbldate1.Text = dtreferredfrom.Text
          opdreferredaccount.lbldate2.Text = dtreferredto.Text
          opdreferredaccount.lblreferred.Text = cmbreferred.Text
          opdreferredaccount.Show()
        End If
        If cmbsubtype.Text = "PaidUnpaid" Then
          Dim obj As New Cash_Print
          obj.MdiParent = MDIMain
          obj.Dock = DockStyle.Fill
          obj.whichrpt = "detail"
          obj.Show()
        End If
        If cmbsubtype.Text = "Monthwise" Then
          Dim f As New FormMonthwiseReceipt
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "Yearwise" Then
          Dim f As New FormYearwiseReceipt
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "Monthwisecollection" Then
          Dim f As New FormMonthwiseCollection
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
        If cmbsubtype.Text = "Yearwisecollection" Then
          Dim f As New FormYearwisecollection
          f.MdiParent = MDIMain
          f.Dock = DockStyle.Fill
          f.Show()
        End If
      End If


    Catch ex As Exception
      ' This handler and the one in fillcmb report errors. The others swallow exceptions
      ' silently.
      MessageBox.Show(ex.Message)
    End Try
  End Sub
  ''' <summary>
  ''' Returns True only when type and subtype are both non-empty and either the family text is
  ''' non-empty or the patient text is empty. Every other path reaches End Function without a
  ''' Return, which yields the Boolean default False. Example: type "Summary", subtype
  ''' "Patientwise", family "" and patient "X" gives False.
  ''' </summary>
  Public Function checkrequire() As Boolean
    If cmbtype.Text <> "" Then
      If cmbsubtype.Text <> "" Then
        If cmbfamilyname.Text <> "" Or cmbpatient.Text = "" Then
         
          Return True
        Else

        End If

      Else

      End If
    Else

    End If

  End Function
  ''' <summary>
  ''' The close button closes the form, which then triggers the disposal in FormClosed.
  ''' </summary>
  Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
    Try
      Me.Close()
    Catch ex As Exception
    End Try

  End Sub
  ''' <summary>
  ''' Overwrites date1 and date2 in the tempdate row with id 1. If that row does not exist, the
  ''' update changes nothing and raises no error. Any exception is swallowed, so a caller cannot
  ''' tell whether the write happened.
  ''' </summary>
  Public Function adddate(ByVal d1 As String, ByVal d2 As String)
    Try
      ' The shared connection is opened only when it is Closed and is left open afterwards, so
      ' later use of objshelper.con finds it ready.
      If objshelper.con.State = ConnectionState.Closed Then
        objshelper.con.Open()
      End If
      Dim cmd As New SqlCommand
      Dim str As String
      str = "update tempdate set date1=@date1,date2=@date2 where id=1"
      cmd = New SqlCommand(str, objshelper.con)
      ' A Nothing argument is sent as an empty string, so the parameter always has a value. The
      ' parameters carry the text as given, without any quote handling.
      cmd.Parameters.AddWithValue("@date1", If(d1, ""))
      cmd.Parameters.AddWithValue("@date2", If(d2, ""))
      cmd.ExecuteNonQuery()
    Catch ex As Exception

    End Try
  End Function


End Class
End Namespace
