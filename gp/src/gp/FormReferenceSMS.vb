Imports System.Data.SqlClient
Imports System.Net
Namespace gp
''' <summary>
''' An SMS to the ticked referring doctors and other references of the reference master (RefMast),
''' through the SMS account of smslogin row 1 and the gateway the registration SMS uses.
''' </summary>
Public Class FormReferenceSMS
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormReferenceSMS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormReferenceSMS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormReferenceSMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim da As New SqlDataAdapter("select Name, ContactNo from RefMast order by Name", objsqlhelper.con)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvref.Rows.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dgvref.Rows.Add(False, ds.Tables(0).Rows(i)("Name").ToString, ds.Tables(0).Rows(i)("ContactNo").ToString)
            Next
            refname.ReadOnly = True
            contactno.ReadOnly = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtsms_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsms.TextChanged
        LabelCharacter.Text = Len(txtsms.Text)
    End Sub

    Private Sub btnsend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsend.Click
        Try
            ' EndEdit commits a check box that is still being edited, so the tick clicked last,
            ' just before pressing Send, is seen by the loop below.
            dgvref.EndEdit()
            If txtsms.Text.Trim = "" Then
                MessageBox.Show("Please enter the message")
                Exit Sub
            End If
            ' The SMS account is always row id 1 of smslogin. A missing row or an empty username
            ' stops here, before the user is asked to confirm.
            Dim ds As DataSet = objsqlhelper.funselectstatement("Select * from smslogin where id=1", "smslogin")
            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0)("username").ToString = "" Then
                MessageBox.Show("SMS Account is not activated yet")
                Exit Sub
            End If
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ' One template id, looked up by the name 'reference', is sent with every message of
            ' this batch.
            Dim templateid As String = objsqlhelper.getdata("Select templateid from smstemplate where name='reference'", "templateid", 0, 0)
            Dim count As Integer = 0
            For Each row As DataGridViewRow In dgvref.Rows
                ' A row is sent only when it is ticked and its trimmed contact number is exactly
                ' 10 characters long. Other rows are skipped without a message and are not
                ' counted.
                If CBool(row.Cells("chk").Value) AndAlso Len(Convert.ToString(row.Cells("contactno").Value).Trim) = 10 Then
                    ' Every value is escaped so that spaces, & or other reserved characters in the
                    ' message or account fields cannot break the query. The number gets 91 in
                    ' front, so 10 digits become 12.
                    Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & Uri.EscapeDataString(r("username").ToString) & _
                        "&password=" & Uri.EscapeDataString(r("password").ToString) & _
                        "&from=" & Uri.EscapeDataString(r("senderid").ToString) & "&to=" & Uri.EscapeDataString("91" & Convert.ToString(row.Cells("contactno").Value).Trim) & _
                        "&text=" & Uri.EscapeDataString(txtsms.Text) & "&indiaDltContentTemplateId=" & Uri.EscapeDataString(templateid) & _
                        "&indiaDltPrincipalEntityId=" & Uri.EscapeDataString(r("peid").ToString)
                    ' The response is closed without reading its body. A failed request throws,
                    ' which ends the loop. Messages already sent stay sent, and the count is not
                    ' shown.
                    DirectCast(WebRequest.Create(url), HttpWebRequest).GetResponse().Close()
                    count = count + 1
                End If
            Next
            ' The count includes only requests that returned without an exception.
            MessageBox.Show(count & " SMS Sent.")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
