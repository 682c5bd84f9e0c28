Imports System.Drawing.Imaging
Namespace gp
''' <summary>
''' Takes a camera picture for one slot of the image explorer. The explorer's whichimg names the
''' slot (img1 to img4); the frame is written to temp\imgN.bin and the explorer loads it from there
''' with chkimg(N), as it does its other pictures.
''' </summary>
Public Class webcame2
    Private WithEvents cam As New DSCamCapture

    ''' <summary>
    ''' The open image explorer, or Nothing.
    ''' </summary>
    Function explorer() As Imagexplorer
        For Each f As Form In Application.OpenForms
            If TypeOf f Is Imagexplorer Then Return CType(f, Imagexplorer)
        Next
        Return Nothing
    End Function

    Private Sub webcame2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub webcame2_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        cam.Dispose()
    End Sub

    Private Sub webcame2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub webcame2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ComboBox_Devices.Items.AddRange(cam.GetCaptureDevices)
            If ComboBox_Devices.Items.Count > 0 Then ComboBox_Devices.SelectedIndex = 0
            For Each s As String In [Enum].GetNames(GetType(DSCamCapture.FrameSizes))
                ComboBox_FrameSize.Items.Add(s.Replace("s", ""))
            Next
            If ComboBox_FrameSize.Items.Count > 2 Then ComboBox_FrameSize.SelectedIndex = 2
            Button_Connect.Enabled = ComboBox_Devices.Items.Count > 0
            Button_Save.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Connect.Click
        Try
            If Not cam.IsConnected Then
                Dim frameSize As DSCamCapture.FrameSizes = ComboBox_FrameSize.SelectedIndex
                If cam.ConnectToDevice(ComboBox_Devices.SelectedIndex, 15, PictureBox1.ClientSize, frameSize, PictureBox1.Handle) Then
                    cam.Start()
                    Button_Connect.Text = "Disconnect"
                End If
            Else
                cam.Dispose()
                Button_Connect.Text = "Connect"
            End If
            Button_Save.Enabled = cam.IsConnected
            ComboBox_Devices.Enabled = Not cam.IsConnected
            ComboBox_FrameSize.Enabled = Not cam.IsConnected
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        Try
            Dim ie As Imagexplorer = explorer()
            If ie Is Nothing OrElse ie.whichimg = "" Then Exit Sub
            ' The frame is written by the picture library, outside System.IO, so the path is built
            ' with the system's own separator.
            Dim folder As String = IO.Path.Combine(Application.StartupPath, "temp")
            IO.Directory.CreateDirectory(folder)
            cam.SaveCurrentFrame(IO.Path.Combine(folder, ie.whichimg & ".bin"), ImageFormat.Bmp)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cam_FrameSaved(ByVal capImage As System.Drawing.Bitmap, ByVal imgPath As String) Handles cam.FrameSaved
        Try
            Dim ie As Imagexplorer = explorer()
            ' "img3" loads slot 3.
            ie.chkimg(CInt(ie.whichimg.Substring(3)))
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
