' Main MDI parent window that hosts child forms and launches the master-data screens from its
' menu. openform opens a child only when no open child already has the same Name, and hands the
' opening to a helper object. Each master menu handler checks the user name shown in lbluname
' against the "Master" permission before showing its screen as a modal dialog. Errors in these
' handlers are reported to the user in a critical message box rather than passed on.
Imports System.Windows.Forms
Namespace gp
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form


    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)
        ' Create a new instance of the form to be created.
        Dim ChildForm As New System.Windows.Forms.Form

        ' Set the Parent Form of the Child window.
        ChildForm.MdiParent = Me

        ' Increment the counter to indicate a new window has been created.
        m_ChildFormNumber += 1

        ' Set some arbitrary text for the title of the window.
        ChildForm.Text = "Window " & m_ChildFormNumber

        ' Display the new form.
        ChildForm.Show()

    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Application.Exit()
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Close all child forms of the parent.
        Dim ChildForm As Form
        ' The loop walks the array MdiChildren returns when the loop starts, so closing forms
        ' inside it does not change what is being iterated.
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Public Sub openform(ByVal frmchild As Form)
        Try
            Dim openChild As Form
            ' Duplicates are detected by the Name property, not by instance, so two different form
            ' objects with the same Name count as the same window.
            For Each openChild In Me.MdiChildren
                If openChild.Name = frmchild.Name Then
                    ' When a matching child is already open, the method returns without showing,
                    ' focusing or replacing it, and frmchild is left unused.
                    Exit Sub
                End If
            Next
            ' Any exception from opening the child, or from a Nothing frmchild, is caught and
            ' shown to the user. The caller gets no signal either way.
            objclscommonfun = New clscommonfun
            objclscommonfun.openmdichild(frmchild, Me)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs on success, failure and the early Exit Sub alike, so the helper is not kept
            ' after the call.
            objclscommonfun = Nothing
        End Try
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Try
            ' Closing the MDI parent also closes its open child forms; any exception raised while
            ' closing is discarded without a message.
            Me.Close()
        Catch excp As Exception
        End Try
    End Sub

    Private Sub DoctorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorToolStripMenuItem.Click
        Try

            ' lbluname must already hold the logged-in user name, since that label's text is the
            ' identity checked. The same "Master" and "true" arguments gate every master screen in
            ' this form.
            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") = True Then
                ' ShowDialog blocks this handler until the dialog closes; the form is reached
                ' through its VB default instance, so reopening it uses the same object.
                frmdoctormaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If

        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ReferenceMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceMasterToolStripMenuItem.Click
        Try

            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") = True Then
                frmrefmaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If

        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CompnyMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompnyMasterToolStripMenuItem.Click
        Try

            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") = True Then
                frmcompanymaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub DrugMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrugMasterToolStripMenuItem.Click
        Try

            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") = True Then
                frmdrugmaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ChargesMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargesMasterToolStripMenuItem.Click
        Try

            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") = True Then
                frmchargesmaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub FamilyMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FamilyMasterToolStripMenuItem.Click
        Try

            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") = True Then
                frmfamilymaster.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub DosageMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DosageMasterToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Master", "true") = True Then
                ' which is set before ShowDialog so the dialog already sees the value while it
                ' loads; any other caller must set it again, as the default instance keeps the
                ' last value.
                Dosageremark_Master.which = "O"
                Dosageremark_Master.ShowDialog()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
End Namespace
