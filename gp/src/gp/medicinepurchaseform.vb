' Builds one supplier invoice on screen and saves it as a bill row plus one line row per grid row.
' Picking a medicine name fills its types, and picking a type resolves the master ID into
' lblmedid. Add refuses a line until that ID is set. Every change to the lines or taxes recomputes
' the totals. Save first inserts the bill, then reads its id back as the largest id in
' purchasebill and stamps it on each line. The connection in objsqlhelper is opened on demand and
' left open for the commands that follow.
Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' A purchase invoice from a supplier: the invoice (purchasebill) and its medicine lines
''' (purchasemedicine, with the invoice's id in purchaseid), from which stock, expiry, supplier and
''' payment screens read. The supplier comes from FormSupplierSearch and a new medicine from the
''' medicine master, each in its "purchase" mode, which write into this screen as the active MDI
''' child.
''' </summary>
Public Class medicinepurchaseform
    ''' <summary>
    ''' One helper whose con is shared by every query on this screen, and whose ExecuteScalarValue
    ''' reads the new ids at save.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim permissions As New PermissionCheck

    Private Sub medicinepurchaseform_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub medicinepurchaseform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub medicinepurchaseform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearall()
        checkaddednew()
    End Sub

    ''' <summary>
    ''' Refills the medicine list, so a medicine just added in the medicine master can be picked.
    ''' </summary>
    Public Function checkaddednew()
        ' Errors are swallowed. If the query fails before Clear, the list keeps its previous
        ' items.
        Try
            ' DISTINCT because one name can sit in several master rows, one per type. The adapter
            ' opens and closes the connection itself when it is closed.
            Dim da As New SqlDataAdapter("Select distinct name from MedicineMast order by name", objsqlhelper.con)
            Dim ds As New DataSet
            da.Fill(ds)
            cmbmedicine.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbmedicine.Items.Add(ds.Tables(0).Rows(i)(0).ToString)
            Next
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Setting the tax boxes raises taxes_TextChanged only when their text actually changes, so
    ''' total() runs at the end to cover boxes that already held "0".
    ''' </summary>
    Sub clearall()
        TextBoxSupplierName.Text = ""
        LabelSupplierid.Text = ""
        TextBoxInvoiceNo.Text = ""
        dtpinvoice.Value = Date.Today
        TextBoxPerson.Text = ""
        clearline()
        dgvitems.Rows.Clear()
        TextBoxSGST.Text = "0"
        TextBoxCGST.Text = "0"
        TextBoxIGST.Text = "0"
        TextBoxRemarks.Text = ""
        total()
    End Sub

    ''' <summary>
    ''' Clearing the types and lblmedid forces a fresh medicine pick before the next Add.
    ''' </summary>
    Sub clearline()
        cmbmedicine.Text = ""
        cmbtype.Items.Clear()
        lblmedid.Text = ""
        TextBoxBatch.Text = ""
        TextBoxExpiry.Text = ""
        TextBoxQty.Text = ""
        TextBoxRate.Text = ""
        TextBoxMRP.Text = ""
    End Sub

    ''' <summary>
    ''' Gross is the sum of the lines; the total adds the three taxes to it.
    ''' </summary>
    Sub total()
        ' Val over Convert.ToString reads an empty or null cell as 0. Example: lines of 10 x 2.5 =
        ' 25 and 4 x 12 = 48 give a gross of 73; with SGST 3.5, CGST 3.5 and IGST 0, the total is
        ' 80.
        Dim gross As Double = 0
        For Each r As DataGridViewRow In dgvitems.Rows
            gross = gross + Val(Convert.ToString(r.Cells("amount").Value))
        Next
        TextBoxGrossAmount.Text = gross
        TextBoxTotalAmount.Text = gross + Val(TextBoxSGST.Text) + Val(TextBoxCGST.Text) + Val(TextBoxIGST.Text)
    End Sub

    ''' <summary>
    ''' Any edit to the three tax boxes recomputes the total, and text that is not a number counts
    ''' as 0.
    ''' </summary>
    Private Sub taxes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSGST.TextChanged, TextBoxCGST.TextChanged, TextBoxIGST.TextChanged
        total()
    End Sub

    Private Sub ButtonSupplier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSupplier.Click
        Try
            FormSupplierSearch.which = "purchase"
            FormSupplierSearch.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonNewMedicine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewMedicine.Click
        Try
            frmmedicinemaster.which = "PURCHASE"
            frmmedicinemaster.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The types this medicine name has in the medicine master; the first is chosen.
    ''' </summary>
    Private Sub cmbmedicine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmedicine.SelectedIndexChanged, cmbmedicine.Leave
        ' Also bound to Leave, so a name typed instead of picked still loads its types. When the
        ' name matches no row, the type list stays empty and no ID lookup runs.
        Try
            Dim da As New SqlDataAdapter("Select ID, MedicineType from MedicineMast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbmedicine.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            cmbtype.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbtype.Items.Add(ds.Tables(0).Rows(i)("MedicineType").ToString)
            Next
            ' Selecting the first type raises cmbtype_SelectedIndexChanged, which resolves the
            ' medicine ID.
            If cmbtype.Items.Count > 0 Then cmbtype.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtype.SelectedIndexChanged
        Try
            ' ExecuteScalar returns Nothing when no row matches, and Convert.ToString turns that
            ' into "", which Add then refuses.
            Dim cmd As New SqlCommand("Select ID from MedicineMast where name=@name and MedicineType=@type", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@name", cmbmedicine.Text)
            cmd.Parameters.AddWithValue("@type", cmbtype.Text)
            ' The connection is opened here if closed, and stays open for later commands.
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            lblmedid.Text = Convert.ToString(cmd.ExecuteScalar())
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        If lblmedid.Text = "" Then
            MsgBox("Please select a medicine of the medicine master")
            Exit Sub
        End If
        ' Example: quantity "10" and rate "2.5" pass and give an amount of 25. Blank or
        ' non-numeric text is read by Val as 0 and is refused.
        If Val(TextBoxQty.Text) <= 0 Or Val(TextBoxRate.Text) <= 0 Then
            MsgBox("Quantity and rate can not be blank or 0")
            Exit Sub
        End If
        ' Values follow the grid's column order: medid, medicinename, type, batch, expiry, qty,
        ' rate, mrp, amount. Save and total() read these cells back by those column names. MRP may
        ' be left at 0.
        dgvitems.Rows.Add(lblmedid.Text, cmbmedicine.Text, cmbtype.Text, TextBoxBatch.Text, TextBoxExpiry.Text, Val(TextBoxQty.Text), Val(TextBoxRate.Text), Val(TextBoxMRP.Text), Val(TextBoxQty.Text) * Val(TextBoxRate.Text))
        clearline()
        total()
        cmbmedicine.Focus()
    End Sub

    Private Sub ButtonRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemove.Click
        If dgvitems.CurrentRow IsNot Nothing Then
            dgvitems.Rows.Remove(dgvitems.CurrentRow)
            total()
        End If
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Try
            ' Permission is checked first, against the user name shown on the main window.
            If Not permissions.ChkUserPermissionSave(MDIMain.lbluname.Text, "Purchase Medicine", "True", "True") Then
                MessageBox.Show("Please Contact Your Administrator")
                Exit Sub
            End If
            ' The supplier name is filled by the supplier picker, so an empty name means none was
            ' chosen.
            If TextBoxSupplierName.Text = "" Or TextBoxInvoiceNo.Text.Trim = "" Or dgvitems.Rows.Count = 0 Then
                MsgBox("Please select the supplier, enter the invoice no and add the medicines")
                Exit Sub
            End If
            ' ExecuteNonQuery needs an open connection, unlike the adapters above, which open it
            ' themselves.
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            Dim cmd As New SqlCommand("insert into purchasebill (supplierid,supplier,invoiceno,invoicedate,totalitems,supplierperson,grossamount,sgst,cgst,igst,totalamount,remarks) values (@supplierid,@supplier,@invoiceno,@invoicedate,@totalitems,@supplierperson,@grossamount,@sgst,@cgst,@igst,@totalamount,@remarks)", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@supplierid", Val(LabelSupplierid.Text))
            cmd.Parameters.AddWithValue("@supplier", TextBoxSupplierName.Text)
            cmd.Parameters.AddWithValue("@invoiceno", TextBoxInvoiceNo.Text.Trim)
            ' The date goes in as the picker's display text, so how it is stored depends on the
            ' picker's format and the database's conversion of that string.
            cmd.Parameters.AddWithValue("@invoicedate", dtpinvoice.Text)
            cmd.Parameters.AddWithValue("@totalitems", dgvitems.Rows.Count)
            cmd.Parameters.AddWithValue("@supplierperson", TextBoxPerson.Text)
            cmd.Parameters.AddWithValue("@grossamount", Val(TextBoxGrossAmount.Text))
            cmd.Parameters.AddWithValue("@sgst", Val(TextBoxSGST.Text))
            cmd.Parameters.AddWithValue("@cgst", Val(TextBoxCGST.Text))
            cmd.Parameters.AddWithValue("@igst", Val(TextBoxIGST.Text))
            cmd.Parameters.AddWithValue("@totalamount", Val(TextBoxTotalAmount.Text))
            cmd.Parameters.AddWithValue("@remarks", TextBoxRemarks.Text)
            cmd.ExecuteNonQuery()
            ' The bill's id is taken as the largest id in purchasebill right after the insert. It
            ' links every line below through purchaseid.
            Dim billid As Integer = CInt(Val(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select max(id) from purchasebill")))
            For Each r As DataGridViewRow In dgvitems.Rows
                ' Each line takes the next purchase number, as the purchase medicine screen gives it.
                Dim medpurchaseid As Integer = CInt(Val(objsqlhelper.ExecuteScalarValue(vellenix.Data.SqlHelper.strCon, "select max(medpurchaseid) from purchasemedicine"))) + 1
                cmd = New SqlCommand("insert into purchasemedicine (medpurchaseid,medid,medicinename,type,purchasedate,purchaseqnt,medmrp,pono,batch,purchaseid,purchaserate,expiry) values (@medpurchaseid,@medid,@medicinename,@type,@purchasedate,@purchaseqnt,@medmrp,@pono,@batch,@purchaseid,@purchaserate,@expiry)", objsqlhelper.con)
                cmd.Parameters.AddWithValue("@medpurchaseid", medpurchaseid)
                cmd.Parameters.AddWithValue("@medid", Val(Convert.ToString(r.Cells("medid").Value)))
                cmd.Parameters.AddWithValue("@medicinename", Convert.ToString(r.Cells("medicinename").Value))
                cmd.Parameters.AddWithValue("@type", Convert.ToString(r.Cells("type").Value))
                cmd.Parameters.AddWithValue("@purchasedate", dtpinvoice.Text)
                cmd.Parameters.AddWithValue("@purchaseqnt", Val(Convert.ToString(r.Cells("qty").Value)))
                cmd.Parameters.AddWithValue("@medmrp", Val(Convert.ToString(r.Cells("mrp").Value)))
                ' The invoice number is also stored on each line, as pono.
                cmd.Parameters.AddWithValue("@pono", TextBoxInvoiceNo.Text.Trim)
                cmd.Parameters.AddWithValue("@batch", Convert.ToString(r.Cells("batch").Value))
                cmd.Parameters.AddWithValue("@purchaseid", billid)
                cmd.Parameters.AddWithValue("@purchaserate", Val(Convert.ToString(r.Cells("rate").Value)))
                cmd.Parameters.AddWithValue("@expiry", Convert.ToString(r.Cells("expiry").Value))
                ' Each line is inserted before the next pass reads the maximum, so with a current
                ' maximum of 120, three lines get 121, 122 and 123.
                cmd.ExecuteNonQuery()
            Next
            MsgBox("Saved successfully", MsgBoxStyle.Information, "Purchase")
            ' Clearing after success readies the screen for the next invoice. On an error, the
            ' grid is kept as it was.
            clearall()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        clearall()
    End Sub

    ''' <summary>
    ''' The payment entry and the supplier account open beside this screen as children of the main
    ''' window, where the invoice and supplier pickers write into them.
    ''' </summary>
    Private Sub ButtonPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPayment.Click
        MDIMain.Menucick(New FormPurchasePayment)
    End Sub

    Private Sub ButtonAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccount.Click
        MDIMain.Menucick(New FormPurchaseAccount)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
