' Lists death certificate records filtered by patient name and death date, and copies the one
' picked into the Deathcertificate form's fields. Load opens the helper's connection and fills the
' grid, and each edit to either filter box runs the query again. Pressing OK or double-clicking a
' row calls editdata, which reads the full record by its hidden id, fills Deathcertificate and
' closes this form. Closing leads to disposal, whose handler closes the connection, so both
' queries need the form to still be open.
Namespace gp
Public Class Editdeathcertificate
    ''' <summary>
    ''' Every query in this form shares this helper's connection; it is opened in Load and closed in
    ''' the Disposed handler.
    ''' </summary>
    Dim sqlhe As New vellenix.Data.SqlHelper
    Private Sub Editdeathcertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Editdeathcertificate_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        sqlhe.con.Close()
    End Sub

    Private Sub Editdeathcertificate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
                Me.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Editdeathcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' The connection is opened once here and left open until the form is disposed; getdata
            ' and editdata both run on it.
            sqlhe.con.Open()
            getdata()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each filter is matched as a prefix because % is appended, so an empty box matches every row;
    ''' typing "Jo" keeps names starting with Jo. The text goes in as parameters, not into the SQL
    ''' string. On any error the message is shown and the grid keeps what it had.
    ''' </summary>
    Public Function getdata()
        Try
            Dim sda As New SqlClient.SqlDataAdapter("select id,pname as Name,resident as Resident,deathdate as DeathDate,doctor as Doctor from deathcertificate where pname like @pname " & _
                                                    "and deathdate like @deathdate", sqlhe.con)
            sda.SelectCommand.Parameters.AddWithValue("@pname", txtpatientname.Text & "%")
            sda.SelectCommand.Parameters.AddWithValue("@deathdate", txtdate.Text & "%")
            Dim ds As New DataSet
            ds.Clear()
            sda.Fill(ds)
            dgvpatient.DataSource = ds.Tables(0)
            ' The id stays in the grid but hidden, because editdata reads it from cell 0 of the
            ' selected row.
            dgvpatient.Columns(0).Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub txtpatientname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        ' This runs on every character typed, so the grid is queried again after each keystroke.
        getdata()
    End Sub

    Private Sub txtdate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdate.TextChanged
        getdata()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' FormClosed disposes it; disposed before Close, Mono leaves the owner disabled.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            editdata()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the default Deathcertificate instance, column by column, from the record whose id sits
    ''' in the first selected row.
    ''' </summary>
    Public Function editdata()
        Try
            Dim da1 As New SqlClient.SqlDataAdapter("Select * from deathcertificate where id=@id", sqlhe.con)
            ' If no row is selected, this throws before any query runs; the message is shown and
            ' this form stays open.
            da1.SelectCommand.Parameters.AddWithValue("@id", dgvpatient.SelectedRows(0).Cells(0).Value)
            Dim ds1 As New DataSet
            ds1.Clear()
            da1.Fill(ds1)
            ' A null column is copied as empty text.
            Deathcertificate.LabelPatientid.Text = ds1.Tables(0).Rows(0)("pid") & ""
            Deathcertificate.txtage.Text = ds1.Tables(0).Rows(0)("age") & ""
            Deathcertificate.txtname.Text = ds1.Tables(0).Rows(0)("pname") & ""
            Deathcertificate.ComboBoxRelation.Text = ds1.Tables(0).Rows(0)("relation") & ""
            Deathcertificate.txtpname.Text = ds1.Tables(0).Rows(0)("psname") & ""
            Deathcertificate.txtresident.Text = ds1.Tables(0).Rows(0)("resident") & ""
            Deathcertificate.cmbcause.Text = ds1.Tables(0).Rows(0)("causeofdeath") & ""
            Deathcertificate.cmbdoctor.Text = ds1.Tables(0).Rows(0)("doctor") & ""
            Deathcertificate.cmbmanner.Text = ds1.Tables(0).Rows(0)("manner") & ""
            Deathcertificate.cmbsex.Text = ds1.Tables(0).Rows(0)("sex") & ""
            ' The date pickers are set through their Text, so the value's text form must parse as
            ' a date for them.
            Deathcertificate.dtpdeath.Text = ds1.Tables(0).Rows(0)("deathdate") & ""
            Deathcertificate.TextBoxDeathTime.Text = ds1.Tables(0).Rows(0)("deathtime") & ""
            Deathcertificate.dtpfrom.Text = ds1.Tables(0).Rows(0)("datefrom") & ""
            Deathcertificate.dtpto.Text = ds1.Tables(0).Rows(0)("dateto") & ""
            ' The certificate's own id goes to lblcid, separate from the patient id placed in
            ' LabelPatientid.
            Deathcertificate.lblcid.Text = ds1.Tables(0).Rows(0)("id") & ""
            Deathcertificate.cmbpregnancy.Text = ds1.Tables(0).Rows(0)("pregnancy") & ""
            Deathcertificate.cmbdelivery.Text = ds1.Tables(0).Rows(0)("delivery") & ""
            ' FormClosed disposes it; disposed before Close, Mono leaves the owner disabled.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub dgvpatient_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpatient.CellContentClick

    End Sub

    Private Sub dgvpatient_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpatient.CellDoubleClick
        Try
            ' A double-click goes the same way as OK; editdata already reports its own errors.
            editdata()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
