' Manages media files attached to a patient's visits. On load it picks a base folder from
' gapath.bin beside the executable, or a gallary subfolder, takes the patient id and name from an
' open OPD form, and lists that patient's visits from visitdetails. Selecting a visit stores its
' id in vno, creates the folder path & vno if missing, and lists its files. Adding copies chosen
' files into that folder, activating an item opens it, and removing deletes it from disk and list.
' Every file path is built from path and vno, so a visit should be selected before files are added
' or removed.
Namespace gp
Public Class Gallary
    ''' <summary>
    ''' Id of the selected visit; it stays 0 until a visit is picked, so files added earlier land in
    ''' the folder path &amp; "0".
    ''' </summary>
    Public vno As Integer
    Private Sub Gallary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub Gallary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Dim f1 As String
    Dim sqlherper As New vellenix.Data.SqlHelper
    Private path As String

    Private Sub Gallary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            If System.IO.File.Exists(Application.StartupPath & "\gapath.bin") Then
                ' Later paths append vno directly to this text, so the file's content must end
                ' with a backslash; for example "D:\media\" with vno 12 gives the folder
                ' "D:\media\12".
                path = System.IO.File.ReadAllText(Application.StartupPath & "\gapath.bin")
            Else

                path = Application.StartupPath & "\gallary\"
            End If
        Catch ex As Exception

        End Try
        Try
            gallarylist.Clear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            If sqlherper.con.State = ConnectionState.Closed Then sqlherper.con.Open()
            ' Mono makes the gallery the active MDI child before its Load, so the OPD that opened it is
            ' then found among the children.
            Dim frmopd As OPD = If(TryCast(MDIMain.ActiveMdiChild, OPD), MDIMain.MdiChildren.OfType(Of OPD)().FirstOrDefault())
            Try
                Dim da As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                ' Each row becomes one list item whose text is the visit date and whose first
                ' subitem holds the visit id, which the selection handlers read back.
                da = New SqlClient.SqlDataAdapter("Select distinct visitdate,id from visitdetails where patientid=@patientid", sqlherper.con)
                ' Without an open OPD form, frmopd is Nothing, this throws and the visit list
                ' stays empty.
                da.SelectCommand.Parameters.AddWithValue("@patientid", frmopd.txtpatientid.Text)
                ds.Clear()
                da.Fill(ds)
                visitlist.Items.Clear()
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    visitlist.Items.Add(ds.Tables(0).Rows(i).Item(0))
                    visitlist.Items(visitlist.Items.Count - 1).SubItems.Add(ds.Tables(0).Rows(i).Item(1))
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                lblpatient.Text = frmopd.txtpatientid.Text
                lblpatientname.Text = frmopd.txtpatientname.Text
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnaddmedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaddmedia.Click
        Try
            If openfile.ShowDialog = Windows.Forms.DialogResult.OK Then
                checkdir(vno)
                For Each myfile As String In openfile.FileNames
                    ' If one copy fails, the catch below ends the loop silently, so later files
                    ' are skipped while items already added stay in the list.
                    FileCopy(myfile, path & vno.ToString & "\" & My.Computer.FileSystem.GetFileInfo(myfile).Name)
                    f1 = My.Computer.FileSystem.GetFileInfo(myfile).Name
                    ' The number from checkext is the item's image index in the list's image list.
                    gallarylist.Items.Add(f1, checkext(f1))
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Maps an extension to an image index: 3 for images, 1 for audio and video, 2 for PDF and 0
    ''' otherwise. The comparison is case-sensitive, so "scan.JPG" gets 0.
    ''' </summary>
    Function checkext(ByVal fname As String) As Integer

        Try
            Dim ext As String = My.Computer.FileSystem.GetFileInfo(fname).Extension
            If ext = ".jpg" Or ext = ".jpeg" Or ext = ".png" Or ext = ".bmp" Then
                Return 3
            ElseIf ext = ".avi" Or ext = ".mp4" Or ext = ".3gp" Or ext = ".mp3" Or ext = ".wav" Or ext = ".wmv" Then
                Return 1
            ElseIf ext = ".pdf" Then
                Return 2
            Else
                Return 0
            End If
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Creates the visit folder when absent; any failure is swallowed and the function returns no
    ''' value.
    ''' </summary>
    Function checkdir(ByVal vno As Integer)
        Try

            If Not IO.Directory.Exists(path & vno.ToString()) Then IO.Directory.CreateDirectory(path & vno.ToString())
        Catch ex As Exception

        End Try
    End Function

    Private Sub visitlist_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles visitlist.ItemActivate
        Try
            checkdir(CInt(visitlist.SelectedItems(0).SubItems(1).Text))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub visitlist_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles visitlist.SelectedIndexChanged
        Try
            ' This handler also fires when the selection is cleared, and SelectedItems(0) then
            ' throws, which the outer catch absorbs. A visit id of "0" leaves vno and the file
            ' list unchanged.
            If visitlist.SelectedItems(0).SubItems(1).Text <> 0 Then
                vno = CType(visitlist.SelectedItems(0).SubItems(1).Text, Integer)
                Try
                    checkdir(visitlist.SelectedItems(0).SubItems(1).Text)
                Catch ex As Exception

                End Try
                Try
                    loadfile(visitlist.SelectedItems(0).SubItems(1).Text)
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists the folder for the field vno rather than the argument; the caller sets vno just before
    ''' calling, so both match.
    ''' </summary>
    Function loadfile(ByVal vn As Integer)
        Try
            gallarylist.Clear()

            For Each files As String In My.Computer.FileSystem.GetFiles(path & vno.ToString())
                f1 = My.Computer.FileSystem.GetFileInfo(files).Name
                gallarylist.Items.Add(f1, checkext(f1))
            Next
           
        Catch ex As Exception

        End Try
    End Function

    Private Sub gallarylist_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles gallarylist.ItemActivate
        Try
            ' Opens the file with the program the shell associates with its type.
            System.Diagnostics.Process.Start(path & vno.ToString() & "\" & gallarylist.SelectedItems(0).Text)
          
        Catch ex As Exception

        End Try
    End Sub

    Private Sub gallarylist_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gallarylist.SelectedIndexChanged

    End Sub

    Private Sub btnremovemedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnremovemedia.Click
        Try
            ' The file is deleted from disk first; if that throws, the next line is skipped and
            ' the list item stays.
            My.Computer.FileSystem.DeleteFile(path & vno.ToString() & "\" & gallarylist.SelectedItems(0).Text)
            gallarylist.Items(gallarylist.SelectedItems(0).Index).Remove()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
