Imports System.Data.SqlClient
Namespace gp
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The connection every query of this screen runs on: the form's SQL helper's own.
    ''' </summary>
    Private ReadOnly Property con As SqlConnection
        Get
            Return objsqlhelper.con
        End Get
    End Property

    Function getdata(ByVal sql As String, ByVal column As String, ByVal tableindex As Integer, ByVal rowindex As Integer) As String
        Return objsqlhelper.getdata(sql, column, tableindex, rowindex)
    End Function

    ''' <summary>
    ''' Saves one option of the setting table (its language column, row id), the way the receipt
    ''' and SMS options are saved.
    ''' </summary>
    Private Sub saveoption(ByVal id As Integer, ByVal value As String)
        Try
            If value <> "" Then
                If con.State = ConnectionState.Closed Then
                    con.Open()
                End If
                Dim cmd As New SqlCommand("update setting set language=@language where id=@id", con)
                cmd.Parameters.AddWithValue("@language", value)
                cmd.Parameters.AddWithValue("@id", id)
                cmd.ExecuteNonQuery()
                MessageBox.Show("Data saved successfully")
            Else
                MsgBox("Please select option")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The patient photo folder goes to pimagepath.bin, which registration, OPD and the camera
    ''' read; like the gallery path it must end with a backslash.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            IO.File.WriteAllText(System.Windows.Forms.Application.StartupPath & "\pimagepath.bin", TextBox7.Text)
            MsgBox("Path save succesfully")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the template ID stored in smstemplate for the chosen SMS format.
    ''' </summary>
    Private Sub ComboBoxSMSFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSMSFormat.SelectedIndexChanged
        Try
            Dim da As New SqlDataAdapter("Select templateid from smstemplate where name=@name", con)
            Dim ds As New DataSet
            da.SelectCommand.Parameters.AddWithValue("@name", ComboBoxSMSFormat.Text)
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                TextBoxTemplateID.Text = Convert.ToString(ds.Tables(0).Rows(0)("templateid"))
            Else
                TextBoxTemplateID.Text = ""
            End If
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps one smstemplate row per SMS format: an existing row is updated, otherwise a new one
    ''' is inserted. The SMS screens read the template ID from it by name.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            If ComboBoxSMSFormat.Text = "" Or TextBoxTemplateID.Text = "" Then
                MsgBox("Please select SMS format and enter TemplateID")
            Else
                If con.State = ConnectionState.Closed Then
                    con.Open()
                End If
                Dim da As New SqlDataAdapter("Select name from smstemplate where name=@name", con)
                Dim ds As New DataSet
                da.SelectCommand.Parameters.AddWithValue("@name", ComboBoxSMSFormat.Text)
                da.Fill(ds)
                Dim str As String
                If ds.Tables(0).Rows.Count > 0 Then
                    str = "update smstemplate set templateid=@templateid where name=@name"
                Else
                    str = "insert into [smstemplate]([name],[templateid]) values (@name,@templateid)"
                End If
                Dim cmd As New SqlCommand(str, con)
                cmd.Parameters.AddWithValue("@name", ComboBoxSMSFormat.Text)
                cmd.Parameters.AddWithValue("@templateid", TextBoxTemplateID.Text.Trim)
                cmd.ExecuteNonQuery()
                MessageBox.Show("Data saved successfully")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The default Rx SMS number is setting id 8 and the medicine type sent in it id 9.
    ''' </summary>
    Private Sub ButtonRxSMSDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRxSMSDefault.Click
        Try
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            Dim cmd As New SqlCommand("update setting set language=@language where id=8", con)
            cmd.Parameters.AddWithValue("@language", TextBoxDefaultRxSMS.Text.Trim)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("update setting set language=@language where id=9", con)
            cmd.Parameters.AddWithValue("@language", ComboBoxMedicineSMS.Text)
            cmd.ExecuteNonQuery()
            MessageBox.Show("Data saved successfully")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonDrugComposition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDrugComposition.Click
        saveoption(10, ComboBoxDrugComposition.Text)
    End Sub

    Private Sub ButtonAutoRemarks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAutoRemarks.Click
        saveoption(11, ComboBoxAutoRemarks.Text)
    End Sub

    ''' <summary>
    ''' The receipt currency is the one row of the currency table, read on load.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            If ComboBoxCurrency.Text <> "" Then
                If con.State = ConnectionState.Closed Then
                    con.Open()
                End If
                Dim cmd As New SqlCommand("update currency set currency=@currency", con)
                cmd.Parameters.AddWithValue("@currency", ComboBoxCurrency.Text)
                cmd.ExecuteNonQuery()
                MessageBox.Show("Data saved successfully")
            Else
                MsgBox("Please select option")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Empties the chosen master table after the user confirms.
    ''' </summary>
    Private Sub ButtonClearMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearMaster.Click
        Try
            Dim table As String = ""
            If ComboBoxMaster.Text = "Medicine" Then
                table = "MedicineMast"
            ElseIf ComboBoxMaster.Text = "SpecialNotes" Then
                table = "specialnotes"
            ElseIf ComboBoxMaster.Text = "Drug" Then
                table = "DrugMast"
            ElseIf ComboBoxMaster.Text = "Company" Then
                table = "CompMast"
            End If
            If table = "" Then
                MsgBox("Please select master")
            ElseIf MsgBox("Do you want to clear all " & ComboBoxMaster.Text & " master data?", MsgBoxStyle.YesNo, "Clear Master") = MsgBoxResult.Yes Then
                If con.State = ConnectionState.Closed Then
                    con.Open()
                End If
                Dim cmd As New SqlCommand("delete from " & table, con)
                cmd.ExecuteNonQuery()
                MessageBox.Show("Data deleted successfully")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The header and footer images printed on the reports are set per user in headerfooter.
    ''' </summary>
    Private Sub GlassButtonImageHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonImageHeader.Click
        Try
            headerfooter.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
