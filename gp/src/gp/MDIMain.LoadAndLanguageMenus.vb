' Handles the main MDI window's menu clicks, startup, shutdown, keyboard shortcuts and clock, and
' keeps the language stored in the setting table in step with the tick images on the language menu
' items. Most menu handlers open a dialog or child form only when permissions.ChkUserPermission
' passes for the name shown in lbluname and a section name, and show an administrator message
' otherwise. Child forms go through Menucick, which hands them to openform. Load opens
' objhelper.con, and checktick and the language handlers then run their queries on that shared
' connection. Closing asks for confirmation and runs a backup. Nearly every handler catches and
' discards exceptions, so a failure ends the handler with no message.
Imports System.Data.SqlClient
Imports WinMessage
Namespace gp
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the shared frmmedicinemaster modally, gated on the "Master" section. The language
    ''' handlers below also reload this same form object.
    ''' </summary>
    Private Sub MedicineMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicineMasterToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") Then
                frmmedicinemaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Has no permission check: every click builds a new frmQtyMaster and sends it through
    ''' Menucick.
    ''' </summary>
    Private Sub MedicineQtyMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicineQtyMasterToolStripMenuItem.Click
        objfrm = New frmQtyMaster
        Menucick(objfrm)
    End Sub
    ''' <summary>
    ''' Passes the form to openform. Clearing the parameter in Finally only drops this method's own
    ''' ByVal copy of the reference, so the caller's objfrm still points at the form.
    ''' </summary>
    Public Sub Menucick(ByVal objfrmhcildcall As Form)
        Try


            openform(objfrmhcildcall)
        Catch ex As Exception
        Finally
            objfrmhcildcall = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Like the quantity master, change password opens without a permission check.
    ''' </summary>
    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        objfrm = New ChangePassword
        Menucick(objfrm)
    End Sub

    Private Sub VaccineMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaccineMasterToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") Then
                frmvaccinemaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The shared connection is disposed before the backup dialog opens. The language handlers and
    ''' the closing backup later use that same objhelper.con.
    ''' </summary>
    Private Sub DataBackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataBackupToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Utility", "true") Then
                objhelper.con.Dispose()
                frmbackupandrecovery.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Gated on the "OPD" section. Each permitted click creates a fresh OPD instance rather than
    ''' reusing an open one.
    ''' </summary>
    Private Sub OPDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "OPD", "true") Then
                objfrm = New OPD
                Menucick(objfrm)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try


    End Sub

    Private Sub MDIMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Escape, the Close menu item and Application.Exit all reach this handler, so each exit path
    ''' gets this Yes/No prompt.
    ''' </summary>
    Private Sub MDIMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim opt As Object = MsgBox("Are you sure want to exit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Quit")
            ' A YesNo box returns only Yes or No, so exactly one of the two branches runs. If the
            ' file read or the backup throws on Yes, the catch skips the Cancel assignment, and
            ' Cancel keeps its default of False, so the form still closes.
            If opt = vbYes Then
                NotifyIcon1.Dispose()

                ' The entire text of databack.bak in the startup folder, including any trailing
                ' newline, is passed to backupdbgen as the backup file name.
                Dim fn As String = IO.File.ReadAllText(Application.StartupPath & "\databack.bak")
                frmbackupandrecovery.backupdbgen(fn, objhelper.con)

                e.Cancel = (False)
            End If
            If opt = vbNo Then
                e.Cancel = (True)
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub MDIMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Dim ICode As Integer
            ICode = 0
            ' ICode is set to 0 just above, so this case is always taken, and Escape always calls
            ' Close, which leads to the FormClosing prompt.
            Select Case ICode
                Case Is = 0
                    If e.KeyCode = Keys.Escape Then
                        Me.Close()
                    End If
            End Select
            ' The comparison binds before And, so this reads as Shift held and the key being F10,
            ' which together open the Utility dialog.
            If e.Shift And e.KeyCode = Keys.F10 Then
                Utility.ShowDialog()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub MDIMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    Private Sub CertificatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CertificatesToolStripMenuItem.Click

    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Application.Exit raises FormClosing on open forms, so MDIMain_FormClosing's own prompt
        ' and backup follow a Yes here.
        If ClsWinMessage.ShowWinMessage("Are you sure want to exit", "OPD+", MessageBoxIcon.Information, MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Application.Exit()
        Else
            Me.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The order matters: checkuser runs before the connection is opened, and objhelper.con must be
    ''' open before checktick and the doctmast query use it.
    ''' </summary>
    Private Sub MDIMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Size = New Size(My.Computer.Screen.WorkingArea.Width, My.Computer.Screen.WorkingArea.Height)
            NotifyIcon1.ShowBalloonTip(10)
            checkuser()
            ' Set after the window is resized to the screen working area, so the menu strip spans
            ' the new width.
            Me.MenuStrip.Width = Me.Width
            objhelper.con.Open()
            Call checktick()
            Call changeclr()



            'check doctor master
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            adp = New SqlDataAdapter("SELECT * from doctmast", objhelper.con)
            ds.Clear()
            adp.Fill(ds)
            ' An empty doctmast table triggers a message and a modal doctor master dialog before
            ' startup finishes. Any rows at all skip this.
            If ds.Tables(0).Rows.Count > 0 Then

            Else
                MessageBox.Show("Please enter doctor master data")
                frmdoctormaster.ShowDialog()
            End If
            adp.Dispose()
            ds.Dispose()

        Catch ex As Exception


        End Try


    End Sub

    ''' <summary>
    ''' Writes the local time using the current culture's default date-time format on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ToolStriptime.Text = My.Computer.Clock.LocalTime.ToString
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order of steps: tag the active OPD child with the language, update row id=1 of setting,
    ''' confirm, move the tick to Hindi, then reload the lists that depend on the language. Without
    ''' the update, checktick would restore the old tick on the next load.
    ''' </summary>
    Private Sub HindiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HindiToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Utility", "true") Then
                Dim Com As New SqlCommand

                ' The open OPD form, if it is the active MDI child, takes the new language. The
                ' database update below runs whichever child is active.
                If TypeOf Me.ActiveMdiChild Is OPD Then CType(Me.ActiveMdiChild, OPD).whichlauguage = "Hindi"
                Dim strinsert As String
                strinsert = "update setting set language='Hindi' where id=1"
                Com = New SqlCommand(strinsert, objhelper.con)
                Com.ExecuteNonQuery()
                ClsWinMessage.ShowWinMessage("Default Language Hindi Selected", "Language", MessageBoxIcon.Information, MessageBoxButtons.OK)

                GujaratiToolStripMenuItem.Image = Nothing
                HindiToolStripMenuItem.Image = My.Resources.tickmark
                EnglishToolStripMenuItem.Image = Nothing
                MarathiToolStripMenuItem.Image = Nothing

                ' Each refresh runs only when the active MDI child is an OPD form. Other open OPD
                ' windows that are not active are left unchanged.
                If TypeOf Me.ActiveMdiChild Is OPD Then
                CType(Me.ActiveMdiChild, OPD).dgvprescription.RefreshEdit()
                CType(Me.ActiveMdiChild, OPD).autocompletespecialnotes()
                CType(Me.ActiveMdiChild, OPD).getdosageremarks2()
                CType(Me.ActiveMdiChild, OPD).filldosageremark2()
                CType(Me.ActiveMdiChild, OPD).getnotes()
                ' The special-note text is passed through Frmserarchpatient.SPNOTE and written
                ' back into the same box.
                CType(Me.ActiveMdiChild, OPD).TextBox22.Text = Frmserarchpatient.SPNOTE(CType(Me.ActiveMdiChild, OPD).TextBox22.Text)
                End If
                ' frmmedicinemaster is reloaded and its three combo boxes are cleared whether or
                ' not it is showing, so stale entries in the old language are not kept.
                frmmedicinemaster.getdosageremarks()
                frmmedicinemaster.getnotes()
                frmmedicinemaster.cmbdosage.Text = ""
                frmmedicinemaster.cmbdosageremarks.Text = ""
                frmmedicinemaster.cmbnotes.Text = ""

            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as the Hindi handler, except that the ticks move before the
    ''' confirmation message is shown.
    ''' </summary>
    Private Sub GujaratiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GujaratiToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Utility", "true") Then
                Dim Com As New SqlCommand

                If TypeOf Me.ActiveMdiChild Is OPD Then CType(Me.ActiveMdiChild, OPD).whichlauguage = "Gujarati"
                Dim strinsert As String
                strinsert = "update setting set language='Gujarati' where id=1"
                Com = New SqlCommand(strinsert, objhelper.con)
                Com.ExecuteNonQuery()
                GujaratiToolStripMenuItem.Image = My.Resources.tickmark
                HindiToolStripMenuItem.Image = Nothing
                EnglishToolStripMenuItem.Image = Nothing
                MarathiToolStripMenuItem.Image = Nothing
                ClsWinMessage.ShowWinMessage("Default Language Gujarati Selected", "Language", MessageBoxIcon.Information, MessageBoxButtons.OK)

                If TypeOf Me.ActiveMdiChild Is OPD Then
                CType(Me.ActiveMdiChild, OPD).dgvprescription.RefreshEdit()
                CType(Me.ActiveMdiChild, OPD).autocompletespecialnotes()
                CType(Me.ActiveMdiChild, OPD).getdosageremarks2()
                CType(Me.ActiveMdiChild, OPD).filldosageremark2()
                CType(Me.ActiveMdiChild, OPD).getnotes()
                CType(Me.ActiveMdiChild, OPD).TextBox22.Text = Frmserarchpatient.SPNOTE(CType(Me.ActiveMdiChild, OPD).TextBox22.Text)
                End If
                frmmedicinemaster.getdosageremarks()
                frmmedicinemaster.getnotes()
                frmmedicinemaster.cmbdosage.Text = ""
                frmmedicinemaster.cmbdosageremarks.Text = ""
                frmmedicinemaster.cmbnotes.Text = ""
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps and order as the Hindi handler, with English as the stored value.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Utility", "true") Then
                Dim Com As New SqlCommand

                If TypeOf Me.ActiveMdiChild Is OPD Then CType(Me.ActiveMdiChild, OPD).whichlauguage = "English"
                Dim strinsert As String
                strinsert = "update setting set language='English' where id=1"
                Com = New SqlCommand(strinsert, objhelper.con)
                Com.ExecuteNonQuery()
                ClsWinMessage.ShowWinMessage("Default Language English Selected", "Language", MessageBoxIcon.Information, MessageBoxButtons.OK)

                GujaratiToolStripMenuItem.Image = Nothing
                HindiToolStripMenuItem.Image = Nothing
                EnglishToolStripMenuItem.Image = My.Resources.tickmark
                MarathiToolStripMenuItem.Image = Nothing

                If TypeOf Me.ActiveMdiChild Is OPD Then
                CType(Me.ActiveMdiChild, OPD).dgvprescription.RefreshEdit()
                CType(Me.ActiveMdiChild, OPD).autocompletespecialnotes()
                CType(Me.ActiveMdiChild, OPD).getdosageremarks2()
                CType(Me.ActiveMdiChild, OPD).filldosageremark2()
                CType(Me.ActiveMdiChild, OPD).getnotes()
                CType(Me.ActiveMdiChild, OPD).TextBox22.Text = Frmserarchpatient.SPNOTE(CType(Me.ActiveMdiChild, OPD).TextBox22.Text)
                End If
                frmmedicinemaster.getdosageremarks()
                frmmedicinemaster.getnotes()
                frmmedicinemaster.cmbdosage.Text = ""
                frmmedicinemaster.cmbdosageremarks.Text = ""
                frmmedicinemaster.cmbnotes.Text = ""
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Declared as a Function with no return type and no Return, so it yields Nothing. Load calls
    ''' it only for its effect on the menu images. Depending on the stored value, one call runs the
    ''' same query up to four times.
    ''' </summary>
    Private Function checktick()
        Try
            ' Each branch runs its query again. A stored value other than these four leaves every
            ' tick as the designer set it.
            If objhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                GujaratiToolStripMenuItem.Image = Nothing
                HindiToolStripMenuItem.Image = Nothing
                EnglishToolStripMenuItem.Image = My.Resources.tickmark
                MarathiToolStripMenuItem.Image = Nothing
            ElseIf objhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                GujaratiToolStripMenuItem.Image = My.Resources.tickmark
                HindiToolStripMenuItem.Image = Nothing
                EnglishToolStripMenuItem.Image = Nothing
                MarathiToolStripMenuItem.Image = Nothing
            ElseIf objhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                GujaratiToolStripMenuItem.Image = Nothing
                HindiToolStripMenuItem.Image = My.Resources.tickmark
                EnglishToolStripMenuItem.Image = Nothing
                MarathiToolStripMenuItem.Image = Nothing
            ElseIf objhelper.getdata("select * from setting", "language", 0, 0) = "Marathi" Then
                GujaratiToolStripMenuItem.Image = Nothing
                HindiToolStripMenuItem.Image = Nothing
                EnglishToolStripMenuItem.Image = Nothing
                MarathiToolStripMenuItem.Image = My.Resources.tickmark
            End If

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Maximizes the MDI window, then reuses the OPD handler, passing e as both sender and args.
    ''' That handler ignores both and runs the "OPD" permission check a second time.
    ''' </summary>
    Public Sub OPDToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles OPDToolStripMenuItem1.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "OPD", "true") Then
                Me.WindowState = FormWindowState.Maximized
                Call OPDToolStripMenuItem_Click(e, e)
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
        End Try

    End Sub
End Class
End Namespace
