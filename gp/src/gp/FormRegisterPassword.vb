Imports Microsoft.Win32
Namespace gp
''' <summary>
''' Registration entry of the trial gate. It shows this machine's code (Form2's authcode) and stores
''' the three values the vendor issues for it, as typed, where Form2 reads them at start:
''' HKLM\Software\gpplus USERID, LOCALPATH and CompID. Form2's checks decide whether they register
''' the program; nothing here checks or makes them.
''' </summary>
Public Class FormRegisterPassword
    Dim saved As Boolean = False

    Private Sub FormRegisterPassword_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Back to the trial screen, which hid itself for this dialog; after a registration the trial
        ' screen closes instead, and the program ends with its last window.
        If saved Then AddHandler Application.Idle, AddressOf CloseTrialScreen Else Form2.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the trial screen once this dialog's loop is over. On Mono a quit asked for inside the
    ''' dialog's loop ends only that loop (Application.Exit in Register left the program running with
    ''' no window), so the close waits for the program's own loop.
    ''' </summary>
    Private Sub CloseTrialScreen(ByVal sender As Object, ByVal e As EventArgs)
        If Modal Then Exit Sub
        RemoveHandler Application.Idle, AddressOf CloseTrialScreen
        Form2.Close()
    End Sub

    Private Sub FormRegisterPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtmachine.Text = Form2.authcode
    End Sub

    Private Sub btnregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnregister.Click
        Try
            ' Form2 reads the first 16 characters of USERID, so a shorter one could not be read back.
            If txtuserid.Text.Trim.Length < 16 Or txtkey.Text.Trim = "" Or txtcompid.Text.Trim = "" Then
                MsgBox("Please enter the User ID, registration key and computer key as issued", MsgBoxStyle.Information)
                Exit Sub
            End If
            Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
            key = key.CreateSubKey(Form2.RegSubKeyName)
            key.SetValue("USERID", txtuserid.Text.Trim)
            key.SetValue("LOCALPATH", txtkey.Text.Trim)
            key.SetValue("CompID", txtcompid.Text.Trim)
            key.Close()
            saved = True
            MsgBox("Registration details saved. Start the program again to complete the registration.", MsgBoxStyle.Information)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
