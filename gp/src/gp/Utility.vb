Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Public Class Utility
    Dim objshelper As New SqlHelper
    
    ''' <summary>
    ''' Runs the box text as a non-query on the connection opened at load, then overwrites TextBox1
    ''' with a banner and either a success line or the exception message; the function returns no
    ''' value.
    ''' </summary>
    Public Function executequ(ByVal s As String)
        Try
            Dim cmd As New SqlCommand
            cmd = New SqlCommand(s, objshelper.con)
            cmd.ExecuteNonQuery()
            TextBox1.Text = vbNewLine & "********************GP****************"
            TextBox1.Text = TextBox1.Text & vbNewLine & "Query Execute Successfully"
        Catch ex As Exception
            TextBox1.Text = vbNewLine & vbNewLine & "********************GP ERROR**************"
            TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message
        End Try
    End Function

    Public Function getvalue(ByVal inquery As String) As String
        ' Passes the connection string SqlHelper.strCon rather than the form's open connection; on
        ' F3 the scalar result replaces the typed query.
        Return objshelper.ExecuteScalarValue(SqlHelper.strCon, inquery)
    End Function
    ''' <summary>
    ''' F2 executes, F3 fetches a scalar, F6 lists rows, F1 clears and Escape closes; Enter closes
    ''' only on exactly "exit" or "EXIT", so "Exit" stays open.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.F2 Then
            executequ(TextBox1.Text)
        End If
        If e.KeyCode = Keys.F3 Then
            TextBox1.Text = getvalue(TextBox1.Text)
        End If
        If e.KeyCode = Keys.F1 Then
            TextBox1.Text = ""
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.F6 Then
            TextBox1.Text = viewdetail(TextBox1.Text)
        End If
        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text = "exit" Or TextBox1.Text = "EXIT" Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Utility_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    Private Sub Utility_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            TextBox1.Text = ""
        Catch ex As Exception

        End Try

    End Sub


    Private Sub Utility_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

        Catch ex As Exception

        End Try

    End Sub


    Private Sub Utility_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The connection is opened only when Closed; if opening fails, the error shows in the
            ' box and later F2 and F6 queries report their own errors.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
        Catch ex As Exception
            TextBox1.Text = vbNewLine & vbNewLine & "********************GP ERROR**************"
            TextBox1.Text = TextBox1.Text & vbNewLine & ex.Message

        End Try

    End Sub


    ''' <summary>
    ''' Only the first table of the filled DataSet is read, so a batch returning several result sets
    ''' shows just the first.
    ''' </summary>
    Public Function viewdetail(ByVal com As String) As String
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New System.Data.DataSet
            Dim r, c As Integer
            da = New SqlClient.SqlDataAdapter(com, objshelper.con)
            ds.Clear()
            da.Fill(ds)
            Dim strr As String
            For r = 0 To ds.Tables(0).Rows.Count - 1
                For c = 0 To ds.Tables(0).Columns.Count - 1
                    ' Cells whose text is empty are skipped, and DBNull values give empty text.
                    If ds.Tables(0).Rows(r).Item(c).ToString <> "" Then
                        ' strr starts as Nothing, which VB compares equal to "", so the first
                        ' value of the whole result gets " --> " and every later value
                        ' "==>value-->"; row (1, "a") yields "1 --> ==>a-->".
                        If strr = "" Then
                            strr = ds.Tables(0).Rows(r).Item(c) & " --> "
                        Else
                            strr = strr & "==>" & ds.Tables(0).Rows(r).Item(c) & "-->"
                        End If
                    End If
                Next
                ' Every row adds a blank line, even when all its cells were skipped.
                strr = strr & vbNewLine & vbNewLine
            Next r
            Return strr
        Catch ex As Exception
            ' The message is returned so F6 shows the error in the box.
            Return ex.Message
        End Try

    End Function

End Class
End Namespace
