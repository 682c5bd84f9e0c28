' Loads query results over the SQL Server connection taken from the helper object and shows them
' in WinForms controls. It can build a TreeView of distinct column values, fill ListBoxes with or
' without duplicate removal, or select a ListBox item by a looked-up value. Each fill method
' builds a new SqlDataAdapter over the shared connection, clears the shared DataSet, refills it
' and reads the named column from its first table. Errors appear in a message box and are not
' raised, so callers get no failure signal.
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.Sql
Namespace gp
Public Class multilist


    ''' <summary>
    ''' The constructor replaces this with the helper's connection, so the instance created here is
    ''' not the one the adapters use.
    ''' </summary>
    Dim con As SqlConnection = New SqlConnection
    Dim obj As gp.vellenix.Data.SqlHelper = New gp.vellenix.Data.SqlHelper
    Dim newRootNode As TreeNode
    Dim newParent As TreeNode = New TreeNode
    ''' <summary>
    ''' Only FILLLIST1 sets this, storing its selectednde argument so callers can read it back.
    ''' </summary>
    Public selectedvalue As String
    Dim dataadapt As SqlDataAdapter = New SqlDataAdapter
    ''' <summary>
    ''' All fill methods share this DataSet and clear it before refilling, so each call discards the
    ''' rows loaded by the previous one.
    ''' </summary>
    Dim datas As DataSet = New DataSet
    ''' <summary>
    ''' Opens the helper's connection if it is closed before any fill method builds an adapter over
    ''' it.
    ''' </summary>
    Sub New()
        con = obj.con
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
    End Sub

    Public Function filltree(ByVal tree As TreeView, ByVal selectstring As String, ByVal tbname As String)
        Try
            Dim itexist As Boolean = False
            tree.Nodes.Clear()
            ' The sort clause is appended to the query, so selectstring must not end with its own
            ' ORDER BY and its result needs a GROUPNAME column.
            dataadapt = New SqlDataAdapter(selectstring + " ORDER BY GROUPNAME", con)
            datas.Clear()
            dataadapt.Fill(datas)


            newRootNode = New TreeNode("Group")
            tree.Nodes.Add(newRootNode)
            Try
                Dim i As Integer
                For i = 0 To datas.Tables.Item(0).Rows.Count - 1

                    Dim j As Integer
                    ' Scans the children added so far; rows "A","A","B" give only two children, A
                    ' and B, because the second A sets itexist.
                    For j = 0 To newRootNode.Nodes.Count - 1

                        If newRootNode.Nodes(j).Text = datas.Tables.Item(0).Rows(i).Item(tbname) Then
                            itexist = True

                        End If

                    Next

                    If itexist = False Then
                        newParent = New TreeNode(datas.Tables(0).Rows(i)(tbname))
                        newRootNode.Nodes.Add(newParent)


                    End If
                    ' Reset for the next row; without it, every row after the first duplicate
                    ' would also be skipped.
                    itexist = False
                Next
                newRootNode.ExpandAll()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function
    'Fills ListBox
    Public Function FILLLIST1(ByVal LISTB As ListBox, ByVal SELECTSTRING As String, ByVal TABLENAME As String, ByVal selectednde As String)
        Dim iexist As Boolean = False
        LISTB.Items.Clear()
        Try
            selectedvalue = selectednde
            dataadapt = Nothing
            dataadapt = New SqlDataAdapter(SELECTSTRING, con)
            datas.Clear()
            dataadapt.Fill(datas)
            Dim i As Integer
            For i = 0 To datas.Tables.Item(0).Rows.Count - 1

                Dim j As Integer
                For j = 0 To LISTB.Items.Count - 1

                    ' Same duplicate check as filltree: a value is added only if no existing item
                    ' equals it, so the list keeps distinct values in first-seen order.
                    If LISTB.Items.Item(j) = datas.Tables.Item(0).Rows(i).Item(TABLENAME) Then
                        iexist = True

                    End If

                Next
                If iexist = False Then
                    LISTB.Items.Add(datas.Tables.Item(0).Rows(i).Item(TABLENAME))
                End If
                iexist = False
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Works like FILLLIST1, except that selectednde is ignored and selectedvalue is left
    ''' unchanged.
    ''' </summary>
    Public Function FILLLIST2(ByVal LISTB As ListBox, ByVal SELECTSTRING As String, ByVal TABLENAME As String, ByVal selectednde As String)
        Dim iexist As Boolean = False
        LISTB.Items.Clear()
        Try
            dataadapt = New SqlDataAdapter(SELECTSTRING, con)
            datas.Clear()
            dataadapt.Fill(datas)
            Dim i As Integer
            For i = 0 To datas.Tables.Item(0).Rows.Count - 1

                Dim j As Integer
                For j = 0 To LISTB.Items.Count - 1

                    If LISTB.Items.Item(j) = datas.Tables.Item(0).Rows(i).Item(TABLENAME) Then
                        iexist = True

                    End If

                Next
                If iexist = False Then
                    LISTB.Items.Add(datas.Tables.Item(0).Rows(i).Item(TABLENAME))
                End If
                iexist = False
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Adds every row's value in query order, duplicates included.
    ''' </summary>
    Public Function FILLLIST3(ByVal LISTB As ListBox, ByVal SELECTSTRING As String, ByVal TABLENAME As String)


        LISTB.Items.Clear()
        Try
            dataadapt = Nothing
            dataadapt = New SqlDataAdapter(SELECTSTRING, con)
            datas.Clear()
            dataadapt.Fill(datas)
            Dim i As Integer
            For i = 0 To datas.Tables.Item(0).Rows.Count - 1


                LISTB.Items.Add(datas.Tables.Item(0).Rows(i).Item(TABLENAME))

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    Public Function FILLLIST4(ByVal LISTB As ListBox, ByVal SELECTSTRING As String, ByVal TABLENAME As String)


        Try

            ' If the value from obj.getsvalue is not among the items, IndexOf returns -1 and
            ' SetSelected throws; the empty Catch then leaves the selection unchanged. TABLENAME
            ' is unused.
            LISTB.SetSelected(LISTB.Items.IndexOf(obj.getsvalue(SELECTSTRING)), True)

        Catch ex As Exception

        End Try
    End Function


End Class

End Namespace
