' Answers yes-or-no permission questions for a user on a named form by looking for matching rows
' in UserPermissionMast. Each of the four functions builds its own parameterized SELECT over the
' objhelper connection, fills a fresh DataSet and returns True when at least one row comes back.
' The general check filters on form, user and status, and the Save, Edit and Delete variants add
' one more column to that same filter. No state other than the helper is kept between calls, so
' they can be called in any order.
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Imports System.DBNull

Namespace gp
Public Class PermissionCheck
    Dim objclscommonfun As Object
    Public objfrm As Form
    ''' <summary>
    ''' Every query below runs over this connection. Fill opens it for the query if it is closed and
    ''' leaves it in the state it found it.
    ''' </summary>
    Dim objhelper As New gp.vellenix.Data.SqlHelper
    Public Function ChkUserPermission(ByVal uname As String, ByVal fname As String, ByVal status As String) As Boolean


        Try
            Dim cmd As New SqlDataAdapter
            Dim ds As New DataSet
            cmd = New SqlDataAdapter("Select * from UserPermissionMast where formname=@formname AND username=@username AND Status=@status", objhelper.con)
            ' If(...,"") turns a Nothing argument into an empty string. A missing name then
            ' matches only rows whose column holds an empty string, instead of making the call
            ' fail.
            cmd.SelectCommand.Parameters.AddWithValue("@formname", If(fname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@username", If(uname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@status", If(status, ""))
            ds.Clear()
            cmd.Fill(ds)
            ' Fill creates the result table even when nothing matches, so Tables(0) exists. One
            ' match or several duplicate rows both give True.
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False

            End If

        Catch ex As Exception
            ' Any failure, such as an unreachable server or a bad column name, is reported as no
            ' permission rather than raised to the caller.
            Return False
        End Try

    End Function
    Public Function ChkUserPermissionSave(ByVal uname As String, ByVal fname As String, ByVal status As String, ByVal save As String) As Boolean


        Try
            Dim cmd As New SqlDataAdapter
            Dim ds As New DataSet
            ' Because of the extra Save condition, a user whose form and status match but whose
            ' Save value differs gets False here, while ChkUserPermission still returns True for
            ' the same user and form.
            cmd = New SqlDataAdapter(" Select * from UserPermissionMast where formname=@formname and username=@username and Status=@status and [Save]=@save", objhelper.con)
            cmd.SelectCommand.Parameters.AddWithValue("@formname", If(fname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@username", If(uname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@status", If(status, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@save", If(save, ""))
            ds.Clear()
            cmd.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Function ChkUserPermissionEdit(ByVal uname As String, ByVal fname As String, ByVal status As String, ByVal Edit As String) As Boolean


        Try
            Dim cmd As New SqlDataAdapter
            Dim ds As New DataSet
            cmd = New SqlDataAdapter(" Select * from UserPermissionMast where formname=@formname and username=@username and Status=@status and Edit=@edit", objhelper.con)
            cmd.SelectCommand.Parameters.AddWithValue("@formname", If(fname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@username", If(uname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@status", If(status, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@edit", If(Edit, ""))
            ds.Clear()
            cmd.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Function ChkUserPermissionDelete(ByVal uname As String, ByVal fname As String, ByVal status As String, ByVal Delete As String) As Boolean


        Try
            Dim cmd As New SqlDataAdapter
            Dim ds As New DataSet
            ' Delete is a SQL keyword, so the column name has to stay in brackets for the
            ' statement to parse.
            cmd = New SqlDataAdapter(" Select * from UserPermissionMast where formname=@formname and username=@username and Status=@status and [Delete]=@delete", objhelper.con)
            cmd.SelectCommand.Parameters.AddWithValue("@formname", If(fname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@username", If(uname, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@status", If(status, ""))
            cmd.SelectCommand.Parameters.AddWithValue("@delete", If(Delete, ""))
            ds.Clear()
            cmd.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function
End Class
End Namespace
