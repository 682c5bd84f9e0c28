' Shows a live camera preview in PictureBox1, saves the current frame as a JPEG named after the
' patient ID label, and can show or delete that stored photo. Load picks the image folder from
' pimagepath.bin beside the executable, or falls back to a temp subfolder. It then fills the
' device and frame-size lists and shows any existing photo. Connect toggles the camera, and Save
' asks cam to write a frame. The FrameSaved event then reloads the file into PictureBox3 and tells
' the calling screen, chosen by LabelWhich, to refresh. Load, reload and delete join path and the
' file name directly, so the folder text must end with a separator.
Imports System.Drawing.Imaging
Imports System.IO

Namespace gp
Public Class frmcamera

    ''' <summary>
    ''' WithEvents lets cam_FrameSaved receive the FrameSaved event after each save.
    ''' </summary>
    Private WithEvents cam As New DSCamCapture

    Dim MyPicturesFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
    ''' <summary>
    ''' Image folder, set once in Load and shared by every handler that reads, writes or deletes the
    ''' photo.
    ''' </summary>
    Dim path As String
    Dim appPath As String = My.Application.Info.DirectoryPath

    Private Sub frmcamera_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' FormClosing fires before FormClosed, so the capture is released before the form disposes
    ''' itself.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'free capture resources:
        cam.Dispose()
    End Sub

    Private Sub frmcamera_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = System.Windows.Forms.Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The whole file text is used as the folder.
            If IO.File.Exists(Application.StartupPath & "\pimagepath.bin") Then
                path = IO.File.ReadAllText(Application.StartupPath & "\pimagepath.bin")
            Else
                path = Application.StartupPath & "\temp\"
            End If
            '(1.1) retrieve capture devices:
            ComboBox_Devices.Items.AddRange(cam.GetCaptureDevices)
            If ComboBox_Devices.Items.Count > 0 Then
                ComboBox_Devices.SelectedIndex = 0
            End If

            '(1.2) retrieve supported frame sizes:
            Dim frames_sizes As String() = [Enum].GetNames(GetType(DSCamCapture.FrameSizes))
            For i As Integer = 0 To frames_sizes.Length - 1
                Dim formatted As String = frames_sizes(i)
                'remove the 's' from the frame size names:
                ComboBox_FrameSize.Items.Add(formatted.Replace("s", ""))
            Next
            ' The third size is the default when at least three exist.
            If ComboBox_FrameSize.Items.Count > 2 Then ComboBox_FrameSize.SelectedIndex = 2

            '(1.3) setup controls:
            Button_Connect.Enabled = ComboBox_Devices.Items.Count > 0
            Button_Save.Enabled = False
            ' With no stored photo, OpenRead throws and the empty catch skips only the preview;
            ' the list and button setup above has already run.
            Dim fileStream = File.OpenRead(path & LabelPatientID.Text & ".jpg")
            Dim image As Image
            Using (fileStream)
                image = Image.FromStream(fileStream)
            End Using
            PictureBox3.Image = image
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ComboBox_Devices_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Devices.DropDown
        Try
            ' Clearing resets the selection to -1, so the check below selects the first device
            ' again after every refresh.
            ComboBox_Devices.Items.Clear()
            ComboBox_Devices.Items.AddRange(cam.GetCaptureDevices)
            Button_Connect.Enabled = ComboBox_Devices.Items.Count > 0
            If ComboBox_Devices.SelectedIndex = -1 And _
                 ComboBox_Devices.Items.Count > 0 Then ComboBox_Devices.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Connect.Click
        Try
            If Not cam.IsConnected Then
                Dim frameSize As DSCamCapture.FrameSizes = ComboBox_FrameSize.SelectedIndex
                ' The preview is drawn into PictureBox1's window and scaled to its client size.
                Dim connected As Boolean = cam.ConnectToDevice( _
                    ComboBox_Devices.SelectedIndex, 15, PictureBox1.ClientSize, frameSize, PictureBox1.Handle)
                If connected Then
                    cam.Start()
                    Button_Connect.Text = "Disconnect"
                End If
            Else
                cam.Dispose()
                Button_Connect.Text = "Connect"
            End If
            ' Controls follow the real connection state, so a failed connect leaves the lists
            ' editable and Save disabled.
            Button_Save.Enabled = cam.IsConnected
            ComboBox_Devices.Enabled = Not cam.IsConnected
            ComboBox_FrameSize.Enabled = Not cam.IsConnected
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        Try
            Dim imgfile As String = LabelPatientID.Text & ".jpg"
            Dim imgpath As String = IO.Path.Combine(path, imgfile)
            ' The result arrives through cam_FrameSaved, not here; only errors are reported from
            ' this handler.
            cam.SaveCurrentFrame(imgpath, ImageFormat.Jpeg)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBox1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.SizeChanged
        ' Keeps the preview matched to the picture box when it resizes.
        cam.ResizeWindow(0, 0, PictureBox1.ClientSize.Width, PictureBox1.ClientSize.Height)
    End Sub

    Private Sub cam_FrameSaved(ByVal capImage As System.Drawing.Bitmap, ByVal imgPath As String) Handles cam.FrameSaved
        Try
            If PictureBox2.Image IsNot Nothing Then PictureBox2.Image.Dispose()
            ' A copy is shown so PictureBox2 owns its bitmap independently of capImage.
            PictureBox2.Image = New Bitmap(capImage)
            Dim fileStream = File.OpenRead(path & LabelPatientID.Text & ".jpg")
            Dim image As Image
            Using (fileStream)
                image = Image.FromStream(fileStream)
            End Using
            If PictureBox3.Image IsNot Nothing Then PictureBox3.Image.Dispose()
            PictureBox3.Image = image
            Label2.Text = "Saved As - " & IO.Path.GetFileName(imgPath)
            Label3.Text = "Image Size - " & PictureBox2.Image.Size.ToString
            ' The label text is converted to a number for the comparison. With 2, the active MDI
            ' child must be an OPD, or the cast throws and the empty catch swallows it.
            If LabelWhich.Text = 1 Then
                PatientReg.getpicture()
            ElseIf LabelWhich.Text = 2 Then
                CType(MDIMain.ActiveMdiChild, OPD).getpicture()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        Try
            If IO.File.Exists(path & LabelPatientID.Text & ".jpg") Then
                ' Both displayed copies are cleared before the file is removed, then the
                ' registration form reloads its picture.
                PatientReg.patientphoto.Image = Nothing
                PictureBox3.Image = Nothing
                Dim file As String
                file = path & LabelPatientID.Text & ".jpg"
                Kill(file)
                MessageBox.Show("Image Deleted")
                PatientReg.getpicture()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
End Namespace
