' Implements an on-screen keyboard that builds text in TextBox1 and hands it to another form. Each
' glyph button adds its trimmed caption to the end of TextBox1. The two radio buttons give
' TextBox1 and the glyph buttons one of two script fonts, so captions and typed text show in the
' same face. GlassButton1 appends the finished text to one field on the special-notes or
' dosage-remark form and closes this form. The shared variable whichfrm must hold one of six
' agreed keys before that button is pressed; it picks the receiving field.
Imports System.IO.Ports
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Net.Dns
Imports System.Net.IPAddress
Imports System.Net.IPEndPoint
Imports System.Net.Sockets
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace gp
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives TextBox1 and the glyph buttons the first script font at 17 point, so each button shows
    ''' the same glyph it will insert. The handler does not test RadioButton1.Checked, so it also
    ''' runs when RadioButton1 is cleared because RadioButton2 was picked. When that happens, the
    ''' font left in place is set by whichever of the two handlers runs last.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Each control gets its own new Font object: 17 point, regular style, GDI character set 0.
        ' If the named font is not installed, Windows draws a substitute face, and the captions
        ' may then not show the intended glyphs.
        TextBox1.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton2.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton3.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton4.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton5.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton6.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton7.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton8.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton9.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton10.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton11.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton12.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton13.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton14.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton15.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton16.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton17.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton18.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton19.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton20.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton21.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton22.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton23.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton24.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton25.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton26.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton27.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton28.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton29.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton30.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton31.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton32.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton33.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton34.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton35.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton36.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton37.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton38.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton39.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton40.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton41.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton42.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton43.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton44.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton45.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton46.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton47.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ' The list skips from GlassButton47 to GlassButton54, so GlassButton48 to GlassButton53
        ' keep their designer fonts. Any button added to either font list must be added to the
        ' other as well, or it will keep the wrong face after a switch.
        GlassButton54.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton55.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton56.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton57.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton58.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton59.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton60.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton61.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton62.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton63.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton64.Font = New Font("Gujrati Saral-4", 17, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
   
    End Sub

    ''' <summary>
    ''' Toggles Caps Lock for the whole system, not just for this form, by faking a key press and
    ''' release. The key state stays changed after this form closes.
    ''' </summary>
    Private Sub GlassButton52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton52.Click
        ' 20 is the Windows virtual-key code for Caps Lock. Flag 1 marks the event as an extended
        ' key with no release bit, so this call is the key press.
        keybd_event(20, &H45, 1, 0) 'key down
        ' Flag 3 is the extended-key bit plus the key-up bit 2. Sending the release right after
        ' the press means the key is not left held down.
        keybd_event(20, &H45, 3, 0) 'key up
    End Sub

    ''' <summary>
    ''' Sends the text to the form and field named by whichfrm, then closes. For example, with
    ''' whichfrm = "dosh" and TextBox1 holding "ab", Dosageremark_Master.txthindi goes from "x" to
    ''' "xab". The existing text is kept. If whichfrm matches none of the six keys, nothing is
    ''' written and the keyboard stays open.
    ''' </summary>
    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        ' An exception thrown by the receiving form is caught and dropped. The keyboard then stays
        ' open with its text, and the user gets no message.
        Try
            ' The keys compare case-sensitively with =, so "SpecialNotesG" would match nothing.
            ' Note the two spellings: "specialnotesg" has an s before the g, while "specialnoteh"
            ' and "specialnotemh" do not.
            If whichfrm = "specialnotesg" Then
                Specialnotes_Master.txtgujarati.Text = Specialnotes_Master.txtgujarati.Text + TextBox1.Text
                Me.Close()
            ElseIf whichfrm = "specialnoteh" Then
                Specialnotes_Master.txthindi.Text = Specialnotes_Master.txthindi.Text + TextBox1.Text
                Me.Close()
            ElseIf whichfrm = "specialnotemh" Then
                Specialnotes_Master.txtmarathi.Text = Specialnotes_Master.txtmarathi.Text + TextBox1.Text
                Me.Close()
            End If
            '////////////////////////////////////////////then dosage remark details 
            If whichfrm = "dosg" Then
                Dosageremark_Master.txtgujarati.Text = Dosageremark_Master.txtgujarati.Text + TextBox1.Text
                Me.Close()
            ElseIf whichfrm = "dosh" Then
                Dosageremark_Master.txthindi.Text = Dosageremark_Master.txthindi.Text + TextBox1.Text
                Me.Close()
            ElseIf whichfrm = "dosmh" Then
                Dosageremark_Master.txtmarathi.Text = Dosageremark_Master.txtmarathi.Text + TextBox1.Text
                Me.Close()
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Gives TextBox1 and the glyph buttons the second script font at 14.25 point instead of 17.
    ''' Like RadioButton1's handler, it also runs when RadioButton2 is cleared.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Only the face name and size differ from RadioButton1's handler: regular style, point
        ' units and character set 0 are the same. Any other setting changed here should be changed
        ' there too.
        TextBox1.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

        GlassButton2.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton3.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton4.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton5.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton6.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton7.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton8.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton9.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton10.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton11.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton12.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton13.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton14.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton15.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton16.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton17.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton18.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton19.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton20.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton21.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton22.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton23.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton24.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton25.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton26.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton27.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton28.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton29.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton30.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton31.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton32.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton33.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton34.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton35.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton36.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton37.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton38.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton39.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton40.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton41.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton42.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton43.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton44.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton45.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton46.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton47.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ' GlassButton48 to GlassButton53 are left out here too, matching the first list. The two
        ' lists must stay in step.
        GlassButton54.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton55.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton56.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton57.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton58.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton59.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton60.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton61.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton62.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton63.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GlassButton64.Font = New Font("Hindi Saral-4", 14.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub

    ''' <summary>
    ''' Only F10 is handled here. Every other key goes to TextBox1 as usual, so typing on the
    ''' physical keyboard still works next to the on-screen buttons.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Shows a fixed message through WinMessage.ClsWinMessage with no icon and a single OK
        ' button. TextBox1 is not changed.
        If e.KeyCode = Keys.F10 Then
            WinMessage.ClsWinMessage.ShowWinMessage("Made by Calvario Info", "", MessageBoxIcon.None, MessageBoxButtons.OK, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    ''' <summary>
    ''' Template for each glyph button: the caption is the character(s) inserted. Changing a
    ''' button's caption in the designer changes what it types, with no other code to update.
    ''' </summary>
    Private Sub GlassButton54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton54.Click
        Try
            ' Trim drops leading and trailing spaces from the caption, so a caption padded as " k
            ' " for layout adds just "k". The text always goes at the end of TextBox1, whatever
            ' the caret position or selection.
            TextBox1.Text = TextBox1.Text & Trim(GlassButton54.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same append rule as GlassButton54: the trimmed caption of GlassButton64 is joined to the end
    ''' of TextBox1.
    ''' </summary>
    Private Sub GlassButton64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton64.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton64.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same append rule again, for GlassButton63. An empty caption, or one made only of spaces,
    ''' adds nothing.
    ''' </summary>
    Private Sub GlassButton63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton63.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton63.Text)
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
