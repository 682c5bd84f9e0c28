' Builds, edits and prints fitness certificates stored in the certificate table. Load picks the
' doctor list from the user's defaultdata row and, when edit holds a row id, refills the fields
' through editdetial. Button1 inserts a new row when edit is empty or updates row edit otherwise,
' then opens certificate_print modally. The patient name travels cmbpatientname to TextBox2 to
' txtpatientname, and txtpatientname is the value saved as pname. Every query goes through the one
' connection objshelper.con.
Imports System.Data.SqlClient
Namespace gp
Public Class Fitness_Certificate
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Id of the certificate row being edited. An empty string means a new certificate. Callers set
    ''' it before Load runs.
    ''' </summary>
    Public edit As String
    Dim permissions As New PermissionCheck
    
    Private Sub Fitness_Certificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Clearing edit on closing means this instance can't reopen in update mode by leaving a stale
    ''' id behind.
    ''' </summary>
    Private Sub Fitness_Certificate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            edit = ""
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Fitness_Certificate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Fitness_Certificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbpatientname.Text = ""
            cmbgender.Text = ""
            txtpatientname.Text = ""
            TextBox1.Text = ""
            TextBox2.Text = ""
            cmbdoctor.Text = ""
            lblpid.Text = ""
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            ' The certificate date is kept as dd/MM/yyyy text, and that text is what gets saved.
            todaydate.Text = Now.ToString("dd/MM/yyyy")

            Dim objadp As New SqlDataAdapter
            Dim objds As New DataSet
            ' Each user's defaultdata row says which doctor the form offers, matched on the
            ' logged-in user name from MDIMain.
            objadp = New SqlDataAdapter("select * from defaultdata where username=@username", objshelper.con)
            objadp.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            objds.Clear()
            objadp.Fill(objds)
            ' A logged-in user without a defaultdata row is treated as "All", so a saved
            ' certificate named by edit still loads.
            If objds.Tables(0).Rows.Count = 0 OrElse objds.Tables(0).Rows(0)("defaultdr").ToString = "All" Then
                Dim objadpD As New SqlDataAdapter
                Dim objdsD As New DataSet
                objadpD = New SqlDataAdapter("Select name from doctmast", objshelper.con)
                objadpD.Fill(objdsD)
                cmbdoctor.Items.Clear()
                For i = 0 To objdsD.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(objdsD.Tables(0).Rows(i)("name"))
                Next
            Else
                ' With a single default doctor the list is emptied and only the text is set.
                ' ListItems autocomplete then has nothing to suggest, so the combo stays on that
                ' one doctor.
                cmbdoctor.Items.Clear()
                cmbdoctor.Text = objds.Tables(0).Rows(0)("defaultdr").ToString
            End If

            ' This runs after the doctor setup, so the saved drname from editdetial replaces any
            ' default doctor text.
            If edit <> "" Then
                editdetial()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Fitness_Certificate_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim rectangle As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The gradient goes from Beige to a colour whose ARGB integer is read from setting row
            ' id 2 on every repaint. If that lookup fails, the empty catch just leaves the
            ' background unpainted.
            Using brush As Drawing.Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rectangle, Color.Beige, Color.FromArgb(objshelper.getdata("Select language from setting where id=2", "language", 0, 0)), Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(brush, rectangle)
            End Using
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cmbpatientname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatientname.SelectedIndexChanged
        Try
            ' Copying into TextBox2 fires its TextChanged handler, which copies the name again
            ' into txtpatientname, the field that is actually saved.
            TextBox2.Text = cmbpatientname.Text
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The save runs only when the permission check for Certificates passes. Otherwise the
            ' user sees the administrator message and nothing is written.
            If permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                Dim objcmd As New SqlCommand
                Dim str As String
                ' The adapters at load leave the connection closed; ExecuteNonQuery needs it open.
                If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
                ' Empty edit means insert. A non-empty edit, such as "7", updates the row whose id
                ' is 7.
                If edit = "" Then
                    ' The type is fixed to 'Fitness' in the SQL. The from and to dates are taken
                    ' from the pickers' displayed text, not from their Value.
                    str = "INSERT INTO [certificate]([pname],[type],[fromdate],[todate],[certificatedate],[dieasesname],[gender],[drname],[pid])VALUES(@pname,'Fitness',@fromdate,@todate,@certificatedate,@dieasesname,@gender,@drname,@pid)"
                    objcmd = New SqlCommand(str, objshelper.con)
                    objcmd.Parameters.AddWithValue("@pname", txtpatientname.Text)
                    objcmd.Parameters.AddWithValue("@fromdate", dtpfrom.Text)
                    objcmd.Parameters.AddWithValue("@todate", dtpto.Text)
                    objcmd.Parameters.AddWithValue("@certificatedate", todaydate.Text)
                    objcmd.Parameters.AddWithValue("@dieasesname", TextBox1.Text)
                    objcmd.Parameters.AddWithValue("@gender", cmbgender.Text)
                    objcmd.Parameters.AddWithValue("@drname", cmbdoctor.Text)
                    objcmd.Parameters.AddWithValue("@pid", lblpid.Text)

                    objcmd.ExecuteNonQuery()
                    ' The insert path passes the print form only the name, the kind and the pid.
                    ' It sets no ID, while the update path sets ID to edit.
                    certificate_print.pname = txtpatientname.Text
                    certificate_print.whichs = "fitness"
                    certificate_print.Label1.Text = lblpid.Text
                    certificate_print.ShowDialog()
                Else
                    str = "UPDATE [certificate] SET [pname]= @pname,[type]='Fitness',[fromdate]=@fromdate,[todate] = @todate,[certificatedate]=@certificatedate,[dieasesname]=@dieasesname ,[gender]=@gender ,[drname]=@drname ,[pid]=@pid Where id=@id"
                    objcmd = New SqlCommand(str, objshelper.con)
                    objcmd.Parameters.AddWithValue("@pname", txtpatientname.Text)
                    objcmd.Parameters.AddWithValue("@fromdate", dtpfrom.Text)
                    objcmd.Parameters.AddWithValue("@todate", dtpto.Text)
                    objcmd.Parameters.AddWithValue("@certificatedate", todaydate.Text)
                    objcmd.Parameters.AddWithValue("@dieasesname", TextBox1.Text)
                    objcmd.Parameters.AddWithValue("@gender", cmbgender.Text)
                    objcmd.Parameters.AddWithValue("@drname", cmbdoctor.Text)
                    objcmd.Parameters.AddWithValue("@pid", lblpid.Text)
                    ' edit is passed as the @id value, so the UPDATE touches only the row that
                    ' editdetial loaded.
                    objcmd.Parameters.AddWithValue("@id", edit)
                    objcmd.ExecuteNonQuery()
                    certificate_print.pname = txtpatientname.Text
                    certificate_print.whichs = "fitness"
                    certificate_print.ID = edit
                    certificate_print.Label1.Text = lblpid.Text
                    certificate_print.ShowDialog()
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        txtpatientname.Text = TextBox2.Text
    End Sub
    ''' <summary>
    ''' Fills every field from the first certificate row whose id equals edit. The fields are
    ''' cleared first so that values from an earlier state don't survive.
    ''' </summary>
    Function editdetial()
        Try
            Dim objds As New DataSet
            Dim objdr As DataRow
            Dim objadp As New SqlDataAdapter
            cmbpatientname.Text = ""
            cmbgender.Text = ""
            txtpatientname.Text = ""
            TextBox1.Text = ""
            TextBox2.Text = ""
            cmbdoctor.Text = ""
            lblpid.Text = ""
            todaydate.Text = Now.ToString("dd/MM/yyyy")
            objadp = New SqlDataAdapter("Select * from certificate where id=@id", objshelper.con)
            objadp.SelectCommand.Parameters.AddWithValue("@id", edit)
            objds.Clear()
            objadp.Fill(objds)
            ' Assigning a DBNull column to Text raises an exception. The catch shows it, and the
            ' fields after that point stay cleared.
            cmbpatientname.Text = objds.Tables(0).Rows(0)("pname")
            ' Setting TextBox2 also fills txtpatientname through its TextChanged handler, so a
            ' later save keeps the loaded name.
            TextBox2.Text = objds.Tables(0).Rows(0)("pname")
            cmbgender.Text = objds.Tables(0).Rows(0)("gender")
            cmbpatientname.Text = objds.Tables(0).Rows(0)("pname")
            ' The certificate date comes back exactly as stored, so an edited certificate keeps
            ' its original date rather than today's.
            todaydate.Text = objds.Tables(0).Rows(0)("certificatedate")
            TextBox1.Text = objds.Tables(0).Rows(0)("dieasesname")
            dtpfrom.Text = objds.Tables(0).Rows(0)("fromdate")
            dtpto.Text = objds.Tables(0).Rows(0)("todate")
            cmbdoctor.Text = objds.Tables(0).Rows(0)("drname")
            lblpid.Text = objds.Tables(0).Rows(0)("pid")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' The patient picker is opened without waiting for it, after being marked with
            ' "fitness" as its caller kind.
            selectfitnesspatient.what = "fitness"
            selectfitnesspatient.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim obj As New Searchcertificate
            obj.MdiParent = MDIMain
            obj.Dock = DockStyle.Fill
            obj.whichreport = "fitness"
            ' Closing first clears edit and disposes this form. The new search form is a separate
            ' instance, so it can still be shown afterwards.
            Me.Close()
            obj.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
