' Implements part of an on-screen character keyboard on Form1. The handlers for GlassButton55 to
' GlassButton62 each append their button's caption to the rich text box TextBox1, so typed text
' grows one key at a time. Selecting RadioButton3 switches TextBox1 and most key buttons to the
' Marathi-Saras font, so captions and typed text render in the same face. GlassButton65 reads the
' shared whichfrm field, set elsewhere before the click, to choose a font name. It stores that
' name as Character Map's font in the current user's registry, then starts the system's
' charmap.exe.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports Excel = Microsoft.Office.Interop.Excel
Namespace gp
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects which font GlassButton65 writes for Character Map; only the exact strings "dosg",
    ''' "dosh" and "dosmh" have an effect, and any other value, including Nothing, makes that click
    ''' do nothing.
    ''' </summary>
    Public whichfrm As String
    ''' <summary>
    ''' Declared WithEvents so handlers in the class can bind to its events with Handles; the key
    ''' handlers below read and replace its whole Text.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' Appends the trimmed caption at the end of TextBox1 regardless of caret position or
    ''' selection, because it rebuilds Text by concatenation; for a caption of " A " the box gains
    ''' "A".
    ''' </summary>
    Private Sub GlassButton62_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton62.Click
        ' Any exception from the append is caught and discarded, so a failed key press shows no
        ' message.
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton62.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' GlassButton61 down to GlassButton55 repeat the same append; changing key behaviour means
    ''' editing each handler separately.
    ''' </summary>
    Private Sub GlassButton61_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton61.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton61.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton60_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton60.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton60.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton59_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton59.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton59.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton58_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton58.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton58.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton57_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton57.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton57.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton56_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton56.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton56.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton55_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton55.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton55.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every CheckedChanged, which fires both when RadioButton3 becomes checked and when it
    ''' becomes unchecked; the handler does not test Checked, so either transition applies the
    ''' Marathi-Saras font.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RadioButton3.CheckedChanged

        ' The size 14.25 is in points because of GraphicsUnit.Point, and the last argument passes
        ' GDI character set 0; if Marathi-Saras is not installed, System.Drawing substitutes a
        ' default font instead of throwing.
        TextBox1.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))


        ' Each button gets its own new Font object with the same settings as TextBox1, so a key's
        ' caption looks like the text it appends; this repeats for GlassButton2 through
        ' GlassButton47.
        GlassButton2.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton3.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton4.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton5.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton6.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton7.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton8.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton9.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton10.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton11.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton12.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        GlassButton13.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton14.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton15.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton16.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton17.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton18.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton19.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton20.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton21.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton22.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        GlassButton23.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton24.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton25.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton26.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton27.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton28.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton29.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton30.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton31.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton32.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton33.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton34.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        GlassButton35.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton36.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton37.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton38.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton39.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton40.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton41.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton42.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton43.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton44.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        GlassButton45.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton46.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton47.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))


        ' GlassButton48 through GlassButton53 are skipped, so they keep whatever font they already
        ' had; the run resumes at GlassButton54 and covers GlassButton55 to GlassButton62, whose
        ' captions the handlers above append.
        GlassButton54.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton55.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton56.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton57.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton58.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton59.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton60.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton61.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton62.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        ' GlassButton63 and GlassButton64 close the list; GlassButton1 and GlassButton65 are not
        ' given the font here.
        GlassButton63.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton64.Font = New Font("Marathi-Saras", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))


    End Sub

    ''' <summary>
    ''' Each branch opens the CharMap key, reads its old Font value, writes the chosen font, closes
    ''' the key and then launches Character Map; writing first means the new setting is already
    ''' stored when charmap.exe starts.
    ''' </summary>
    Private Sub GlassButton65_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles GlassButton65.Click
        Try

            ' Branches differ only in the font name written: "dosg" writes Gujrati Saral-4, "dosh"
            ' writes Hindi Saral-4 and "dosmh" writes Marathi-Saras.
            If whichfrm = "dosg" Then

                ' Opened writable because SetValue below throws on a read-only key. If the CharMap
                ' key does not exist, it is created here.
                Dim root As Microsoft.Win32.RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\CharMap")
                ' GetValue returns the supplied default when no Font value exists yet, so reading
                ' cannot throw for a missing value; tmpVal captures the prior setting before it is
                ' overwritten.
                Dim tmpVal As String = root.GetValue("Font", "")
                root.SetValue("Font", "Gujrati Saral-4")
                ' Close flushes and releases the key before Character Map is started.
                root.Close()
                Dim myProcess As System.Diagnostics.Process
                ' The path is built from the system directory, so it does not depend on the
                ' current directory or PATH; the returned Process is not waited on, so the click
                ' returns while Character Map stays open.
                myProcess = System.Diagnostics.Process.Start(System.Environment.SystemDirectory & "\charmap.exe")
            ElseIf whichfrm = "dosh" Then
                ' Same sequence as the "dosg" branch, with Hindi Saral-4 as the font.
                Dim root As Microsoft.Win32.RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\CharMap")
                Dim tmpVal As String = root.GetValue("Font", "")
                root.SetValue("Font", "Hindi Saral-4")
                root.Close()
                Dim myProcess As System.Diagnostics.Process
                myProcess = System.Diagnostics.Process.Start(System.Environment.SystemDirectory & "\charmap.exe")
            ElseIf whichfrm = "dosmh" Then
                ' Same sequence again with Marathi-Saras, the face RadioButton3 applies to the
                ' keyboard.
                Dim root As Microsoft.Win32.RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\CharMap")
                Dim tmpVal As String = root.GetValue("Font", "")
                root.SetValue("Font", "Marathi-Saras")
                root.Close()
                Dim myProcess As System.Diagnostics.Process
                myProcess = System.Diagnostics.Process.Start(System.Environment.SystemDirectory & "\charmap.exe")

            End If

        Catch ex As Exception
            ' Unlike the key handlers, failures here are reported: a registry access error or a
            ' missing charmap.exe surfaces as the exception's message in a message box.
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
End Namespace
