' Opens medicine report forms from the main window's menu. Each handler checks the logged-in
' user's "Summary" permission, then shows its report as an MDI child docked to fill the main
' window. A denied check or any exception ends in a critical message box instead.
Imports WinMessage
Imports System.Security.Cryptography

Namespace gp
Partial Public Class MDIMain
    Inherits System.Windows.Forms.Form


    Private Sub ExpiryMedicineDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpiryMedicineDetailsToolStripMenuItem.Click
        Try
            ' The user name is read from the lbluname label, so the check applies to whoever that
            ' label currently shows.
            If permissions.ChkUserPermission(lbluname.Text, "Summary", "true") Then
                Dim frm As New FormExpireMedicines
                ' Setting MdiParent before Show makes the report open inside the main window
                ' rather than as a separate top-level form.
                frm.MdiParent = Me
                frm.Dock = DockStyle.Fill
                frm.Show()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub MedicinePatientBillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicinePatientBillToolStripMenuItem.Click
        Try
            If permissions.ChkUserPermission(lbluname.Text, "Summary", "true") Then
                Dim frm As New FormMedicineBillPatientwise
                frm.MdiParent = Me
                frm.Dock = DockStyle.Fill
                frm.Show()
            Else
                MsgBox("Please Contact Your Administrator.", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
End Namespace
