' Stores which of twelve check boxes are ticked as 0/1 flags in row id 1 of the multisticker
' table, then prints through the stickerprint form. The button handler opens the connection from
' SqlHelper if it is closed, builds one UPDATE from the flags, runs it, then drives stickerprint
' to load and print its report. Pressing Escape closes the form, and closing disposes it.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Namespace gp
Public Class multisticker

    Private objsqlhelper As New SqlHelper
    Private myConnection As SqlConnection
    Private MyCommand As SqlCommand = New SqlCommand
    Public stickerrpt As New stickercrystal
    Dim strdname As String
    Dim s1 As Integer
    Dim s2 As Integer
    Dim s3 As Integer
    Dim s4 As Integer
    Dim s5 As Integer
    Dim s6 As Integer
    Dim s7 As Integer
    Dim s8 As Integer
    Dim s9 As Integer
    Dim s10 As Integer
    Dim s11 As Integer
    Dim s12 As Integer
    Private Sub btnsticker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsticker.Click
        Try
            ' Errors opening the connection are ignored here. Any error from the update or the
            ' printing below is shown in a message box instead.
            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()
            End If
        Catch ex As Exception

        End Try
        Try


            ' Each box sets the flag with the same number: 1 when checked, 0 otherwise. For
            ' example, ticking only boxes 2 and 5 gives s2=1 and s5=1, and the other ten are 0.
            If CheckBox1.Checked = True Then
                s1 = 1
            Else
                s1 = 0
            End If
            If CheckBox2.Checked = True Then
                s2 = 1
            Else
                s2 = 0
            End If
            If CheckBox3.Checked = True Then
                s3 = 1
            Else
                s3 = 0
            End If
            If CheckBox4.Checked = True Then
                s4 = 1
            Else
                s4 = 0
            End If

            If CheckBox5.Checked = True Then
                s5 = 1
            Else
                s5 = 0
            End If
            If CheckBox6.Checked = True Then
                s6 = 1
            Else
                s6 = 0
            End If
            If CheckBox7.Checked = True Then
                s7 = 1
            Else
                s7 = 0
            End If
            If CheckBox8.Checked = True Then
                s8 = 1
            Else
                s8 = 0
            End If

            If CheckBox9.Checked = True Then
                s9 = 1
            Else
                s9 = 0
            End If
            If CheckBox10.Checked = True Then
                s10 = 1
            Else
                s10 = 0
            End If
            If CheckBox11.Checked = True Then
                s11 = 1
            Else
                s11 = 0
            End If
            If CheckBox12.Checked = True Then
                s12 = 1
            Else
                s12 = 0
            End If
            Dim cmdss As SqlCommand = New SqlCommand()
            ' All twelve flags are written to the single fixed row id 1, so every click overwrites
            ' the previous selection.
            Dim strsql As String = "update multisticker set s1=" & s1 & ",s2=" & s2 & "," _
            & "s3=" & s3 & ",s4=" & s4 & ",s5=" & s5 & ",s6=" & s6 & "," _
            & "s7=" & s7 & ",s8=" & s8 & ",s9=" & s9 & ",s10=" & s10 & "," _
            & "s11=" & s11 & ",s12=" & s12 & "where id=1"
            cmdss = New SqlCommand(strsql, objsqlhelper.con)
            cmdss.ExecuteNonQuery()
            ' Resets stickerprint's j1 to 0 and calls its viewer load handler directly, passing e
            ' for both arguments, before its report is sent to the printer.
            stickerprint.j1 = 0
            stickerprint.CrystalReportViewer1_Load(e, e)

            ' Prints one uncollated copy. A start and end page of 0 prints all pages.
            stickerprint.stickerrpt.PrintToPrinter(1, False, 0, 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub multisticker_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' After disposal this instance cannot be shown again, so a new form must be created.
        Me.Dispose()

    End Sub

    Private Sub multisticker_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Closing here raises FormClosed, which disposes the form.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
