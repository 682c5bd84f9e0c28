' Saves a custom certificate as a new customcerti row. Before showing the form, the caller sets
' pname and cname, which load into the two text boxes, and date1. The save button inserts the text
' boxes, date1, lblpi and frmMain.rtbDoc's RTF. It writes the new row's identity into frmMain.pid
' and, on Yes, calls frmMain.printcert. The connection opened on load stays open for the insert
' and is closed when the form closes.
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Public Class custcertisave
    Inherits System.Windows.Forms.Form

    Dim objshelper As New SqlHelper
    Public pname As String
    Public cname As String
    Public date1 As String
    Private Sub custcertisave_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.objshelper.con.Close()
        Me.Dispose()
    End Sub

    Private Sub custcertisave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Try
                ' A failure to open is swallowed here. The later insert then throws, and the save
                ' handler's message box reports it.
                Me.objshelper.con.Open()
            Catch ex As Exception

            End Try
            Me.TextBox1.Text = pname
            Me.TextBox2.Text = cname
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        Try
            ' Both boxes must be non-empty. With one blank, nothing is inserted and only the
            ' prompt is shown.
            If Me.TextBox1.Text <> "" And Me.TextBox2.Text <> "" Then
                Dim cmd As New SqlCommand
                Dim sqlString As String = "INSERT INTO [customcerti]([pname],[cdate],[cdetail],[cname],[pid])" & _
              "VALUES(@pname,@cdate,@cdetail,@cname,@pid); SELECT SCOPE_IDENTITY()"
                cmd = New SqlCommand(sqlString, objshelper.con)
                cmd.Parameters.AddWithValue("@pname", Me.TextBox1.Text)
                ' If date1 was never set (Nothing), an empty string is stored instead of a null.
                cmd.Parameters.AddWithValue("@cdate", If(date1, ""))
                cmd.Parameters.AddWithValue("@cdetail", frmMain.rtbDoc.Rtf)
                cmd.Parameters.AddWithValue("@cname", Me.TextBox2.Text)
                cmd.Parameters.AddWithValue("@pid", Me.lblpi.Text)
                ' frmMain.pid gets the id of the row just inserted, for printing.
                frmMain.pid.Text = Convert.ToString(cmd.ExecuteScalar())
                ' Only Yes prints. No and Cancel both leave the row saved without printing.
                If MsgBox("Certificate saved successfully. Do you want to print?", vbYesNoCancel) = vbYes Then
                    frmMain.printcert()
                End If
            Else
                MsgBox("Please fill above detail")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        Me.Close()
    End Sub
End Class
End Namespace
