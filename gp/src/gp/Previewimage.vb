Namespace gp
''' <summary>
''' Shows one picture of the image explorer full size; whichimg is its slot, "1" to "4".
''' </summary>
Public Class Previewimage
    ''' <summary>
    ''' Shows one picture of an open Imagexplorer at full size, with that picture's description as
    ''' the window title. The caller sets whichimg before the form loads, since Load reads it once
    ''' to pick which of the explorer's four picture boxes and labels to copy. Escape or a click on
    ''' the picture closes the form, and closing disposes it.
    ''' </summary>
    Public whichimg As String

    Private Sub Previewimage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Previewimage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub Previewimage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            For Each f As Form In Application.OpenForms
                If TypeOf f Is Imagexplorer Then
                    Dim ie As Imagexplorer = CType(f, Imagexplorer)
                    ' A whichimg outside "1" to "4", or no open Imagexplorer, matches nothing, so
                    ' the picture and title stay empty.
                    Select Case whichimg
                        Case "1"
                            PictureBox1.Image = ie.pic1.Image
                            Me.Text = ie.desc1.Text
                        Case "2"
                            PictureBox1.Image = ie.pic2.Image
                            Me.Text = ie.desc2.Text
                        Case "3"
                            PictureBox1.Image = ie.pic3.Image
                            Me.Text = ie.desc3.Text
                        Case "4"
                            PictureBox1.Image = ie.pic4.Image
                            Me.Text = ie.desc4.Text
                    End Select
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
End Class
End Namespace
