Imports gp.vellenix.Data
Imports System.Configuration
Imports System
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Drawing.Font
Imports System.Drawing.FontFamily
Imports System.Drawing.FontStyle
Namespace gp
''' <summary>
''' Shared Windows Forms helpers that act on a container's direct child controls, matched by the
''' exact runtime type name, so nested containers and subclassed controls are left alone. The main
''' routine, InsertRecords, reads each tagged child of a Panel or Form, treats the Tag as a column
''' name, and builds the text of one INSERT or UPDATE statement. It passes that statement, with an
''' optional connection and transaction, to the single SqlHelper instance. Other members clear,
''' enable or disable inputs, set up combo autocomplete, filter keystrokes, open file and folder
''' dialogs, and set label fonts. Most failures are written through SaveTextToFile to the path in
''' the "errorfile" app setting instead of being rethrown, so callers get only False or a default
''' value.
''' </summary>
Public Class clscommonfun

    Dim obj As Object
    ''' <summary>
    ''' One helper per instance, used both to run SQL and to write error text to the log file.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper

    Public Sub openmdichild(ByVal objfrm As Form, ByVal mdi As Form)
        ' MdiParent is assigned before Show, so the form opens inside the parent's MDI client
        ' area.
        objfrm.MdiParent = mdi
        objfrm.Show()
        objfrm.StartPosition = FormStartPosition.CenterParent
    End Sub

    Public Sub AddRecords(ByVal frmctl As Control)

        Try
            For Each obj As Control In frmctl.Controls
                ' Only direct TextBox children are cleared; text boxes inside a nested panel or
                ' group keep their text.
                If obj.GetType().Name = "TextBox" Then
                    obj.Text = ""
                End If
            Next
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In AddRecords Of  clscommonfun", ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Public Sub Combomakeautocomplete(ByVal cmb As ComboBox)
        Try
            ' SuggestAppend over ListItems takes its suggestions from the combo's own Items, and
            ' it needs the editable DropDown style set on the next line.
            cmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            cmb.DropDownStyle = ComboBoxStyle.DropDown
            cmb.AutoCompleteSource = AutoCompleteSource.ListItems
            cmb.FormattingEnabled = True
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Combomakeautocomplete Of  clscommonfun", ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Public Function InsertRecords(ByVal frmctl As Panel, ByVal tblname As String, ByVal isedit As Boolean, Optional SQLCON As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional ByVal frmctl1 As Form = Nothing) As Boolean
        Dim rowAffected As Integer
        Dim strid As Integer
        Dim strinsert As String = String.Empty
        Dim strgetcol As String = String.Empty
        Dim strUpdate As String = String.Empty
        Dim strInsertCol As String = String.Empty
        Dim objectno As Integer
        Dim strEditid As String = String.Empty
        Dim strValue As String = String.Empty
        Dim result As Boolean
        Dim rowaffect As Integer
        Dim objname As Control = Nothing
        Try
            ' When a form is passed, its controls are used and the panel argument is ignored.
            If frmctl1 Is Nothing Then
                objectno = frmctl.Controls.Count
                objname = frmctl
            Else
                objectno = frmctl1.Controls.Count
                objname = frmctl1
            End If
            For Each objecttype As Control In objname.Controls
                ' Controls whose Tag is missing or empty are not saved; a non-empty Tag is used as
                ' the column name.
                If Not objecttype.Tag = "" Then
                    Select Case objecttype.GetType().Name
                        Case "TextBox"
                            If isedit = False Then

                                ' In insert mode, a TextBox tagged "id" (in any case) is left out
                                ' of both the column list and the value list.
                                If objecttype.Tag.ToString.ToLower <> "id" Then
                                    ' Single quotes are doubled so the text fits inside a quoted
                                    ' literal; Tag "Name" with text O'Neil adds 'O''Neil', to the
                                    ' values and [Name], to the columns.
                                    strValue = strValue & "'" + objecttype.Text.Replace("'", "''") & "',"
                                    strgetcol += "[" & objecttype.Tag & "]" & ","
                                End If
                            Else
                                ' In edit mode, the "id" TextBox supplies the WHERE key and its
                                ' Tag supplies the key column. strid is an Integer, so non-numeric
                                ' text throws and ends in the Catch with False.
                                If objecttype.Tag.ToString.ToLower = "id" Then
                                    strid = objecttype.Text
                                    strEditid = objecttype.Tag
                                Else
                                    ' SET pairs are written without brackets, for example
                                    ' Name='O''Neil',.
                                    strValue += objecttype.Tag & "='" + objecttype.Text.Replace("'", "''") + "'" + ","
                                End If
                            End If


                        Case "ComboBox"
                            If isedit = False Then
                                ' The combo's displayed Text is stored, not its SelectedValue.
                                strValue = strValue + "'" + TryCast(objecttype, ComboBox).Text.Replace("'", "''") + "',"
                                strgetcol += "[" & objecttype.Tag & "]" & ","
                            Else
                                strValue += objecttype.Tag & "='" & TryCast(objecttype, ComboBox).Text.Replace("'", "''") + "',"
                            End If


                        Case "DateTimePicker"

                            If isedit = False Then
                                ' Only the date part is sent, formatted as year/month/day; the
                                ' time of day is dropped.
                                strValue = strValue + "'" + Strings.Format((TryCast(objecttype, DateTimePicker).Value), "yyyy/MM/dd") + "',"
                                strgetcol += "[" & objecttype.Tag & "]" & ","
                            Else
                                strValue += objecttype.Tag & "=" & "'" + Strings.Format((TryCast(objecttype, DateTimePicker).Value), "yyyy/MM/dd") + "'" + ","
                            End If


                        Case "ListBox"
                            If isedit = False Then
                                strValue = strValue + "'"
                                ' All selected items are joined into one quoted value: selecting A
                                ' and B gives 'A,B',, and an empty selection gives ''.
                                For i As Integer = 0 To TryCast(objecttype, ListBox).SelectedItems.Count - 1 Step 1
                                    strValue = strValue + Strings.Format(TryCast(objecttype, ListBox).SelectedItems(i), "").Replace("'", "''") + ","
                                Next
                                strValue = strValue.TrimEnd(",")
                                strValue = strValue + "'"
                                strValue = strValue + ","
                                strgetcol += "[" & objecttype.Tag & "]" & ","
                            Else
                                strValue += objecttype.Tag & "='"
                                For i As Integer = 0 To TryCast(objecttype, ListBox).SelectedItems.Count - 1 Step 1
                                    strValue = strValue + Strings.Format(TryCast(objecttype, ListBox).SelectedItems(i), "").Replace("'", "''") + ","
                                Next
                                strValue = strValue.TrimEnd(",")
                                strValue = strValue + "'"
                                strValue = strValue + ","
                                strgetcol += "[" & objecttype.Tag & "]" & ","
                            End If
                    End Select
                End If
            Next

            ' Removes the comma left after the last value or SET pair.
            strValue = strValue.TrimEnd(",")

            ' Every insert also sets Actiontime to the server's getdate(). Tags Name and City on
            ' table Emp give insert into Emp([Name],[City],Actiontime) values( 'a','b',getdate()).
            If isedit = False Then
                strInsertCol = "insert into "
                strInsertCol = strInsertCol + tblname
                strInsertCol = strInsertCol + "("
                strInsertCol = strInsertCol + strgetcol
                strInsertCol = strInsertCol + "Actiontime"
                strInsertCol = strInsertCol + ")"
                strInsertCol = strInsertCol + " values( "
                strInsertCol = strInsertCol + strValue
                strInsertCol = strInsertCol + ","
                strInsertCol = strInsertCol + "getdate()"
                strInsertCol = strInsertCol + ")"
            Else
                ' With tags Name and id=5, this builds UPDATE Emp SET Name='a' where id=5. Without
                ' an id-tagged TextBox, the key column is empty and the statement cannot match a
                ' row.
                strUpdate = "UPDATE " + tblname
                strUpdate = strUpdate + " SET "
                strUpdate = strUpdate + strValue
                strUpdate = strUpdate + " where "
                strUpdate = strUpdate + strEditid
                strUpdate = strUpdate & "=" & strid
            End If

            If isedit = False Then

                ' The caller's connection and transaction are passed through unchanged. Success
                ' means the returned count is above zero, and a message box reports either
                ' outcome.
                rowaffect = objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, strInsertCol, SQLCON, trans)
                If rowaffect > 0 Then
                    MsgBox("Saved Sucessfully", MsgBoxStyle.Information, "GP")
                    result = True
                Else
                    MsgBox("Error in insert record :", MsgBoxStyle.Critical, "GP")
                    objsqlhelper.SaveTextToFile("Error In insertrecord Of  clscommonfun", ConfigurationManager.AppSettings("errorfile"), "")
                    result = False
                End If
            Else
                rowaffect = objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, strUpdate, SQLCON, trans)
                If rowaffect > 0 Then
                    MsgBox("Update Sucessfully", MsgBoxStyle.Information, "GP")
                    result = True

                Else
                    MsgBox("Error in Update record :", MsgBoxStyle.Critical, "GP")
                    objsqlhelper.SaveTextToFile("Error In insertrecord Of  clscommonfun", ConfigurationManager.AppSettings("errorfile"), "")
                    result = False
                End If
            End If
        Catch ex As Exception
            ' Exceptions are logged with fixed text, without the exception message, and no message
            ' box is shown.
            objsqlhelper.SaveTextToFile("Error In insertrecord Of  clscommonfun", ConfigurationManager.AppSettings("errorfile"), "")
            result = False
        End Try
        Return result
    End Function

    ''' <summary>
    ''' searchctl is the Name of one control to leave enabled, for example a search field, while the
    ''' others are locked.
    ''' </summary>
    Public Sub MakectlDesable(ByVal frmctl As Control, Optional ByVal searchctl As String = "")
        Try

            For Each obj As Control In frmctl.Controls
                If obj.GetType().Name = "TextBox" Then
                    ' Disables direct TextBox, ComboBox and ListBox children only; buttons and
                    ' nested controls keep their state.
                    If obj.Name <> searchctl Then
                        obj.Enabled = False
                    End If
                End If
                If obj.GetType().Name = "ComboBox" Then
                    If obj.Name <> searchctl Then
                        obj.Enabled = False
                    End If
                End If
                If obj.GetType().Name = "ListBox" Then
                    If obj.Name <> searchctl Then
                        obj.Enabled = False
                    End If

                End If
            Next
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("MakectlDesable" + ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Public Sub MakectlEnable(ByVal frmctl As Control)
        Try

            ' Re-enables the same three control types that MakectlDesable turns off, with no
            ' exception for a named control.
            For Each obj As Control In frmctl.Controls
                If obj.GetType().Name = "TextBox" Then
                    obj.Enabled = True
                End If
                If obj.GetType().Name = "ComboBox" Then
                    obj.Enabled = True
                End If
                If obj.GetType().Name = "ListBox" Then
                    obj.Enabled = True
                End If
            Next
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("MakectlEnable" + ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    Public Function Checkisdigit(ByVal chr As String, Optional ByVal isdecimal As Boolean = False) As Boolean

        Dim result As Boolean
        Try
            ' Asc reads only the first character; an empty string throws, and the Catch leaves
            ' result at its default of False.
            Dim ascii As Integer = Asc(chr)
            Select Case ascii
                ' Enter (13) is rejected and Backspace (8) is accepted, so editing still works
                ' when this filters KeyPress input.
                Case 13
                    result = False
                Case 8
                    result = True
                ' "5" gives 53 and returns True; "." gives 46 and returns True only when isdecimal
                ' is set.
                Case 48 To 57
                    result = True
                Case Else
                    If isdecimal = True Then
                        If (ascii = 46) Then
                            result = True
                        Else
                            result = False
                        End If
                    Else
                        result = False
                    End If
            End Select

        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Checkisdigit" + ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
        Return result
    End Function

    Shared Function AskSaveAsFile() As String
        Dim FD As New SaveFileDialog
        ' Returns the chosen path, or an empty string if the dialog is cancelled. Because the
        ' method is Shared, no instance is needed.
        FD.Filter = "Backup Files | *.back"
        If FD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return FD.FileName
        Else
            Return ""
        End If
    End Function

    Shared Function AskDirectory() As String
        Dim FD As New FolderBrowserDialog
        ' Returns the selected folder, or an empty string on cancel.
        If FD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return FD.SelectedPath
        Else
            Return ""
        End If
    End Function
    Public Shared Sub setlable(ByVal frm As Form)
        Try
            For Each obj As Control In frm.Controls
                If obj.GetType().Name = "Label" Then
                    ' Labels placed directly on the form get Arial 11 regular.
                    obj.Font = New Font(New FontFamily("Arial"), 11, Regular)
                End If
                If obj.GetType().Name = "TabControl" Then
                    ' Descends exactly one level: labels on each TabPage of a top-level TabControl
                    ' get Calibri 11. Labels in deeper containers are not changed.
                    For Each subctl As Control In obj.Controls
                        If (subctl.GetType().Name = "TabPage") Then
                            For Each txtctl As Control In subctl.Controls
                                If txtctl.GetType().Name = "Label" Then
                                    txtctl.Font = New Font(New FontFamily("Calibri"), 11, Regular)
                                End If
                            Next
                        End If

                    Next
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
