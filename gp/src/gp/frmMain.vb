Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The custom certificate editor: the certificate is written as rich text in rtbDoc, for the patient
''' chosen with selectcustompatient (lblpid and ComboBoxEx1). Search_Template loads a template
''' (certificatetemp) or a saved certificate (customcerti) into it; custcertisave saves it, putting the
''' new id in pid; printcert prints the certificate whose id is in pid. currentFile and Label3 hold the
''' template's or certificate's name.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' objshelper.con serves both the patient list and the template save. The save opens it only
    ''' when it is closed and never closes it again, so it stays open for later commands on this
    ''' form.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Save passes this to custcertisave as cname. btnsavetemplate sets it to the trimmed template
    ''' name once a template has been written.
    ''' </summary>
    Public currentFile As String = ""

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' Fills ComboBoxEx1 with every patient name in alphabetical order. Fill opens and closes the
    ''' connection itself when it finds it closed. Any error is swallowed, so the list can be left
    ''' empty or partly filled with no message.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim da As New SqlDataAdapter("Select patientname from patientmast order by patientname", objshelper.con)
            Dim ds As New DataSet
            da.Fill(ds)
            ComboBoxEx1.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxEx1.Items.Add(ds.Tables(0).Rows(i)(0).ToString)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            selectcustompatient.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btntemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntemplate.Click
        Try
            ' whichfr is set before every showing so that the value from the other button never
            ' carries over. It is empty here and "cer" in btnopen.
            Search_Template.whichfr = ""
            Search_Template.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnopen.Click
        Try
            Search_Template.whichfr = "cer"
            Search_Template.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnsavetemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavetemplate.Click
        Try
            ' The suggested name is Label3's text. InputBox returns "" on Cancel, so the next line
            ' exits without saving.
            Dim name As String = InputBox("Template name", "Save as template", Label3.Text)
            If name.Trim = "" Then Exit Sub
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            ' A count above zero switches to update instead of insert, so each certname keeps a
            ' single row and saving under an existing name replaces its content once confirmed.
            Dim cmd As New SqlCommand("select count(*) from certificatetemp where certname=@certname", objshelper.con)
            cmd.Parameters.AddWithValue("@certname", name.Trim)
            If CInt(cmd.ExecuteScalar()) > 0 Then
                If MsgBox("Template is already exist. Do you want to update it?", MsgBoxStyle.YesNo, "Template") <> MsgBoxResult.Yes Then Exit Sub
                cmd = New SqlCommand("update certificatetemp set certdata=@certdata where certname=@certname", objshelper.con)
            Else
                cmd = New SqlCommand("insert into certificatetemp (certname,certdata) values (@certname,@certdata)", objshelper.con)
            End If
            ' The parameters are added after cmd has been replaced. The count command's parameters
            ' belong to the old object and do not carry over.
            cmd.Parameters.AddWithValue("@certname", name.Trim)
            ' The whole document is stored as RTF, formatting included, so loading it back into a
            ' rich text box restores its layout.
            cmd.Parameters.AddWithValue("@certdata", rtbDoc.Rtf)
            cmd.ExecuteNonQuery()
            Label3.Text = name.Trim
            currentFile = name.Trim
            MsgBox("Certificate Template Saved Successfully")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            ' All four values are set before ShowDialog so that custcertisave has them while it is
            ' open. DateTimePicker1.Text passes the date as the picker displays it, not as a Date
            ' value.
            custcertisave.pname = ComboBoxEx1.Text
            custcertisave.cname = currentFile
            custcertisave.date1 = DateTimePicker1.Text
            custcertisave.lblpi.Text = lblpid.Text
            custcertisave.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub printcert()
        Try
            ' pid stays empty until custcertisave has stored the certificate, so a document that
            ' was never saved cannot be printed.
            If pid.Text = "" Then
                MsgBox("Please save the certificate first")
                Exit Sub
            End If
            certificate_print.pname = ComboBoxEx1.Text
            ' certificate_print reads whichs and ID when it is shown. "custom" is paired with the
            ' saved certificate's id from pid.
            certificate_print.whichs = "custom"
            certificate_print.ID = pid.Text
            certificate_print.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        printcert()
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
