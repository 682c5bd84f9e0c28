' Lets the user search patients and copy the chosen patient's details into the Deathcertificate
' form. One SqlHelper connection is opened on Load, used by every query here, and closed only when
' the form is disposed. Typing in any of the three filter boxes reruns getdata, which rebinds the
' grid. Pressing OK or double-clicking a row runs editdata, which reads the selected row's id,
' fills Deathcertificate's controls, then closes this form.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient
Imports gp.vellenix.Data

Namespace gp
Public Class selectpatientdeathcertificate
    Dim sqlhe As SqlHelper = New SqlHelper
    ''' <summary>
    ''' Closing leads to disposal, which in turn closes the shared connection in the Disposed
    ''' handler.
    ''' </summary>
    Private Sub selectpatientdeathcertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub selectpatientdeathcertificate_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        sqlhe.con.Close()
    End Sub
    Private Sub selectpatientdeathcertificate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
                Me.Dispose()

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The connection must be open before the first getdata call fills the grid with the unfiltered
    ''' list.
    ''' </summary>
    Private Sub selectpatientdeathcertificate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlhe.con.Open()
            getdata()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Both branches share the name and registration-date prefix filters and return at most 100
    ''' rows, newest id first.
    ''' </summary>
    Function getdata()
        Try
            ' A typed id is matched exactly, so "12" returns only patient 12 and not 120 or 125.
            If TextBoxX1.Text <> "" Then
                Dim scmmd As New SqlDataAdapter("select top 100 id,Patientname as Name,regdate as RegDate,age as Age from patientmast where Patientname like @name + '%' and Regdate like @regdate + '%'  and id=@id order by id desc", sqlhe.con)
                scmmd.SelectCommand.Parameters.AddWithValue("@name", txtpatientname.Text)
                scmmd.SelectCommand.Parameters.AddWithValue("@regdate", txtdate.Text)
                scmmd.SelectCommand.Parameters.AddWithValue("@id", TextBoxX1.Text)
                Dim ds As New DataSet
                ds.Clear()
                scmmd.Fill(ds)
                dgvpatient.DataSource = (ds.Tables(0))
            Else
                ' With the id box empty, @id + '%' becomes '%', so the id condition matches every
                ' row and only the name and date prefixes filter.
                Dim scmmd As New SqlDataAdapter("select top 100 id,Patientname as Name,regdate as RegDate,age as Age from patientmast where Patientname like @name + '%' and Regdate like @regdate + '%'  and id like @id + '%' order by id desc", sqlhe.con)
                scmmd.SelectCommand.Parameters.AddWithValue("@name", txtpatientname.Text)
                scmmd.SelectCommand.Parameters.AddWithValue("@regdate", txtdate.Text)
                scmmd.SelectCommand.Parameters.AddWithValue("@id", TextBoxX1.Text)
                Dim ds As New DataSet
                ds.Clear()
                scmmd.Fill(ds)
                dgvpatient.DataSource = (ds.Tables(0))
            End If

        Catch ex As Exception

        End Try
    End Function

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        getdata()
    End Sub

    Private Sub txtdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdate.TextChanged
        getdata()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            editdata()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reads the full record again by id because the grid holds only id, name, date and age.
    ''' </summary>
    Function editdata()
        Try
            Dim ssqla As New SqlDataAdapter("Select id,Patientname,Age,Gender,Address,CityTownVillage from patientmast where id=@id", sqlhe.con)
            ' Column 0 of the grid is id, from the column order in getdata's select.
            ssqla.SelectCommand.Parameters.AddWithValue("@id", dgvpatient.SelectedRows(0).Cells(0).Value)
            Dim ds As New DataSet
            ds.Clear()
            ssqla.Fill(ds)
            ' If no row is selected or the id has no match, the indexing throws and the message
            ' box below shows the error.
            Deathcertificate.LabelPatientid.Text = ds.Tables(0).Rows(0).Item("id")
            Deathcertificate.txtage.Text = ds.Tables(0).Rows(0).Item("age")
            Deathcertificate.txtname.Text = ds.Tables(0).Rows(0).Item("Patientname")
            ' Joins two columns, so Address "12 Main St" and CityTownVillage "Riverton" give "12
            ' Main St, Riverton".
            Deathcertificate.txtresident.Text = ds.Tables(0).Rows(0).Item("Address") & ", " & ds.Tables(0).Rows(0).Item("CityTownVillage")
            Deathcertificate.cmbsex.Text = ds.Tables(0).Rows(0).Item("gender")

            ' FormClosed disposes it; disposed before Close, Mono leaves the owner disabled.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub dgvpatient_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpatient.CellContentClick

    End Sub

    ''' <summary>
    ''' Double-click does the same as the OK button.
    ''' </summary>
    Private Sub dgvpatient_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpatient.CellDoubleClick
        Try
            editdata()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each change to the id box requeries, switching between exact and prefix matching as the box
    ''' becomes filled or empty.
    ''' </summary>
    Private Sub TextBoxX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX1.TextChanged
        getdata()
    End Sub
End Class
End Namespace
