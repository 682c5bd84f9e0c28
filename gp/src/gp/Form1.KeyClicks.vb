' Implements an on-screen keyboard inside Form1 that types into TextBox1. Each character key's
' click handler appends its own current caption, trimmed, to the end of the text, so what a key
' types is whatever TOUP or TOLOW last wrote on it. The shift key picks a layout from the held
' physical Shift key and a caption check. The caps key picks one from the physical Caps Lock state
' and the capsToggled field, which it flips on each click and checks again when the pointer
' leaves. Backspace, space and Enter edit the text directly rather than through captions, and
' exceptions in the character and backspace handlers are caught and dropped.
Imports System.Data.SqlClient
Imports DirectShowLib
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports HardwareMotherboardID
Imports System.Management
Namespace gp
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On-screen caps lock state, which is False when the form starts, as for any Boolean field.
    ''' Only GlassButton53_Click flips it. That handler and GlassButton53_MouseLeave compare it with
    ''' the physical Caps Lock state to choose the layout.
    ''' </summary>
    Private capsToggled As Boolean

    ''' <summary>
    ''' Switches every key caption to the shifted layout. Symbol keys receive fixed characters,
    ''' while letter keys pass their current caption through UCase, so a letter keeps its identity
    ''' and only changes case. Calling TOUP when this layout is already showing leaves every caption
    ''' as it is. It is declared without a return type, so it returns Nothing as Object, and no
    ''' caller here uses the result.
    ''' </summary>
    Function TOUP()

        ' GlassButton2 showing "!" is the test GlassButton50_Click uses to tell that this layout
        ' is on screen, so changing this caption changes how the shift key toggles.
        GlassButton2.Text = "!"
        GlassButton3.Text = "@"
        GlassButton4.Text = "#"
        GlassButton5.Text = "$"
        GlassButton6.Text = "%"
        GlassButton7.Text = "^"
        GlassButton8.Text = " &"
        GlassButton9.Text = "*"
        GlassButton10.Text = "("
        GlassButton11.Text = ")"
        GlassButton12.Text = "_"
        GlassButton13.Text = "+"
        GlassButton14.Text = " |"
        ' For a letter key, UCase turns a caption such as "q" into "Q", and the click handler then
        ' types the capital because it appends the caption as shown.
        GlassButton15.Text = UCase(GlassButton15.Text)
        GlassButton16.Text = UCase(GlassButton16.Text)
        GlassButton17.Text = UCase(GlassButton17.Text)
        GlassButton18.Text = UCase(GlassButton18.Text)
        GlassButton19.Text = UCase(GlassButton19.Text)
        GlassButton20.Text = UCase(GlassButton20.Text)
        GlassButton21.Text = "}"
        GlassButton22.Text = "{"
        GlassButton23.Text = UCase(GlassButton23.Text)
        GlassButton24.Text = UCase(GlassButton24.Text)
        GlassButton25.Text = UCase(GlassButton25.Text)
        GlassButton26.Text = UCase(GlassButton26.Text)
        ' Chr(34) is the double quote character, produced with Chr because a quote inside a string
        ' literal would have to be doubled.
        GlassButton27.Text = Chr(34)
        GlassButton28.Text = ":"
        GlassButton29.Text = UCase(GlassButton29.Text)
        GlassButton30.Text = UCase(GlassButton30.Text)
        GlassButton31.Text = UCase(GlassButton31.Text)
        GlassButton32.Text = UCase(GlassButton32.Text)
        GlassButton33.Text = UCase(GlassButton33.Text)
        GlassButton34.Text = UCase(GlassButton34.Text)
        GlassButton35.Text = UCase(GlassButton35.Text)
        GlassButton36.Text = UCase(GlassButton36.Text)
        GlassButton37.Text = UCase(GlassButton37.Text)
        ' Captions with a leading space, here and at GlassButton8 and GlassButton14, still type a
        ' single character because the click handlers apply Trim: GlassButton39's " >" appends
        ' just ">".
        GlassButton38.Text = " ?"
        GlassButton39.Text = " >"
        GlassButton40.Text = " <"
        GlassButton41.Text = UCase(GlassButton41.Text)
        GlassButton42.Text = UCase(GlassButton42.Text)
        GlassButton43.Text = UCase(GlassButton43.Text)
        GlassButton44.Text = UCase(GlassButton44.Text)
        GlassButton45.Text = UCase(GlassButton45.Text)
        GlassButton46.Text = UCase(GlassButton46.Text)
        GlassButton47.Text = UCase(GlassButton47.Text)
        ' Chr(126) is the tilde character.
        GlassButton54.Text = Chr(126)


    End Function


    ''' <summary>
    ''' Each character key has a handler of this shape. It reads the key's own caption at click
    ''' time, so the same key types its unshifted or shifted character depending on which layout is
    ''' showing. The Try block catches any exception and discards it without a message.
    ''' </summary>
    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton2.Click
        Try
            ' Trim removes leading and trailing spaces from the caption before appending, so with
            ' text "ab" and caption "!" the result is "ab!". The character always goes at the end
            ' of the text, wherever the caret is.
            TextBox1.Text = TextBox1.Text & Trim(GlassButton2.Text)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton3.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton3.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton4.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton4.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton5.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton5.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton6.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton6.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton7.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton7.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton8.Click
        Try
            ' The caption " &" set by TOUP is trimmed to "&", so only the ampersand is appended.
            TextBox1.Text = TextBox1.Text & Trim(GlassButton8.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton9.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton9.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton10.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton10.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton11.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton11.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton12.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton12.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton13.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton13.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton14.Click
        Try
            ' The caption " |" set by TOUP is trimmed to "|", so only the bar is appended.
            TextBox1.Text = TextBox1.Text & Trim(GlassButton14.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton15.Click
        Try
            ' A letter key types upper or lower case according to the caption TOUP or TOLOW last
            ' set on it.
            TextBox1.Text = TextBox1.Text & Trim(GlassButton15.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton16.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton16.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton17.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton17.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton18.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton18.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton19.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton19.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton20.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton20.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton21.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton21.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton22.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton22.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton23.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton23.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton24.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton24.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton25.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton25.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton26.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton26.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton27.Click
        Try
            ' In the shifted layout this appends the double quote taken from the Chr(34) caption.
            TextBox1.Text = TextBox1.Text & Trim(GlassButton27.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton28.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton28.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton29.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton29.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton30.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton30.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton31.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton31.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton32.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton32.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton33.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton33.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton34.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton34.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton35.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton35.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton36.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton36.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton37.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton37.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton39.Click
        Try
            ' The caption " >" set by TOUP is trimmed, so ">" is appended without the space.
            TextBox1.Text = TextBox1.Text & Trim(GlassButton39.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton40.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton40.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton41.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton41.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton42.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton42.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton43.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton43.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton44.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton44.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton45.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton45.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton46.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton46.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton47.Click
        Try
            TextBox1.Text = TextBox1.Text & Trim(GlassButton47.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton48.Click
        Try
            ' Acts as backspace: Remove(Length - 1) keeps everything before the last character, so
            ' "abc" (length 3) becomes "ab". On an empty box Length - 1 is -1, Remove throws
            ' ArgumentOutOfRangeException and the empty Catch swallows it, so nothing changes. A
            ' line break from GlassButton49 is two characters, so it takes two clicks to remove.
            TextBox1.Text = TextBox1.Text.Remove(TextBox1.Text.Length - 1)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton51.Click
        ' Space is appended as a literal rather than from a caption, because passing a space
        ' caption through Trim as the character keys do would leave an empty string.
        TextBox1.Text = TextBox1.Text & " "
    End Sub

    Private Sub GlassButton49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton49.Click
        ' vbCrLf appends a carriage return plus a line feed, two characters, which the backspace
        ' key removes one at a time.
        TextBox1.Text = TextBox1.Text & vbCrLf
    End Sub

    Private Sub GlassButton53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton53.Click
        ' This reads the caps lock state of the physical keyboard, which clicking this key does
        ' not change. Each click toggles the on-screen caps lock; while it is on, the layout shown
        ' is the opposite of the physical state.
        capsToggled = Not capsToggled
        ' With Caps Lock off, the first click sets capsToggled to True. False differs from True,
        ' so TOUP runs. The next click sets it back to False, the values match and TOLOW runs.
        ' With Caps Lock on, the first click makes both True and TOLOW runs.
        If My.Computer.Keyboard.CapsLock = capsToggled Then
            TOLOW()
        Else
            TOUP()
        End If

    End Sub

    ''' <summary>
    ''' ShiftKeyDown is true only while a physical Shift key is held during the click. A plain mouse
    ''' click on this key toggles between the shifted and unshifted layouts.
    ''' </summary>
    Private Sub GlassButton50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton50.Click
        ' Shift held forces TOUP whatever the captions show. Without Shift, if GlassButton2 shows
        ' "!" the shifted layout is taken to be on screen and TOLOW runs, and any other caption
        ' leads to TOUP. Or evaluates both sides, which has no side effect here.
        If My.Computer.Keyboard.ShiftKeyDown = True Or GlassButton2.Text <> "!" Then
            TOUP()
        Else
            TOLOW()
        End If

    End Sub

    ''' <summary>
    ''' On leaving the key, the layout is set from the physical caps lock state combined with the
    ''' on-screen caps lock, so the layout chosen on click stays in effect after the pointer leaves.
    ''' </summary>
    Private Sub GlassButton53_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton53.MouseLeave
        ' The test is the click handler's test written the other way round, with unequal meaning
        ' TOUP, so the result matches the last click unless Caps Lock was pressed since. It runs
        ' on every exit from the caps key, so it also replaces a layout chosen with the shift key.
        ' With Caps Lock off and capsToggled False, leaving the key calls TOLOW even if the shift
        ' key had just shown the shifted layout.
        If My.Computer.Keyboard.CapsLock <> capsToggled Then
            TOUP()
        Else
            TOLOW()
        End If
    End Sub
End Class
End Namespace
