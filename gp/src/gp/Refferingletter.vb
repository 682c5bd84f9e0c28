' Captures a referring letter for a patient, saves it to the certificate table and opens the print
' form for it. On load it fills the refer-to list from refmast, then either fills the
' treating-doctor list from doctmast or fixes it to the signed-in user's default doctor from
' defaultdata. When the public edit field holds a certificate id, editdetial then reloads that
' record into the fields. Patient name flows from cmbpatientname to TextBox1 to txtpatientname
' through change handlers, and saving reads txtpatientname. Saving inserts a row when edit is
' empty or updates the row whose id is edit, then shows certificate_print.
Imports System.Data.OleDb
Imports System
Namespace gp
Public Class Refferingletter
    Inherits System.Windows.Forms.Form
    Dim objshelper As New gp.vellenix.Data.SqlHelper
    ''' <summary>
    ''' Certificate id of the letter being changed; empty means a new letter. The Load handler reads
    ''' it, so it must be set before the form loads.
    ''' </summary>
    Public edit As String
    Dim permissions As New PermissionCheck
    ''' <summary>
    ''' First link of the name chain: TextBox1's own change handler then copies the text on into
    ''' txtpatientname, which is the field that gets saved.
    ''' </summary>
    Private Sub cmbpatientname_SelectedIndexChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles cmbpatientname.SelectedIndexChanged
        Try
            Me.TextBox1.Text = cmbpatientname.Text

        Catch ex As Exception

        End Try
     

    End Sub
    ''' <summary>
    ''' Clears edit and disposes the form on close; any error here is swallowed.
    ''' </summary>
    Private Sub Refferingletter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            edit = ""
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Form-level KeyDown only sees Escape when KeyPreview is on or no child control takes the key.
    ''' </summary>
    Private Sub Refferingletter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Refferingletter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fields are blanked before any query so a failed load leaves no stale text.
            cmbgender.Text = ""
            cmbpatientname.Text = ""
            txtdoctorname.Text = ""
            TextBox1.Text = ""
            txtfinaldignosis.Text = ""
            cmbdoctor.Text = ""
            lblpid.Text = ""
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("Select name from refmast order by name", objshelper.con)
            ds.Clear()
            txtdoctorname.Items.Clear()
            da.Fill(ds)
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                txtdoctorname.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
            ' Reuses ds: the Clear below empties the refmast rows but keeps the table, so Fill
            ' writes the defaultdata rows into the same Tables(0), adding its columns beside name.
            da = New SqlClient.SqlDataAdapter("select * from defaultdata where username=@username", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds.Clear()
            da.Fill(ds)
            ' A signed-in user without a defaultdata row is treated as "All", so the full doctor
            ' list is loaded and a saved letter named by edit still loads.
            If ds.Tables(0).Rows.Count = 0 OrElse ds.Tables(0).Rows(0).Item("defaultdr").ToString = "All" Then
                Dim da1 As New SqlClient.SqlDataAdapter
                Dim ds1 As New DataSet
                da1 = New SqlClient.SqlDataAdapter("Select name from doctmast", objshelper.con)
                da1.Fill(ds1)
                cmbdoctor.Items.Clear()
                Dim i1 As Integer
                For i1 = 0 To ds1.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(ds1.Tables(0).Rows(i1).Item("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                ' With a specific default doctor the list stays empty and the text is fixed to
                ' that doctor, so drname saves as that name unless the user types another.
                cmbdoctor.Text = ds.Tables(0).Rows(0).Item("defaultdr").ToString
            End If
            If edit <> "" Then
                editdetial()
            End If
        Catch ex As Exception
            ' Any failure above is shown here and skips the remaining steps, including the
            ' editdetial call.
            MsgBox(ex.Message)
        End Try
    End Sub


   
    Private Sub Refferingletter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            Dim myBrush As Brush
            ' Paints a diagonal gradient from beige to a colour whose ARGB integer is read from
            ' the language column of setting row id 2; this query runs on every repaint, and a
            ' failed read or conversion leaves the background unpainted with no message.
            myBrush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(myBrush, rect)
            myBrush.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Saving goes ahead only when the permission check for Certificates returns True;
            ' otherwise the user is told to contact the administrator.
            If permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Certificates", "True", "True") = True Then
                Dim comm As New SqlClient.SqlCommand
                Dim qry As String
                ' The adapters at load leave the connection closed; ExecuteNonQuery needs it open.
                If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
                If edit = "" Then
                    ' The type column is always the literal Referring; fromdate is sent as the
                    ' date control's text and pid as the hidden label's text.
                    qry = "Insert into certificate (pname,type,fromdate,dieasesname,gender,drname,referto,pid) values(@pname,'" & "Referring" & "',@fromdate,@dieasesname,@gender,@drname,@referto,@pid)"
                    comm = New SqlClient.SqlCommand(qry, objshelper.con)
                    comm.Parameters.AddWithValue("@pname", txtpatientname.Text)
                    comm.Parameters.AddWithValue("@fromdate", todaydate.Text)
                    comm.Parameters.AddWithValue("@dieasesname", txtfinaldignosis.Text)
                    comm.Parameters.AddWithValue("@gender", cmbgender.Text)
                    comm.Parameters.AddWithValue("@drname", cmbdoctor.Text)
                    comm.Parameters.AddWithValue("@referto", Me.txtdoctorname.Text)
                    comm.Parameters.AddWithValue("@pid", lblpid.Text)
                    comm.ExecuteNonQuery()
                    ' On insert only whichs and the patient id label are set before the print form
                    ' opens modally.
                    certificate_print.whichs = "referring"
                    certificate_print.Label1.Text = lblpid.Text
                    certificate_print.ShowDialog()
                Else
                    qry = "UPDATE [certificate] " & _
                  "SET [pname]= @pname," & _
                  "[type]=" & "'" & "Referring" & "'," & _
                  "[fromdate]=@fromdate," & _
                  "[dieasesname]=@dieasesname ," & _
                  "[gender]=@gender, " & _
                   "drname = @drname, " & _
                        "referto = @referto, " & _
                        "pid = @pid " & _
                  "Where id=@id"
                    comm = New SqlClient.SqlCommand(qry, objshelper.con)
                    comm.Parameters.AddWithValue("@pname", txtpatientname.Text)
                    comm.Parameters.AddWithValue("@fromdate", todaydate.Text)
                    comm.Parameters.AddWithValue("@dieasesname", txtfinaldignosis.Text)
                    comm.Parameters.AddWithValue("@gender", cmbgender.Text)
                    comm.Parameters.AddWithValue("@drname", cmbdoctor.Text)
                    comm.Parameters.AddWithValue("@referto", txtdoctorname.Text)
                    comm.Parameters.AddWithValue("@pid", lblpid.Text)
                    ' Binds @id to edit so only the row being edited changes; if no row has that
                    ' id nothing is updated and the print form still opens.
                    comm.Parameters.AddWithValue("@id", edit)
                    comm.ExecuteNonQuery()
                    ' The update path also passes the patient name and certificate id to the print
                    ' form.
                    certificate_print.pname = txtpatientname.Text
                    certificate_print.whichs = "referring"
                    certificate_print.ID = edit
                    certificate_print.Label1.Text = lblpid.Text
                    certificate_print.ShowDialog()
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Second link of the name chain: keeps txtpatientname equal to TextBox1.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles TextBox1.TextChanged
        Try
            txtpatientname.Text = TextBox1.Text

        Catch ex As Exception

        End Try
      
    End Sub
    ''' <summary>
    ''' Resets every field, defaults the date to today as dd/MM/yyyy, then reads the certificate row
    ''' whose id is edit. If no row matches, Rows(0) throws and the catch leaves the fields blank
    ''' with today's date; a DBNull column throws the same way and leaves the later fields blank.
    ''' </summary>
    Function editdetial()
        Try
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter
            cmbgender.Text = ""
            cmbpatientname.Text = ""
            txtdoctorname.Text = ""
            TextBox1.Text = ""
            txtfinaldignosis.Text = ""
            cmbdoctor.Text = ""
            lblpid.Text = ""
            todaydate.Text = Now.ToString("dd/MM/yyyy")
            da = New SqlClient.SqlDataAdapter("Select * from certificate where id=@id", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@id", edit)
            ds.Clear()
            da.Fill(ds)
            cmbpatientname.Text = ds.Tables(0).Rows(0).Item("pname")
            cmbgender.Text = ds.Tables(0).Rows(0).Item("gender")
            ' Replaces the default date with the stored fromdate once the row is read.
            todaydate.Text = ds.Tables(0).Rows(0).Item("fromdate")
            txtfinaldignosis.Text = ds.Tables(0).Rows(0).Item("dieasesname")
            ' Setting TextBox1 fires its change handler, so txtpatientname also receives the
            ' stored name.
            TextBox1.Text = ds.Tables(0).Rows(0).Item("pname")
            txtdoctorname.Text = ds.Tables(0).Rows(0).Item("referto")
            cmbdoctor.Text = ds.Tables(0).Rows(0).Item("drname")
            lblpid.Text = ds.Tables(0).Rows(0).Item("pid")
        Catch ex As Exception

        End Try
    End Function

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' Opens the patient picker without blocking this form.
            selectreferpatient.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the certificate search filtered to referring letters as an MDI child filling the
    ''' parent; this handler has no Try, so errors here are not caught.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim search_certificate As New Searchcertificate
        search_certificate.MdiParent = MDIMain
        search_certificate.Dock = DockStyle.Fill
        search_certificate.whichreport = "referring"
        ' Closing first runs FormClosed, which disposes this form; the search form is a separate
        ' local instance and is still shown.
        Me.Close()
        search_certificate.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Opens the referral selection form modally; errors are swallowed.
            FormSelectRefer.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

   
End Class
End Namespace
