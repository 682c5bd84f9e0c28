' Lets the user pick a referrer from the RefMast table and passes the chosen name to the
' Refferingletter form. procfindpatientdetails builds a LIKE query from the two filter boxes,
' binds the result to the grid and shows only six columns. Load and every text change in either
' box call it again. The OK button copies the current row's Name into
' Refferingletter.txtdoctorname and closes the form.
Imports System.Resources
Imports System.ServiceProcess
Namespace gp
Public Class FormSelectRefer


    Private objclscommonfun As Object

    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    Dim objshelper As New vellenix.Data.SqlHelper

    Public edit As String

    Private Sub FormSelectRefer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.txtrefername.Text = ""
            Me.txtrefertype.Text = ""
            procfindpatientdetails()
            Me.txtrefername.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub procfindpatientdetails()
        Try
            Dim objdataadapter As New SqlClient.SqlDataAdapter
            Dim objdataset As New DataSet

            Dim objDataGridTableStyle As New DataGridTableStyle
            Dim objDataGridTextBoxColumn As New DataGridTextBoxColumn


            Dim i As Integer

            Dim srt As String


            srt = "Select * from RefMast"
            srt = srt & " where  Name like "
            ' Doubling single quotes keeps a typed apostrophe from ending the SQL literal. An
            ' empty box yields '%%', which matches any non-null value, so with both filters blank
            ' every row with a non-null Name and ReferenceType is listed.
            srt = srt & "'%" & Me.txtrefername.Text.Trim().Replace("'", "''") & "%' and "
            srt = srt & "ReferenceType like"
            srt = srt & "'%" & Me.txtrefertype.Text.Trim().Replace("'", "''") & "%' ORDER BY Name asc"

            objdataset = objsqlhelper.funselectstatement(srt, "table1")


            Me.grdpatientdetails.DataSource = objdataset.Tables(0)
            Me.grdpatientdetails.Columns(1).Width = 120


            ' All columns are hidden first so that only the six named below show, whatever else
            ' RefMast returns. If one of those names is not in the result, the exception's message
            ' is shown in a message box.
            For i = 0 To Me.grdpatientdetails.Columns.Count - 1
                Me.grdpatientdetails.Columns(i).Visible = False
                Me.grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next


            Me.grdpatientdetails.Columns("Name").Visible = True
            Me.grdpatientdetails.Columns("ReferenceType").Visible = True
            Me.grdpatientdetails.Columns("Profession").Visible = True
            Me.grdpatientdetails.Columns("Address").Visible = True
            Me.grdpatientdetails.Columns("CityTownVillage").Visible = True
            Me.grdpatientdetails.Columns("ContactNo").Visible = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' Count minus one equal to zero means the grid holds exactly one row, and that row is
            ' selected before CurrentRow is read. If there is no current row, the exception is
            ' swallowed and the form stays open.
            If Me.grdpatientdetails.Rows.Count - 1 = 0 Then
                Me.grdpatientdetails.Rows(0).Selected = True
            End If
            Refferingletter.txtdoctorname.Text = Me.grdpatientdetails.Item("Name", Me.grdpatientdetails.CurrentRow.Index).Value.ToString
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each keystroke re-runs the full query and rebinds the grid.
    ''' </summary>
    Private Sub txtrefername_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrefername.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtrefertype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrefertype.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
