' Patient registration form logic: starting a new registration, clearing the entry fields, loading
' lookup lists and the patient photo, and saving. The New button or the F1 key turns Timer1 on and
' calls NewPatient, which shows the next free ID (highest stored ID plus one) and resets the
' fields. Timer1 being on marks a new, unsaved registration. Save checks the user's permission and
' opens the shared connection. If Timer1 is on, it takes the ID again and turns the timer off. It
' then looks the ID up, inserting when no row exists and updating otherwise. Most routines swallow
' their errors silently; only the save path reports them.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Charts
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient.SqlDataAdapter
Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization.CharUnicodeInfo
Imports Microsoft.VisualBasic
Imports System.Security.AccessControl
Imports System.ServiceProcess
Namespace gp
Partial Public Class PatientReg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every open instance of this form sees the same value.
    ''' </summary>
    Public Shared CancelFlag As Boolean = False

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        Try
            ' Turns the timer on only when it is off, so a second New press does not restart it.
            If Timer1.Enabled = False Then
                Timer1.Enabled = True
            End If

            NewPatient()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PatientReg_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PatientReg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Key codes follow the Windows Keys values: F1 is new, F2 save, F3 edit and Escape
            ' close. The handlers are called directly, with the key event arguments passed as both
            ' sender and e.
            If e.KeyValue = 112 Then
                btnnew_Click(e, e) 'new
            ElseIf e.KeyValue = 113 Then
                btnsave_Click(e, e)
            ElseIf e.KeyValue = 114 Then
                btnedit_Click(e, e)
            ElseIf e.KeyValue = 27 Then
                btnclose_Click(e, e)
            End If

        Catch ex As Exception

        End Try

    End Sub

    Public Function Getid(ByVal sql As String) As Integer
        Dim maxid As String = String.Empty
        Dim IntCount As Integer
        Try

            ' The query is expected to return one value, such as the current highest ID.
            maxid = objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, sql)
            ' VB treats Nothing as equal to "", so an empty table gives ID 1. Example: a stored
            ' maximum of 41 gives 42.
            If maxid = "" Then
                IntCount = 1
            Else
                IntCount = CInt(maxid) + 1
            End If
            Return IntCount
        Catch exexp As Exception
            Throw
        End Try
    End Function
    ' Clearing Text Box

    Function clear()
        Try
            TextBoxNIB.Text = ""
            TextBoxMotherName.Text = ""
            ComboBoxMarital.Text = ""
            TextBoxMRN.Text = ""
            TextBoxCountryBirth.Text = ""

            TextBoxEMRGName.Text = ""
            TextBoxEMRGContactNo.Text = ""
            TextBoxEMRGRelation.Text = ""
            TextBoxReferenceNo.Text = ""
            TextBoxAadhar.Text = ""
            TextBoxRation.Text = ""

            cmbsmoke.Text = ""
            cmbalcohol.Text = ""
            cmbtobacco.Text = ""
            dtpregdt.Value = Now()
            patientphoto.Image = Nothing
            cmbfamilyname.Text = ""


            txtage.Text = ""
            txtaddress.Text = ""
            cmbfamilyname.Text = ""
            cmbbloodgroup.Text = ""
            cmbreferedby.Text = ""

            txtfamilyid.Text = ""
            CMBGENDER.Text = ""

            ' The birth date picker is disabled and its checkbox unchecked together, so the two
            ' start each registration in step.
            dtpbirthdt.Enabled = False
            ' Besides the controls, this also resets the form-level precount and editable values.
            precount = 0
            BIRTHDATECHK.CheckState = System.Windows.Forms.CheckState.Unchecked
            dtpbirthdt.Value = Now()


            editable = False
            cmbcitytownvillage.Text = ""
            txtarea.Text = ""
            cmbstate.Text = ""
            txtcontactno.Text = ""
            txtcountry.Text = ""
            txtpin.Text = ""
            txtemail.Text = ""
            txtdays.Text = ""
            txtmonth.Text = ""
            txtage.Text = ""
        Catch ex As Exception

        End Try
    End Function

    ' filling city and area and pincode once next new is clicked
    Function chknewadded()
        Try
            Dim myAdapter As New SqlDataAdapter
            Dim myDS As New DataSet
            Dim myAdapter1 As SqlDataAdapter
            Dim myDS1 As DataSet

            Dim intCount As Integer

            myAdapter = New SqlDataAdapter("Select area from viewarea", objsqlhelper.con)
            ' myDS is reused for both lookups. Clear empties its rows, so the second Fill refills
            ' Tables(0) rather than appending to the area rows.
            myDS.Clear()
            myAdapter.Fill(myDS)
            txtarea.AutoCompleteCustomSource.Clear()
            For intCount = 0 To myDS.Tables(0).Rows.Count - 1
                ' Areas and pins only feed the autocomplete sources, so typed values need not
                ' match an existing entry.
                txtarea.AutoCompleteCustomSource.Add(myDS.Tables(0).Rows(intCount).Item("area"))

            Next
            myAdapter = New SqlDataAdapter("Select pin from viewpin", objsqlhelper.con)
            myDS.Clear()
            myAdapter.Fill(myDS)
            txtpin.AutoCompleteCustomSource.Clear()
            For intCount = 0 To myDS.Tables(0).Rows.Count - 1
                ' Column lookup by name ignores case when the name is unambiguous, so "Pin" finds
                ' the pin column of viewpin.
                txtpin.AutoCompleteCustomSource.Add(myDS.Tables(0).Rows(intCount).Item("Pin"))

            Next

            myAdapter1 = New SqlDataAdapter
            myDS1 = New DataSet
            ' Cities go into the combo's item list, sorted by the query, not into an autocomplete
            ' source.
            myAdapter1 = New SqlDataAdapter("Select citytownvillage from viewcity order by citytownvillage", objsqlhelper.con)
            myDS1.Clear()
            myAdapter1.Fill(myDS1)
            cmbcitytownvillage.Items.Clear()
            Dim blcityval As Boolean = False

            For intCount = 0 To myDS1.Tables(0).Rows.Count - 1
                cmbcitytownvillage.Items.Add(myDS1.Tables(0).Rows(intCount).Item("citytownvillage").ToString())

            Next


        Catch ex As Exception

        End Try
    End Function

    Function getpicture()
        Try
            Try
                ' The file holds the photo folder as raw text. It is joined directly to the file
                ' name, so it must end with a path separator.
                If IO.File.Exists(Application.StartupPath & "\pimagepath.bin") Then
                    path = IO.File.ReadAllText(Application.StartupPath & "\pimagepath.bin")
                Else
                    path = Application.StartupPath & "\Temp\"
                End If

                Dim img As Image
                ' Example: with no path file and patient ID 42, this opens
                ' StartupPath\Temp\42.jpg. A missing file throws, and the photo is left unchanged.
                Using ms As IO.Stream = IO.File.OpenRead(path & txtpatientid.Text & ".jpg")
                    Using loaded As Image = Image.FromStream(ms)
                        ' Copying into a new Bitmap lets both the stream and the loaded image be
                        ' disposed. An image from Image.FromStream needs its stream to stay open.
                        img = New Bitmap(loaded)
                    End Using
                End Using
                patientphoto.Image = img

            Catch ex1 As Exception

            End Try
        Catch ex As Exception

        End Try

    End Function
    Public Sub NewPatient(Optional ByVal iscallsave As Boolean = False)
        Try
            objclscommonfun = New clscommonfun
            ' The form is passed to the shared helper before any field is reset.
            objclscommonfun.AddRecords(Me)
            ' The ID is only the next free number at this moment. Saving a new registration takes
            ' it again, then decides insert or update by looking it up.
            txtpatientid.Text = Getid("select max(id) from patientmast")
            txtpatientname.Text = ""
            ' Value, not Text: Mono's picker reads Text only in its display format, without the time.
            dtpregdt.Value = System.DateTime.Now
            dtpbirthdt.Value = System.DateTime.Now
            ' clear sets both pickers to Now again and empties every other field, so it must run
            ' after the ID is shown. It does not touch txtpatientid.
            clear()
            ' Empties the form-level dataset, not the local one used by chknewadded.
            myDS.Clear()
            txtpatientname.Focus()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnsave_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnsave.Click

        Try
            ' The permission is checked against the user name shown on the main MDI window.
            If Me.permissions.ChkUserPermissionSave(gp.MDIMain.lbluname.Text, _
                                               "PatientRegistration", _
                                               "True", "True") Then
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
                ' The timer runs only for a new registration; its next free ID is taken afresh here,
                ' so a patient saved meanwhile at another desk under the shown ID is not updated.
                If Timer1.Enabled Then txtpatientid.Text = Getid("select max(id) from patientmast")
                ' Once off, later saves from this form keep the shown ID. The row now exists, so
                ' they take the update path.
                Timer1.Enabled = False
                Dim myDS As New DataSet
                Dim myAdapter As New SqlDataAdapter
                myAdapter = New SqlDataAdapter("select ID from Patientmast where ID=@ID", objsqlhelper.con)
                ' CInt throws on an empty or non-numeric patient ID. The outer Catch reports
                ' that, and nothing is saved.
                myAdapter.SelectCommand.Parameters.Add("@ID", SqlDbType.Int).Value = CInt(txtpatientid.Text)
                myDS.Clear()
                myAdapter.Fill(myDS)
                Try
                    ' When checkvalidity fails, only the message is shown and nothing is written.
                    If objsqlhelper.checkvalidity = True Then
                        ' No row with this ID means a new registration, so it is inserted. An
                        ' existing row is updated in place.
                        If myDS.Tables(0).Rows.Count = 0 Then
                            SavePatient()

                        Else
                            updatepatientmast()
                        End If
                    Else
                        MsgBox("You have excessed the limit of demo version, Please register the software to continue further.")
                    End If
                Catch ex As Exception
                    ' Failures raised inside this inner block are shown here. Errors from the
                    ' permission check, connection or lookup are shown by the outer
                    ' Catch.
                    MessageBox.Show(ex.Message)
                End Try
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
End Namespace
