' Handles the print form's lifecycle: loading opens the shared connection if it is closed, shows
' the investigation picker for two report types and fills the email box from the patient record.
' Escape closes the form, closing resets shared state and closed disposes it; every handler
' swallows its exceptions.
Imports gp.vellenix.Data
Namespace gp
Partial Public Class frmprint
    Inherits System.Windows.Forms.Form

    Private Sub frmprint_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try

            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmprint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Cleared before the form goes away, so the next use of this form starts with no
            ' leftover flag or text.
            Me.flage = False
            intext = ""

        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmprint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Key value 27 is Escape.
            If e.KeyValue = 27 Then Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmprint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try


            ' Opened here so that the getsingle query below has an open connection.
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()

            ' The report types "investa5" and "invest" both show the picker; any other text hides
            ' it.
            If reporttext.Text = "investa5" Then
                Label2.Visible = True
                cmbinvest.Visible = True
            ElseIf reporttext.Text = "invest" Then
                Label2.Visible = True
                cmbinvest.Visible = True
            Else
                Label2.Visible = False
                cmbinvest.Visible = False
            End If

            ' Label1 must hold a whole-number patient ID; if CInt or the query fails, the empty
            ' Catch leaves txtmail unchanged.
            txtmail.Text = CStr(objsqlhelper.getsingle("select email from PatientMast WHERE ID = " & CInt(Label1.Text)))


        Catch ex As Exception
        End Try

    End Sub
End Class
End Namespace
