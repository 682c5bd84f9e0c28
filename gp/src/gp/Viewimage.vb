Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The pictures saved at each visit of the image explorer's patient: choosing a visit shows its
''' four pictures and their descriptions.
''' </summary>
Public Class Viewimage
    Dim objhelper As New vellenix.Data.SqlHelper
    Dim ds As New DataSet

    Private Sub Viewimage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Viewimage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub Viewimage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim pid As String = ""
            For Each f As Form In Application.OpenForms
                If TypeOf f Is Imagexplorer Then
                    pid = CType(f, Imagexplorer).txtpid.Text
                    Label1.Text = "Patient : " & CType(f, Imagexplorer).txtpname.Text
                End If
            Next
            Dim da As New SqlDataAdapter("select visitimage.visitid, VisitDetails.VisitDate, visitimage.com1, visitimage.com2, visitimage.com3, visitimage.com4, visitimage.img1, visitimage.img2, visitimage.img3, visitimage.img4 from visitimage left outer join VisitDetails on visitimage.visitid = VisitDetails.id where visitimage.patientid=@patientid order by visitimage.visitid desc", objhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@patientid", pid)
            da.Fill(ds)
            dgvvisit.Columns.Add("visitid", "Visit No")
            dgvvisit.Columns.Add("visitdate", "Date")
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dgvvisit.Rows.Add(ds.Tables(0).Rows(i)("visitid"), ds.Tables(0).Rows(i)("VisitDate"))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Function picture(ByVal value As Object) As Image
        If TypeOf value Is Byte() Then
            Return Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
        End If
        Return Nothing
    End Function

    Private Sub dgvvisit_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvvisit.SelectionChanged
        Try
            If dgvvisit.CurrentRow Is Nothing Then Exit Sub
            Dim r As DataRow = ds.Tables(0).Rows(dgvvisit.CurrentRow.Index)
            pic1.Image = picture(r("img1"))
            pic2.Image = picture(r("img2"))
            pic3.Image = picture(r("img3"))
            pic4.Image = picture(r("img4"))
            desc1.Text = r("com1").ToString
            desc2.Text = r("com2").ToString
            desc3.Text = r("com3").ToString
            desc4.Text = r("com4").ToString
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
