Imports System.Net
Namespace gp
''' <summary>
''' Sends the prescription SMS that the OPD screen builds (txtsms) to the patient's mobile (mobiel),
''' through the SMS account of smslogin row 1 and the gateway the registration SMS uses.
''' </summary>
Public Class FormSMSRx
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' The opener sets mobiel before the form loads. Load copies it to LabelMobile, and the send
    ''' check and the request read that label, not this field.
    ''' </summary>
    Public mobiel As String

    Private Sub FormSMSRx_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormSMSRx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormSMSRx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelMobile.Text = mobiel
        ' The count is set once in Load for any text already in the box. TextChanged keeps it
        ' current after that.
        LabelCharacter.Text = Len(txtsms.Text)
    End Sub

    Private Sub txtsms_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsms.TextChanged
        LabelCharacter.Text = Len(txtsms.Text)
    End Sub

    Private Sub btnsend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsend.Click
        Try
            ' Only the trimmed length is checked. Ten characters of any kind pass.
            If Len(LabelMobile.Text.Trim) <> 10 Then
                MessageBox.Show("Please check mobile no. Number of digits should be 10")
                Exit Sub
            End If
            ' Here the confirmation comes before the account check, so a Yes can still end with
            ' the account message.
            If MessageBox.Show("Do you want to send SMS?", "SMS", MessageBoxButtons.YesNo) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
            Dim ds As DataSet = objsqlhelper.funselectstatement("Select * from smslogin where id=1", "smslogin")
            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0)("username").ToString = "" Then
                MessageBox.Show("SMS Account is not activated yet")
                Exit Sub
            End If
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ' The template id is looked up by the name 'prescription'. The other values come from
            ' the same smslogin row as the account check.
            Dim templateid As String = objsqlhelper.getdata("Select templateid from smstemplate where name='prescription'", "templateid", 0, 0)
            Dim url As String = "http://api.ask4sms.in/sms/1/text/query?username=" & Uri.EscapeDataString(r("username").ToString) & _
                "&password=" & Uri.EscapeDataString(r("password").ToString) & _
                "&from=" & Uri.EscapeDataString(r("senderid").ToString) & "&to=" & Uri.EscapeDataString("91" & LabelMobile.Text.Trim) & _
                "&text=" & Uri.EscapeDataString(txtsms.Text) & "&indiaDltContentTemplateId=" & Uri.EscapeDataString(templateid) & _
                "&indiaDltPrincipalEntityId=" & Uri.EscapeDataString(r("peid").ToString)
            Dim wReq As HttpWebRequest = DirectCast(WebRequest.Create(url), HttpWebRequest)
            ' The response is closed unread. A failure throws into the Catch, which shows the
            ' message and leaves the form open for another try.
            wReq.GetResponse().Close()
            MessageBox.Show("SMS Sent.")
            ' The form closes only after the request has returned without an exception.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
