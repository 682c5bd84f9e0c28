Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Lists the certificates of the certificate table, newest first, for editing, printing or
''' deleting. whichreport (fitness, referring, sickness or xray) limits the list to that kind; left
''' empty, every kind is listed.
''' </summary>
Public Class Searchcertificate
    ''' <summary>
    ''' Lists stored certificates for search, edit, print and delete. Load clears both search boxes
    ''' and calls getdetail, which every filter, edit and delete path also calls to rebuild the
    ''' grid. getdetail filters the certificate table by the type from certtype and by prefix
    ''' matches on patient name and id. Edit and print read the current grid row and hand its id and
    ''' type to a dialog, and edit and delete first check the user's Certificates permission.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck
    ''' <summary>
    ''' Set by the caller before the form loads. The values fitness, referring, sickness and xray
    ''' select a type, and anything else lists all types.
    ''' </summary>
    Public whichreport As String

    Private Sub Searchcertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Searchcertificate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Searchcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtname.Text = ""
            txtpid.Text = ""
            getdetail()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The type text the certificate table stores for whichreport; % for every type.
    ''' </summary>
    Function certtype() As String
        Select Case whichreport
            Case "fitness"
                Return "Fitness"
            Case "referring"
                Return "Referring"
            Case "sickness"
                Return "Sickness"
            Case "xray"
                ' The xray type is stored in lower case, unlike the other three, and btnedit
                ' matches the same spelling.
                Return "xray"
        End Select
        ' Used with like, "%" matches every type, so an empty or unknown whichreport filters
        ' nothing.
        Return "%"
    End Function

    ''' <summary>
    ''' Fills the grid with the certificates whose name and patient id start with the search boxes.
    ''' </summary>
    Function getdetail()
        Try
            ' Rows are cleared first so that row i of the grid is the row just added for table row
            ' i.
            dgvcertificate.Rows.Clear()
            Dim da As New SqlDataAdapter("Select * from certificate where type like @type and pname like @pname and pid like @pid order by id desc", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@type", certtype())
            ' The trailing % turns each box into a prefix match: "Ra" finds names starting with
            ' Ra, and an empty box matches every row.
            da.SelectCommand.Parameters.AddWithValue("@pname", txtname.Text.Trim & "%")
            da.SelectCommand.Parameters.AddWithValue("@pid", txtpid.Text.Trim & "%")
            Dim ds As New DataSet
            da.Fill(ds)
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dgvcertificate.Rows.Add()
                dgvcertificate.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i).Item("id")
                dgvcertificate.Rows(i).Cells("pid").Value = ds.Tables(0).Rows(i).Item("pid")
                dgvcertificate.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i).Item("pname")
                dgvcertificate.Rows(i).Cells("certitype").Value = ds.Tables(0).Rows(i).Item("type")
                ' Referring letters are dated by their from date, the others by the certificate date.
                If ds.Tables(0).Rows(i).Item("type").ToString = "Referring" Then
                    dgvcertificate.Rows(i).Cells("certidate").Value = ds.Tables(0).Rows(i).Item("fromdate")
                Else
                    dgvcertificate.Rows(i).Cells("certidate").Value = ds.Tables(0).Rows(i).Item("certificatedate")
                End If
                dgvcertificate.Rows(i).Cells("dr").Value = ds.Tables(0).Rows(i).Item("drname")
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        getdetail()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Clearing both boxes before getdetail lists every certificate of the chosen type again.
        txtname.Text = ""
        txtpid.Text = ""
        getdetail()
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            ' The permission is checked before any row is read, so a refused user sees only the
            ' message.
            If Not permissions.ChkUserPermissionEdit(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                MessageBox.Show("Please Contact Your Administrator")
                Exit Sub
            End If
            ' With no current row this throws, and the message box shows the error.
            Dim id As String = dgvcertificate.CurrentRow.Cells("id").Value.ToString
            ' Each kind opens its own screen, which loads the certificate whose id is in edit.
            Select Case dgvcertificate.CurrentRow.Cells("certitype").Value.ToString
                Case "Fitness"
                    Fitness_Certificate.edit = id
                    Fitness_Certificate.ShowDialog()
                Case "Referring"
                    Refferingletter.edit = id
                    Refferingletter.ShowDialog()
                Case "Sickness"
                    Sickness.edit = id
                    Sickness.ShowDialog()
                Case "xray"
                    Formxraycertificate.edit = id
                    Formxraycertificate.ShowDialog()
            End Select
            ' ShowDialog blocks, so this reload runs after the edit screen closes and shows any
            ' changes it made. A type other than the four cases opens nothing but still reloads.
            getdetail()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            certificate_print.pname = dgvcertificate.CurrentRow.Cells("patientname").Value.ToString
            ' The type is lowercased, so "Fitness" is passed as "fitness", and "xray" is already
            ' lower case.
            certificate_print.whichs = dgvcertificate.CurrentRow.Cells("certitype").Value.ToString.ToLower
            certificate_print.ID = dgvcertificate.CurrentRow.Cells("id").Value.ToString
            certificate_print.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            If Not permissions.ChkUserPermissionDelete(MDIMain.lbluname.Text, "Certificates", "True", "True") Then
                MessageBox.Show("Please Contact Your Administrator")
                Exit Sub
            End If
            ' The id is taken before the confirmation box, so it is the row that was current when
            ' the button was pressed.
            Dim idvalue As Object = dgvcertificate.CurrentRow.Cells("id").Value
            If MsgBox("Do you want to delete this certificate", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                ' ExecuteNonQuery needs an open connection, so it is opened only when closed, and
                ' it is left open afterwards.
                If objshelper.con.State = ConnectionState.Closed Then
                    objshelper.con.Open()
                End If
                Dim cmd As New SqlCommand("delete from certificate where id=@id", objshelper.con)
                cmd.Parameters.AddWithValue("@id", idvalue)
                cmd.ExecuteNonQuery()
                MsgBox("Deleted Successfully")
                ' Reloading with the current search boxes removes the deleted row from the grid.
                getdetail()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
