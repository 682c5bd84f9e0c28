' Lets the user enter or edit a fitness certificate stored in the certificate2 table and then open
' a print dialog for it. On load, the form opens the shared connection, blanks the fields and
' fills the doctor list from the user's defaultdata row. If edit holds a record id, the form then
' fills every field from that row through filldataall. Saving checks the user's permission, then
' inserts when edit is empty or updates the row matching both pid and edit. Editing the weight
' recomputes BMI into txtbmi, and closing the form clears edit.
Namespace gp
Public Class fitnesscertificate2
    ''' <summary>
    ''' Every query and command in the form runs on objshelper.con, which Load opens, so no command
    ''' here opens the connection itself.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' An empty value means insert mode; any other value is the certificate2 id to load and update,
    ''' and Load reads it, so it must hold the id before the form loads.
    ''' </summary>
    Public edit As String
    Dim permissions As New PermissionCheck
    Private Sub fitnesscertificate2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub fitnesscertificate2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Clearing edit means a later load of this instance starts blank in insert mode
            ' instead of reloading the last record.
            edit = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Sub fitnesscertificate2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub fitnesscertificate2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection is opened only when closed, so a repeated load reuses the already
            ' open connection.
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            txtpatient.Text = ""
            cmbgender.Text = ""
            cmbdoctor.Text = ""
            lblpid.Text = ""
            txtage.Text = ""
            txttime.Text = ""
            txtmark.Text = ""
            txtheight.Text = ""
            txtweight.Text = ""
            txtbmi.Text = ""
            txtpulse.Text = ""
            txtbp.Text = ""
            cmbblood.Text = ""
            cmbdoctor.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmbdoctor.AutoCompleteSource = AutoCompleteSource.ListItems
            ' The date is kept as dd/MM/yyyy text, and that text is what gets saved in cdate.
            dtcdate.Text = Now.ToString("dd/MM/yyyy")
            Dim myDataAdapter As New SqlClient.SqlDataAdapter
            Dim myData As New DataSet
            myDataAdapter = New SqlClient.SqlDataAdapter("select * from defaultdata where username=@username", objshelper.con)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            myData.Clear()
            myDataAdapter.Fill(myData)
            ' A user without a defaultdata row is treated as "All", so a saved certificate named
            ' by edit still loads. A value of "All" lists every doctor; any other value is used
            ' as the only doctor name.
            If myData.Tables(0).Rows.Count = 0 OrElse myData.Tables(0).Rows(0)("defaultdr").ToString = "All" Then

                Dim myDataAdapter5 As New SqlClient.SqlDataAdapter
                Dim myData5 As New DataSet
                myDataAdapter5 = New SqlClient.SqlDataAdapter("Select name from doctmast", objshelper.con)
                myDataAdapter5.Fill(myData5)
                cmbdoctor.Items.Clear()
                For i As Integer = 0 To myData5.Tables(0).Rows.Count - 1
                    cmbdoctor.Items.Add(myData5.Tables(0).Rows(i)("name"))
                Next
            Else
                cmbdoctor.Items.Clear()
                cmbdoctor.Text = myData.Tables(0).Rows(0)("defaultdr").ToString
            End If
            ' This runs after the doctor list is built, so the saved doctor written by filldataall
            ' overrides the default doctor set above.
            If Not edit = "" Then
                filldataall()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Fitness_Certificate_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim myRect As New Rectangle(0, 0, Me.Width, Me.Height)

            Dim myBrush As Drawing.Brush
            ' The gradient's end colour is the setting row with id 2 converted to an ARGB integer.
            ' If that value is not numeric, the exception is swallowed and the background is left
            ' unpainted.
            myBrush = New System.Drawing.Drawing2D.LinearGradientBrush(myRect, Color.Beige, Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(myBrush, myRect)
            myBrush.Dispose()

        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            ' Saving goes ahead only when the permission check returns True; otherwise the user
            ' just gets the message below.
            If permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Certificates", "True", "True") = True Then
                Dim myCommand As New SqlClient.SqlCommand
                Dim strsql As String
                ' In insert mode the new row's id is not read back, so the print dialog receives
                ' only the name and pid, not an ID.
                If edit = "" Then
                    strsql = "INSERT INTO [certificate2]([pid],[pname],[type],[age],[cdate],[time],[mark],[ht],[wt],[bmi],[pulse],[bp],[blood],[doctor])VALUES(@pid,@pname,@type,@age,@cdate,@time,@mark,@ht,@wt,@bmi,@pulse,@bp,@blood,@doctor)"
                    myCommand = New SqlClient.SqlCommand(strsql, objshelper.con)
                    myCommand.Parameters.AddWithValue("@pid", lblpid.Text)
                    myCommand.Parameters.AddWithValue("@pname", txtpatient.Text)
                    myCommand.Parameters.AddWithValue("@type", cmbgender.Text)
                    myCommand.Parameters.AddWithValue("@age", txtage.Text)
                    myCommand.Parameters.AddWithValue("@cdate", dtcdate.Text)
                    myCommand.Parameters.AddWithValue("@time", txttime.Text)
                    myCommand.Parameters.AddWithValue("@mark", txtmark.Text)
                    myCommand.Parameters.AddWithValue("@ht", txtheight.Text)
                    myCommand.Parameters.AddWithValue("@wt", txtweight.Text)
                    myCommand.Parameters.AddWithValue("@bmi", txtbmi.Text)
                    myCommand.Parameters.AddWithValue("@pulse", txtpulse.Text)
                    myCommand.Parameters.AddWithValue("@bp", txtbp.Text)
                    myCommand.Parameters.AddWithValue("@blood", cmbblood.Text)
                    myCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                    myCommand.ExecuteNonQuery()
                    ' txtpatientname mirrors txtpatient through its TextChanged handler, so this
                    ' is the typed patient name.
                    certificate_print.pname = txtpatientname.Text
                    certificate_print.whichs = "fitness2"
                    certificate_print.Label1.Text = lblpid.Text
                    certificate_print.ShowDialog()
                Else
                    ' The row must match both the displayed pid and the edit id. If lblpid no
                    ' longer matches, no row changes, and no error follows because the affected
                    ' count is not checked.
                    strsql = "UPDATE [certificate2] SET [pname]= @pname,[type]=@type,[age]=@age,[cdate] = @cdate,[time]=@time,[mark]=@mark ,[ht]=@ht ,[wt]=@wt ,[bmi]=@bmi ,[pulse]=@pulse ,[bp]=@bp ,[blood]=@blood ,[doctor]=@doctor Where pid=@pid and id=@id"
                    myCommand = New SqlClient.SqlCommand(strsql, objshelper.con)
                    myCommand.Parameters.AddWithValue("@pname", txtpatient.Text)
                    myCommand.Parameters.AddWithValue("@type", cmbgender.Text)
                    myCommand.Parameters.AddWithValue("@age", txtage.Text)
                    myCommand.Parameters.AddWithValue("@cdate", dtcdate.Text)
                    myCommand.Parameters.AddWithValue("@time", txttime.Text)
                    myCommand.Parameters.AddWithValue("@mark", txtmark.Text)
                    myCommand.Parameters.AddWithValue("@ht", txtheight.Text)
                    myCommand.Parameters.AddWithValue("@wt", txtweight.Text)
                    myCommand.Parameters.AddWithValue("@bmi", txtbmi.Text)
                    myCommand.Parameters.AddWithValue("@pulse", txtpulse.Text)
                    myCommand.Parameters.AddWithValue("@bp", txtbp.Text)
                    myCommand.Parameters.AddWithValue("@blood", cmbblood.Text)
                    myCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
                    myCommand.Parameters.AddWithValue("@pid", lblpid.Text)
                    myCommand.Parameters.AddWithValue("@id", edit)
                    myCommand.ExecuteNonQuery()

                    certificate_print.pname = txtpatientname.Text
                    certificate_print.whichs = "fitness2"
                    certificate_print.ID = edit
                    certificate_print.Label1.Text = lblpid.Text
                    certificate_print.ShowDialog()
                End If
            Else
                MessageBox.Show("Please Contact Your Administrator")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Converts cm to inches and kg to pounds, then applies the imperial formula weight / height² ×
    ''' 703 and writes the result to txtbmi, returning nothing. For height 170 and weight 70, that
    ''' is 154.28 / 66.93² × 703, about 24.2. Non-numeric text throws and is swallowed, leaving
    ''' txtbmi unchanged.
    ''' </summary>
    Private Function BMI(ByVal height, ByVal weight)
        Try
            Dim bmiValue As Object
            If (height.ToString <> "") And (weight.ToString <> "") Then
                weight = weight * 2.204
                height = height / 2.54
                bmiValue = (weight / (height * height)) * 703
                Dim x = Math.Round(bmiValue, 1)
                ' A negative input gives a negative BMI, and 0/0 gives NaN, which fails this test;
                ' both show as 0.
                If x >= 0 Then
                    txtbmi.Text = x
                Else
                    txtbmi.Text = 0
                End If
                ' A zero height with a non-zero weight yields an infinite result that passes the
                ' test above, so its text is replaced with 0 here.
                If txtbmi.Text = "Infinity" Then
                    txtbmi.Text = 0
                End If
            End If
        Catch ex As Exception
        End Try
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Keeps the hidden name field in step; this is the value both save paths send to
    ''' certificate_print.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatient.TextChanged
        txtpatientname.Text = txtpatient.Text
    End Sub

    ''' <summary>
    ''' Resets the same entry fields as Load, but leaves cmbdoctor and edit untouched, so the
    ''' current mode and doctor stay as they are.
    ''' </summary>
    Public Function editdetial()
        Try
            txtpatient.Text = ""
            cmbgender.Text = ""
            lblpid.Text = ""
            txtage.Text = ""
            txttime.Text = ""
            txtmark.Text = ""
            txtheight.Text = ""
            txtweight.Text = ""
            txtbmi.Text = ""
            txtpulse.Text = ""
            txtbp.Text = ""
            cmbblood.Text = ""
            dtcdate.Text = Now.ToString("dd/MM/yyyy")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Try
            ' The selection form is opened modeless, so this form stays usable while it is open.
            selectfitnesspatient2.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtweight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged
        ' Only weight edits trigger the recalculation; a later height change leaves txtbmi as it
        ' is until the weight changes again.
        BMI(txtheight.Text.Trim, txtweight.Text.Trim)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' The edit form is shown modally, so this handler waits until it closes.
            editmedicalcertificate.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Loads the certificate2 row whose id equals edit into the fields. If no row matches, Rows(0)
    ''' throws and the error is swallowed, so the fields keep their previous values. A null column
    ''' throws on conversion, so every field after it stays unfilled.
    ''' </summary>
    Public Function filldataall()
        Try
            Dim myData As New DataSet
            Dim myDataAdapter As New SqlClient.SqlDataAdapter
            myDataAdapter = New SqlClient.SqlDataAdapter("Select * from certificate2 where id=@id", objshelper.con)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@id", edit)
            myData.Clear()
            myDataAdapter.Fill(myData)
            lblpid.Text = myData.Tables(0).Rows(0).Item("pid")
            txtpatient.Text = myData.Tables(0).Rows(0).Item("pname")
            cmbgender.Text = myData.Tables(0).Rows(0).Item("type")
            txtage.Text = myData.Tables(0).Rows(0).Item("age")
            dtcdate.Text = myData.Tables(0).Rows(0).Item("cdate")
            txttime.Text = myData.Tables(0).Rows(0).Item("time")
            txtmark.Text = myData.Tables(0).Rows(0).Item("mark")
            txtheight.Text = myData.Tables(0).Rows(0).Item("ht")
            ' Setting the weight fires the BMI recalculation from the height loaded just above.
            txtweight.Text = myData.Tables(0).Rows(0).Item("wt")
            ' Written after the weight, so the stored BMI replaces the value just recalculated.
            txtbmi.Text = myData.Tables(0).Rows(0).Item("bmi")
            txtpulse.Text = myData.Tables(0).Rows(0).Item("pulse")
            txtbp.Text = myData.Tables(0).Rows(0).Item("bp")
            cmbblood.Text = myData.Tables(0).Rows(0).Item("blood")
            cmbdoctor.Text = myData.Tables(0).Rows(0).Item("doctor")
            myDataAdapter.Dispose()
            myData.Dispose()
        Catch ex As Exception

        End Try


    End Function
End Class
End Namespace
