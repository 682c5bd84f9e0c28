' Keeps the captions of an on-screen keyboard of GlassButton controls in step with the physical
' Caps Lock and Shift keys. Timer1 polls both keys on every tick and calls either TOLOW or TOUP,
' which rewrite the button captions in place. Form load only clears TextBox1. The labels follow
' the keys only while Timer1 is running, since nothing else triggers a redraw of the captions.
Imports System
Imports System.Data.Odbc
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO.Ports.SerialPort
Imports System.Math
Imports System.Windows.Forms.VisualStyles
Imports System.Security.Cryptography


Namespace gp
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    ''' <summary>
    ''' Each load starts with an empty TextBox1.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""

    End Sub

    ''' <summary>
    ''' Caps Lock picks the base layout first; when Shift is held, the second check overrides it, so
    ''' Shift inverts Caps Lock. With Caps on and Shift held the result is TOLOW, and with Caps off
    ''' and Shift held it is TOUP.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (My.Computer.Keyboard.CapsLock = False) Then
            TOLOW()
        Else
            TOUP()
        End If


        If (My.Computer.Keyboard.ShiftKeyDown = True) Then
            ' ShiftKeyDown is already true in this branch, so only Caps Lock decides the outcome
            ' here.
            If My.Computer.Keyboard.ShiftKeyDown And My.Computer.Keyboard.CapsLock Then
                TOLOW()
            Else
                TOUP()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the unshifted layout. Number-row and punctuation keys receive fixed digit or symbol
    ''' captions, while letter keys are lowercased from their current caption, so each keeps its
    ''' letter and only changes case.
    ''' </summary>
    Function TOLOW()
        GlassButton2.Text = "1"
        GlassButton3.Text = "2"
        GlassButton4.Text = "3"
        GlassButton5.Text = "4"
        GlassButton6.Text = "5"
        GlassButton7.Text = "6"
        GlassButton8.Text = " 7"
        GlassButton9.Text = "8"
        GlassButton10.Text = "9"
        GlassButton11.Text = "0"
        GlassButton12.Text = "-"
        GlassButton13.Text = "="
        GlassButton14.Text = " \"
        ' LCase leaves non-letters unchanged, so these keys must already hold a letter for the
        ' case switch to show.
        GlassButton15.Text = LCase(GlassButton15.Text)
        GlassButton16.Text = LCase(GlassButton16.Text)
        GlassButton17.Text = LCase(GlassButton17.Text)
        GlassButton18.Text = LCase(GlassButton18.Text)
        GlassButton19.Text = LCase(GlassButton19.Text)
        GlassButton20.Text = LCase(GlassButton20.Text)
        GlassButton21.Text = "]"
        GlassButton22.Text = "["
        GlassButton23.Text = LCase(GlassButton23.Text)
        GlassButton24.Text = LCase(GlassButton24.Text)
        GlassButton25.Text = LCase(GlassButton25.Text)
        GlassButton26.Text = LCase(GlassButton26.Text)
        GlassButton27.Text = "'"
        GlassButton28.Text = ";"
        GlassButton29.Text = LCase(GlassButton29.Text)
        GlassButton30.Text = LCase(GlassButton30.Text)
        GlassButton31.Text = LCase(GlassButton31.Text)
        GlassButton32.Text = LCase(GlassButton32.Text)
        GlassButton33.Text = LCase(GlassButton33.Text)
        GlassButton34.Text = LCase(GlassButton34.Text)
        GlassButton35.Text = LCase(GlassButton35.Text)
        GlassButton36.Text = LCase(GlassButton36.Text)
        GlassButton37.Text = LCase(GlassButton37.Text)
        GlassButton38.Text = " /"
        GlassButton39.Text = " ."
        GlassButton40.Text = " ,"
        GlassButton41.Text = LCase(GlassButton41.Text)
        GlassButton42.Text = LCase(GlassButton42.Text)
        GlassButton43.Text = LCase(GlassButton43.Text)
        GlassButton44.Text = LCase(GlassButton44.Text)
        GlassButton45.Text = LCase(GlassButton45.Text)
        GlassButton46.Text = LCase(GlassButton46.Text)
        GlassButton47.Text = LCase(GlassButton47.Text)
        ' GlassButton48 through GlassButton53 are not touched here and keep whatever caption they
        ' had.
        GlassButton54.Text = "`"
    End Function


End Class
End Namespace
