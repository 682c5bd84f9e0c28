' Lets a user attach up to four pictures, each with a description, to the visit of the patient
' shown in the active OPD window, and stores them in one visitimage row keyed by visit number. On
' load it copies the patient id, name and visit number from that window, then loaddata fills the
' four slots from the database. A picture enters a slot from a file dialog or through chkimg,
' which reads a temp\imgN.bin file; chkimg also clears a slot. A timer shows each slot's delete
' button only while that slot holds a picture. Saving writes the descriptions first, then each
' picture as BMP bytes, all through the connection held by objhelper.
Imports gp.vellenix.Data
Imports System.Windows.Forms
Imports System.IO
Imports System.Data.SqlClient


Namespace gp
Public Class Imagexplorer
    ''' <summary>
    ''' Its con connection is opened in the Load handler and reused by every query and update on
    ''' this form, and its checkexist call decides between insert and update when saving.
    ''' </summary>
    Dim objhelper As New SqlHelper
    ''' <summary>
    ''' Public so other code can read which slot, "img1" to "img4", the camera dialog was last
    ''' opened for.
    ''' </summary>
    Public whichimg As String
    ''' <summary>
    ''' fs, fs1, fs2 and fs3 belong to slots 1 to 4. chkimg opens each one, and its clear code or
    ''' the form closing closes it. Reloading a slot also closes its previous stream.
    ''' </summary>
    Public fs As FileStream
    Public fs1 As FileStream
    Public fs2 As FileStream
    Public fs3 As FileStream


    Private Sub RibbonClientPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonClientPanel1.Click

    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosed, where streams are closed and the form disposed.
    ''' </summary>
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try

            Me.Close()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Slot 1 file picker; the other three handlers repeat this for their own picture box.
    ''' Cancelling the dialog leaves the slot unchanged, and a file that is not a readable image
    ''' throws inside FromFile and is discarded, so the old picture stays.
    ''' </summary>
    Private Sub btnimg1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimg1.Click
        Try

            Dim a As DialogResult = opfd.ShowDialog()
            If a = DialogResult.OK Then
                ' The old image is kept aside and disposed only after the new one is assigned, so
                ' the picture box never holds a disposed image. Disposing also releases the file
                ' lock that Image.FromFile keeps on its source file.
                Dim oldimg As Image = pic1.Image
                pic1.Image = Image.FromFile(opfd.FileName)
                If oldimg IsNot Nothing Then oldimg.Dispose()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for pic2.
    ''' </summary>
    Private Sub btnimg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimg2.Click
        Try

            Dim a As DialogResult = opfd.ShowDialog()
            If a = DialogResult.OK Then
                Dim oldimg As Image = pic2.Image
                pic2.Image = Image.FromFile(opfd.FileName)
                If oldimg IsNot Nothing Then oldimg.Dispose()
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for pic3.
    ''' </summary>
    Private Sub btnimg3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimg3.Click
        Try
            Dim a As DialogResult = opfd.ShowDialog()
            If a = DialogResult.OK Then
                Dim oldimg As Image = pic3.Image
                pic3.Image = Image.FromFile(opfd.FileName)
                If oldimg IsNot Nothing Then oldimg.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as slot 1, for pic4.
    ''' </summary>
    Private Sub btnimg4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimg4.Click
        Try
            Dim a As DialogResult = opfd.ShowDialog()
            If a = DialogResult.OK Then
                Dim oldimg As Image = pic4.Image
                pic4.Image = Image.FromFile(opfd.FileName)
                If oldimg IsNot Nothing Then oldimg.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each camera button stores its slot name in whichimg before showing webcame2 modally, so the
    ''' field holds that slot for the whole time the dialog is open.
    ''' </summary>
    Private Sub cam1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cam1.Click
        whichimg = "img1"
        webcame2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as cam1, for slot 2.
    ''' </summary>
    Private Sub cam2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cam2.Click
        Try
            whichimg = "img2"
            webcame2.ShowDialog()
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Same as cam1, for slot 3.
    ''' </summary>
    Private Sub cam3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cam3.Click
        Try
            whichimg = "img3"
            webcame2.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as cam1, for slot 4.
    ''' </summary>
    Private Sub cam4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cam4.Click
        Try
            whichimg = "img4"
            webcame2.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the preview only when the slot holds a picture; Previewimage.whichimg is set to the
    ''' slot number as a string before the modal call so it is in place when the dialog shows.
    ''' </summary>
    Private Sub pic1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1.Click

        Try
            If pic1.Image IsNot Nothing Then


                Previewimage.whichimg = "1"
                Previewimage.ShowDialog()
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Preview for slot 2, under the same empty-slot check as slot 1.
    ''' </summary>
    Private Sub pic2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic2.Click
        Try


            If pic2.Image IsNot Nothing Then
                Previewimage.whichimg = "2"
                Previewimage.ShowDialog()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Preview for slot 3, under the same empty-slot check as slot 1.
    ''' </summary>
    Private Sub pic3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic3.Click
        Try

            If pic3.Image IsNot Nothing Then
                Previewimage.whichimg = "3"
                Previewimage.ShowDialog()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Preview for slot 4, under the same empty-slot check as slot 1.
    ''' </summary>
    Private Sub pic4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic4.Click
        Try


            If pic4.Image IsNot Nothing Then
                Previewimage.whichimg = "4"
                Previewimage.ShowDialog()
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' A slot's picture can change in several handlers here, so each tick recomputes the visibility
    ''' of all four delete buttons instead of each handler updating its own. The result is that a
    ''' delete button is visible exactly when its picture box is not empty.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try


            If pic1.Image Is Nothing Then
                del1.Visible = False
            Else
                del1.Visible = True
            End If
            If pic2.Image Is Nothing Then
                del2.Visible = False
            Else
                del2.Visible = True
            End If
            If pic3.Image Is Nothing Then
                del3.Visible = False

            Else
                del3.Visible = True
            End If
            If pic4.Image Is Nothing Then
                del4.Visible = False
            Else
                del4.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The picture boxes are emptied by clear before the streams close, because images made by
    ''' Image.FromStream must not be drawn once their stream is closed. Each stream is closed only
    ''' if chkimg ever opened it for that slot.
    ''' </summary>
    Private Sub Imagexplorer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        clear()
        If fs IsNot Nothing Then fs.Close()
        If fs1 IsNot Nothing Then fs1.Close()
        If fs2 IsNot Nothing Then fs2.Close()
        If fs3 IsNot Nothing Then fs3.Close()
        ' Disposing here means the form's controls and resources are released right after closing.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The patient fields come from the active MDI child cast to OPD; if that child is missing or
    ''' not an OPD, the cast throws and the rest of this block is skipped, leaving the timer
    ''' unstarted.
    ''' </summary>
    Private Sub Imagexplorer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' State 0 is ConnectionState.Closed, so the shared connection is opened only when it
            ' is not already open.
            If objhelper.con.State = 0 Then
                objhelper.con.Open()
            End If
            Timer1.Enabled = True
            Timer1.Start()
            txtpid.Text = CType(MDIMain.ActiveMdiChild, OPD).txtpatientid.Text
            txtpname.Text = CType(MDIMain.ActiveMdiChild, OPD).txtpatientname.Text
            txtvisitno.Text = CType(MDIMain.ActiveMdiChild, OPD).txtvisitno.Text
        Catch ex As Exception

        End Try
        ' loaddata sits in its own Try so it still runs when the block above fails, although then
        ' txtvisitno may be empty and the query finds no row.
        Try
            loaddata()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The delete buttons pass the slot number times ten, which chkimg treats as a clear request:
    ''' del1 passes 10 for slot 1, del3 passes 30 for slot 3.
    ''' </summary>
    Private Sub del1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del1.Click
        Try

            chkimg(10)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clears slot 2 through chkimg code 20.
    ''' </summary>
    Private Sub del2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del2.Click
        Try
            chkimg(20)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears slot 3 through chkimg code 30.
    ''' </summary>
    Private Sub del3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del3.Click
        Try

            chkimg(30)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clears slot 4 through chkimg code 40.
    ''' </summary>
    Private Sub del4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del4.Click
        Try
            chkimg(40)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The which code picks one action: 1 to 4 load slot N from temp\imgN.bin through fs, fs1, fs2
    ''' or fs3, and 10, 20, 30 or 40 clear slot N and delete that file. Any other value does
    ''' nothing, and the function returns nothing. Any exception, such as a missing temp file, is
    ''' discarded, leaving the slot as it was.
    ''' </summary>
    Public Function chkimg(ByVal which As Integer)
        Try


            ' The new stream goes in a field and is not closed here, because Image.FromStream needs
            ' its stream open for as long as the image is in use.
            If which = 1 Then
                ' The new stream is opened and assigned before the old one is closed, so the
                ' picture box always refers to an image whose stream is still open.
                Dim oldfs As FileStream = fs
                fs = New FileStream(Application.StartupPath & "\temp\img1.bin", FileMode.Open, FileAccess.Read)
                pic1.Image = Image.FromStream(fs)
                If oldfs IsNot Nothing Then oldfs.Close()
            End If
            If which = 10 Then
                ' Clearing runs in a fixed order: detach the image, dispose it, close its stream,
                ' then delete the file. The delete comes last because the file cannot be removed
                ' while the stream still holds it open.
                Dim oldimg As Image = pic1.Image
                pic1.Image = Nothing
                If oldimg IsNot Nothing Then oldimg.Dispose()
                fs.Close()
                System.IO.File.Delete(Application.StartupPath & "\temp\img1.bin")
            End If

            ' Slot 2 load, same steps as slot 1, using fs1 and img2.bin.
            If which = 2 Then
                Dim oldfs As FileStream = fs1
                fs1 = New FileStream(Application.StartupPath & "\temp\img2.bin", FileMode.Open, FileAccess.Read)
                pic2.Image = Image.FromStream(fs1)
                If oldfs IsNot Nothing Then oldfs.Close()
            End If
            ' Slot 2 clear, same order as slot 1.
            If which = 20 Then
                Dim oldimg As Image = pic2.Image
                pic2.Image = Nothing
                If oldimg IsNot Nothing Then oldimg.Dispose()
                fs1.Close()
                System.IO.File.Delete(Application.StartupPath & "\temp\img2.bin")
            End If


            ' Slot 3 load, using fs2 and img3.bin.
            If which = 3 Then
                Dim oldfs As FileStream = fs2
                fs2 = New FileStream(Application.StartupPath & "\temp\img3.bin", FileMode.Open, FileAccess.Read)
                pic3.Image = Image.FromStream(fs2)
                If oldfs IsNot Nothing Then oldfs.Close()
            End If
            ' Slot 3 clear, same order as slot 1.
            If which = 30 Then
                Dim oldimg As Image = pic3.Image
                pic3.Image = Nothing
                If oldimg IsNot Nothing Then oldimg.Dispose()
                fs2.Close()
                System.IO.File.Delete(Application.StartupPath & "\temp\img3.bin")
            End If

            ' Slot 4 load, using fs3 and img4.bin.
            If which = 4 Then
                Dim oldfs As FileStream = fs3
                fs3 = New FileStream(Application.StartupPath & "\temp\img4.bin", FileMode.Open, FileAccess.Read)
                pic4.Image = Image.FromStream(fs3)
                If oldfs IsNot Nothing Then oldfs.Close()
            End If
            ' Slot 4 clear, same order as slot 1.
            If which = 40 Then
                Dim oldimg As Image = pic4.Image
                pic4.Image = Nothing
                If oldimg IsNot Nothing Then oldimg.Dispose()
                fs3.Close()
                System.IO.File.Delete(Application.StartupPath & "\temp\img4.bin")
            End If
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Empties the patient fields, all four picture boxes and all four descriptions. It neither
    ''' disposes the images nor closes the slot streams; the FormClosed handler does the stream
    ''' closing after calling it.
    ''' </summary>
    Function clear()
        Try
            txtpid.Text = ""
            txtvisitno.Text = ""
            txtpname.Text = ""
            pic1.Image = Nothing
            pic2.Image = Nothing
            pic3.Image = Nothing
            pic4.Image = Nothing
            desc1.Text = ""
            desc2.Text = ""
            desc3.Text = ""
            desc4.Text = ""
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' When checkexist reports no row for the visit number, a new visitimage row is inserted with
    ''' the ids and descriptions, and only the slots that hold a picture then get an image update.
    ''' Otherwise the descriptions are updated, and every slot is either overwritten or set to NULL,
    ''' so a slot emptied on screen also becomes empty in the stored row. Each statement runs as a
    ''' separate command, so if one fails, the ones before it have already run. The rethrows carry
    ''' the failure to the outer handler, which shows the error message in place of the success one.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            Dim cmd As SqlCommand
            Dim query As String
            Dim cmd2 As SqlCommand
            Dim Data() As Byte
            Try


                cmd = New SqlCommand
                cmd2 = New SqlCommand
                ' The visit number from txtvisitno is the key for every statement below, in both
                ' branches.
                If objhelper.checkexist("visitid", "visitimage", txtvisitno.Text) = False Then
                    query = "INSERT INTO [visitimage]([visitid],[patientid],[com1],[com2],[com3],[com4])VALUES(@visitid,@patientid,@com1,@com2,@com3,@com4)"
                    cmd = New SqlCommand(query, objhelper.con)
                    cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                    cmd.Parameters.AddWithValue("@patientid", txtpid.Text)
                    cmd.Parameters.AddWithValue("@com1", desc1.Text)
                    cmd.Parameters.AddWithValue("@com2", desc2.Text)
                    cmd.Parameters.AddWithValue("@com3", desc3.Text)
                    cmd.Parameters.AddWithValue("@com4", desc4.Text)
                    cmd.ExecuteNonQuery()
                    Try
                        If pic1.Image IsNot Nothing Then
                            ' Every picture is stored as BMP whatever format it was loaded from.
                            ' It is written to a temp file first, and that file's bytes become the
                            ' column value. The picture library writes outside System.IO, where
                            ' MONO_IOMAP does not map backslashes, so these paths use the system's.
                            pic1.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav1.bin"), Imaging.ImageFormat.Bmp)
                            ' ReadFile loads the whole temp file into Data, which then becomes the
                            ' value of the image parameter.
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav1.bin")
                            Dim sSQL As String = "Update visitimage set img1 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            ' The temp file is deleted in its own Try, so a failed delete does not
                            ' abort the save of the slots that follow.
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav1.bin")
                            Catch ex As Exception
                            End Try

                        End If
                        ' Slot 2 follows the same save-read-update-delete steps as slot 1.
                        If pic2.Image IsNot Nothing Then
                            pic2.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav2.bin"), Imaging.ImageFormat.Bmp)
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav2.bin")
                            Dim sSQL As String = "Update visitimage set img2 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav2.bin")
                            Catch ex As Exception
                            End Try
                        End If
                        ' Slot 3 follows the same save-read-update-delete steps as slot 1.
                        If pic3.Image IsNot Nothing Then
                            pic3.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav3.bin"), Imaging.ImageFormat.Bmp)
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav3.bin")
                            Dim sSQL As String = "Update visitimage set img3 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav3.bin")
                            Catch ex As Exception
                            End Try
                        End If
                        ' Slot 4 follows the same save-read-update-delete steps as slot 1.
                        If pic4.Image IsNot Nothing Then
                            pic4.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav4.bin"), Imaging.ImageFormat.Bmp)
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav4.bin")
                            Dim sSQL As String = "Update visitimage set img4 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav4.bin")
                            Catch ex As Exception
                            End Try
                        End If
                    Catch ex As Exception
                        Throw
                    End Try

                Else
                    ' The row already exists, so only the descriptions are changed here; the ids
                    ' stay as they were stored.
                    query = "UPDATE [visitimage] SET [com1] = @com1,[com2] = @com2,[com3] = @com3,[com4] = @com4 WHERE visitid=@visitid"
                    cmd = New SqlCommand(query, objhelper.con)
                    cmd.Parameters.AddWithValue("@com1", desc1.Text)
                    cmd.Parameters.AddWithValue("@com2", desc2.Text)
                    cmd.Parameters.AddWithValue("@com3", desc3.Text)
                    cmd.Parameters.AddWithValue("@com4", desc4.Text)
                    cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                    cmd.ExecuteNonQuery()
                    Try
                        ' Same BMP round trip as in the insert branch, but an empty slot falls to
                        ' the Else branch and clears the stored image.
                        If pic1.Image IsNot Nothing Then
                            pic1.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav1.bin"), Imaging.ImageFormat.Bmp)
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav1.bin")
                            Dim sSQL As String = "Update visitimage set img1 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav1.bin")
                            Catch ex As Exception
                            End Try
                        Else
                            ' Setting the column to NULL is what makes a picture deleted on screen
                            ' disappear from the database; loaddata then finds nothing to show for
                            ' that slot.
                            cmd = New SqlCommand("update [visitimage] set img1=null where visitid=@visitid", objhelper.con)
                            cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd.ExecuteNonQuery()
                        End If
                        ' Slot 2, same as slot 1 in this branch: store the picture or set img2 to
                        ' NULL.
                        If pic2.Image IsNot Nothing Then
                            pic2.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav2.bin"), Imaging.ImageFormat.Bmp)
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav2.bin")
                            Dim sSQL As String = "Update visitimage set img2 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav2.bin")
                            Catch ex As Exception
                            End Try
                        Else
                            cmd = New SqlCommand("update [visitimage] set img2=null where visitid=@visitid", objhelper.con)
                            cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd.ExecuteNonQuery()
                        End If
                        ' Slot 3, same as slot 1 in this branch: store the picture or set img3 to
                        ' NULL.
                        If pic3.Image IsNot Nothing Then
                            pic3.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav3.bin"), Imaging.ImageFormat.Bmp)
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav3.bin")
                            Dim sSQL As String = "Update visitimage set img3 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav3.bin")
                            Catch ex As Exception
                            End Try
                        Else
                            cmd = New SqlCommand("update [visitimage] set img3=null where visitid=@visitid", objhelper.con)
                            cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd.ExecuteNonQuery()
                        End If
                        ' Slot 4, same as slot 1 in this branch: store the picture or set img4 to
                        ' NULL.
                        If pic4.Image IsNot Nothing Then
                            pic4.Image.Save(IO.Path.Combine(Application.StartupPath, "temp", "sav4.bin"), Imaging.ImageFormat.Bmp)
                            Data = Me.ReadFile(Application.StartupPath & "\temp\sav4.bin")
                            Dim sSQL As String = "Update visitimage set img4 = @ImageData Where visitid=@visitid"
                            cmd2 = New SqlCommand(sSQL, objhelper.con)
                            cmd2.Parameters.Add(New SqlParameter("@ImageData", Data))
                            cmd2.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd2.ExecuteNonQuery()
                            Data = Nothing
                            Try
                                File.Delete(Application.StartupPath & "\temp\sav4.bin")
                            Catch ex As Exception
                            End Try
                        Else
                            cmd = New SqlCommand("update [visitimage] set img4=null where visitid=@visitid", objhelper.con)
                            cmd.Parameters.AddWithValue("@visitid", txtvisitno.Text)
                            cmd.ExecuteNonQuery()
                        End If
                    Catch ex As Exception
                        Throw
                    End Try
                End If
            Catch ex As Exception
                Throw
            End Try
            WinMessage.ClsWinMessage.ShowWinMessage("Image Save successfully", "Imageviewer", MessageBoxIcon.Information, MessageBoxButtons.OK, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            WinMessage.ClsWinMessage.ShowWinMessage("Erro in save record", "Imageviewer", MessageBoxIcon.Information, MessageBoxButtons.OK, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the whole file into a byte array sized from FileInfo.Length, so a 1,000-byte file
    ''' gives a 1,000-element array and an empty file gives an empty array. A missing file throws
    ''' from the Length read, and the caller's Try handles it.
    ''' </summary>
    Private Function ReadFile(ByVal sPath As String) As Byte()
        Dim bFile() As Byte = Nothing
        Dim oFI As New System.IO.FileInfo(sPath)
        Dim iFileLengh As Long = oFI.Length

        Dim oFS As New System.IO.FileStream(sPath, IO.FileMode.Open, IO.FileAccess.Read)
        Dim oBR As New System.IO.BinaryReader(oFS)

        ' ReadBytes takes an Integer count, so the Long length is truncated with Fix and converted
        ' on the way in.
        bFile = oBR.ReadBytes(Fix(iFileLengh))
        ' Closing the BinaryReader also closes oFS, which releases the file so the caller can
        ' delete it right after.
        oBR.Close()

        Return bFile
    End Function

    ''' <summary>
    ''' Loads the single visitimage row for the current visit number. If there is no row, Rows(0)
    ''' throws, the outer catch discards it, and the form stays empty for a new entry.
    ''' </summary>
    Public Function loaddata()
        Try
            Dim sqa As New SqlDataAdapter
            Dim dataset10 As New DataSet
            Dim ms1 As New IO.MemoryStream
            sqa = New SqlDataAdapter("select * from visitimage where visitid=@visitid", objhelper.con)
            sqa.SelectCommand.Parameters.AddWithValue("@visitid", txtvisitno.Text)
            dataset10.Clear()
            sqa.Fill(dataset10)
            desc1.Text = dataset10.Tables(0).Rows(0)("com1")
            desc2.Text = dataset10.Tables(0).Rows(0)("com2")
            desc3.Text = dataset10.Tables(0).Rows(0)("com3")
            desc4.Text = dataset10.Tables(0).Rows(0)("com4")
            ' Each image column is decoded in its own Try, so a NULL or unreadable column, which
            ' cannot be cast to Byte(), leaves only that slot empty and the other slots still
            ' load.
            Try
                ' A new MemoryStream is made for each slot and left open, because the image made
                ' from it keeps reading that stream; reusing the ms1 variable does not close the
                ' earlier streams.
                ms1 = New IO.MemoryStream(CType(dataset10.Tables(0).Rows(0)("img1"), Byte()))
                pic1.Image = Image.FromStream(ms1)

            Catch ex As Exception

            End Try
            Try
                ' Slot 2 decoded in the same way as slot 1.
                ms1 = New IO.MemoryStream(CType(dataset10.Tables(0).Rows(0)("img2"), Byte()))
                pic2.Image = Image.FromStream(ms1)

            Catch ex As Exception

            End Try
            Try
                ' Slot 3 decoded in the same way as slot 1.
                ms1 = New IO.MemoryStream(CType(dataset10.Tables(0).Rows(0)("img3"), Byte()))
                pic3.Image = Image.FromStream(ms1)

            Catch ex As Exception

            End Try
            Try
                ' Slot 4 decoded in the same way as slot 1.
                ms1 = New IO.MemoryStream(CType(dataset10.Tables(0).Rows(0)("img4"), Byte()))
                pic4.Image = Image.FromStream(ms1)

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' Shows the Viewimage form modally; this form waits until it closes.
    ''' </summary>
    Private Sub btnexplore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexplore.Click
        Try
            Viewimage.ShowDialog()
        Catch ex As Exception

        End Try


    End Sub
End Class
End Namespace
