' Backs a certificate-entry form. On load it fills the patient list, and on each repaint it draws
' a gradient whose second colour is read from the database. It saves certificates and returns the
' new row's id, and it saves a named template only when no template of that name exists. Every
' query goes through the one connection held by objshelper.
Imports System.Data
Imports System.Data.SqlClient

Namespace gp
Public Class customecertificate
    ''' <summary>
    ''' This helper's con is shared by every query on the form, and the ExecuteScalar and
    ''' ExecuteNonQuery calls below need it open.
    ''' </summary>
    Dim objshelper As New gp.vellenix.Data.SqlHelper
    Private Sub customecertificate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            getpatient()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub customecertificate_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim customrect As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The query runs on every repaint. The stored value is converted to an integer and
            ' used as an ARGB colour. A missing row or a value that is not numeric throws, and the
            ' empty Catch then leaves the form unpainted.
            Using custombrush As Brush = New System.Drawing.Drawing2D. _
            LinearGradientBrush(customrect, Color.Beige, System.Drawing.Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(custombrush, customrect)
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds each patientname in row order without clearing the combo first, so a second call lists
    ''' every name twice. The function returns Nothing.
    ''' </summary>
    Public Function getpatient()
        Dim adp As New SqlDataAdapter
        Dim ds As New DataSet
        'Creating adapter
        adp = New SqlDataAdapter("Select patientname from patientmast", objshelper.con)

        adp.Fill(ds)
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            cmbpname.Items.Add(ds.Tables(0).Rows(i).Item("patientname"))

        Next
    End Function


    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            Dim cmd As New SqlCommand

            ' The SELECT scope_identity() in the same batch returns the identity value that this
            ' INSERT created, and it is the value ExecuteScalar reads.
            Dim query As String = "INSERT INTO [customcerti]([pname],[cdate],[cdetail],[cname])" + "VALUES(@pname,@cdate,@cdetail,@cname); select scope_identity()"
            ' ExecuteScalar needs objshelper.con to be open already, unlike Fill, which opens
            ' and closes a closed connection by itself.
            cmd = New SqlCommand(query, objshelper.con)
            cmd.Parameters.AddWithValue("@pname", cmbpname.Text)
            ' The date is sent as the picker's display text, so the stored value depends on how
            ' SQL Server converts that text under the picker's current format.
            cmd.Parameters.AddWithValue("@cdate", dtpc.Text.ToString())
            cmd.Parameters.AddWithValue("@cdetail", txtcformat.Text)
            cmd.Parameters.AddWithValue("@cname", txtcertname.Text)
            ' crtid shows the id of the row just inserted.
            crtid.Text = Convert.ToString(cmd.ExecuteScalar())
            MsgBox("Saved Successfully")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnsavetemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavetemp.Click
        Try
            Dim cmd As New SqlCommand
            Dim query As String = "INSERT INTO [certificatetemp]([certname],[certdata])" + "VALUES(@certname,@certdata)"
            ' Single quotes in the name are doubled so that a name with an apostrophe still forms
            ' a valid literal. The lookup and the insert run as two separate commands.
            If checkexist("select * from certificatetemp where certname='" & Replace(txtcertname.Text, "'", "''") & "'") = False Then
                cmd = New SqlCommand(query, objshelper.con)
                cmd.Parameters.AddWithValue("@certname", txtcertname.Text)
                cmd.Parameters.AddWithValue("@certdata", txtcformat.Text)
                cmd.ExecuteNonQuery()
                MsgBox("Certificate Template Saved Successfully")
            Else
                MsgBox("Certificate already exist")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when the caller's SQL text yields at least one row in the first result table.
    ''' </summary>
    Public Function checkexist(ByVal str As String) As Boolean
        Try

            ' When the query throws, the error is passed on to the caller, which shows it, so a
            ' failed lookup is not treated as "not found".
            checkexist = False

            Dim da As New SqlClient.SqlDataAdapter

            da = New SqlDataAdapter(str, objshelper.con)
            Dim ds As New DataSet
            ds.Clear()
            da.Fill(ds)

            If ds.Tables(0).Rows.Count > 0 Then

                checkexist = True
            Else
                checkexist = False
            End If
        Catch ex As Exception
            Throw
        End Try

    End Function

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' ShowDialog blocks until the search form closes, and any error it raises is ignored.
            Search_Template.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
