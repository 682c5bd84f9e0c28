Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VitalForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtappetite = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtthirst = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtstool = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txturine = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtsleep = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxBowel = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxBladder = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxPFER = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxDPFER = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtwaist = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtchest = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtabdomen = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtthigh = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtmidarm = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtfbs = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtppbs = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txttsh = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.ComboBoxPallor = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBoxICTERUS = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBoxKOILONCYHIA = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBoxCLUBBING = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBoxEDEMA = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.ComboBoxLYMPHADENOPATHY = New System.Windows.Forms.ComboBox
        Me.btnclear = New System.Windows.Forms.Button
        Me.btnok = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Appetite"
        '
        'txtappetite
        '
        Me.txtappetite.Location = New System.Drawing.Point(115, 20)
        Me.txtappetite.Name = "txtappetite"
        Me.txtappetite.Size = New System.Drawing.Size(110, 20)
        Me.txtappetite.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Thirst"
        '
        'txtthirst
        '
        Me.txtthirst.Location = New System.Drawing.Point(115, 50)
        Me.txtthirst.Name = "txtthirst"
        Me.txtthirst.Size = New System.Drawing.Size(110, 20)
        Me.txtthirst.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Stool"
        '
        'txtstool
        '
        Me.txtstool.Location = New System.Drawing.Point(115, 80)
        Me.txtstool.Name = "txtstool"
        Me.txtstool.Size = New System.Drawing.Size(110, 20)
        Me.txtstool.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Urine"
        '
        'txturine
        '
        Me.txturine.Location = New System.Drawing.Point(115, 110)
        Me.txturine.Name = "txturine"
        Me.txturine.Size = New System.Drawing.Size(110, 20)
        Me.txturine.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Sleep"
        '
        'txtsleep
        '
        Me.txtsleep.Location = New System.Drawing.Point(115, 140)
        Me.txtsleep.Name = "txtsleep"
        Me.txtsleep.Size = New System.Drawing.Size(110, 20)
        Me.txtsleep.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Bowel"
        '
        'TextBoxBowel
        '
        Me.TextBoxBowel.Location = New System.Drawing.Point(115, 170)
        Me.TextBoxBowel.Name = "TextBoxBowel"
        Me.TextBoxBowel.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxBowel.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Bladder"
        '
        'TextBoxBladder
        '
        Me.TextBoxBladder.Location = New System.Drawing.Point(115, 200)
        Me.TextBoxBladder.Name = "TextBoxBladder"
        Me.TextBoxBladder.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxBladder.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 233)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "PEFR"
        '
        'TextBoxPFER
        '
        Me.TextBoxPFER.Location = New System.Drawing.Point(115, 230)
        Me.TextBoxPFER.Name = "TextBoxPFER"
        Me.TextBoxPFER.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxPFER.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Predicted PEFR"
        '
        'TextBoxDPFER
        '
        Me.TextBoxDPFER.Location = New System.Drawing.Point(115, 260)
        Me.TextBoxDPFER.Name = "TextBoxDPFER"
        Me.TextBoxDPFER.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxDPFER.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(245, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Waist"
        '
        'txtwaist
        '
        Me.txtwaist.Location = New System.Drawing.Point(345, 20)
        Me.txtwaist.Name = "txtwaist"
        Me.txtwaist.Size = New System.Drawing.Size(110, 20)
        Me.txtwaist.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(245, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Chest"
        '
        'txtchest
        '
        Me.txtchest.Location = New System.Drawing.Point(345, 50)
        Me.txtchest.Name = "txtchest"
        Me.txtchest.Size = New System.Drawing.Size(110, 20)
        Me.txtchest.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(245, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Abdomen"
        '
        'txtabdomen
        '
        Me.txtabdomen.Location = New System.Drawing.Point(345, 80)
        Me.txtabdomen.Name = "txtabdomen"
        Me.txtabdomen.Size = New System.Drawing.Size(110, 20)
        Me.txtabdomen.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(245, 113)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Thigh"
        '
        'txtthigh
        '
        Me.txtthigh.Location = New System.Drawing.Point(345, 110)
        Me.txtthigh.Name = "txtthigh"
        Me.txtthigh.Size = New System.Drawing.Size(110, 20)
        Me.txtthigh.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(245, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Mid arm"
        '
        'txtmidarm
        '
        Me.txtmidarm.Location = New System.Drawing.Point(345, 140)
        Me.txtmidarm.Name = "txtmidarm"
        Me.txtmidarm.Size = New System.Drawing.Size(110, 20)
        Me.txtmidarm.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(245, 173)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "FBS"
        '
        'txtfbs
        '
        Me.txtfbs.Location = New System.Drawing.Point(345, 170)
        Me.txtfbs.Name = "txtfbs"
        Me.txtfbs.Size = New System.Drawing.Size(110, 20)
        Me.txtfbs.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(245, 203)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "PPBS"
        '
        'txtppbs
        '
        Me.txtppbs.Location = New System.Drawing.Point(345, 200)
        Me.txtppbs.Name = "txtppbs"
        Me.txtppbs.Size = New System.Drawing.Size(110, 20)
        Me.txtppbs.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(245, 233)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "TSH"
        '
        'txttsh
        '
        Me.txttsh.Location = New System.Drawing.Point(345, 230)
        Me.txttsh.Name = "txttsh"
        Me.txttsh.Size = New System.Drawing.Size(110, 20)
        Me.txttsh.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(470, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Pallor"
        '
        'ComboBoxPallor
        '
        Me.ComboBoxPallor.Location = New System.Drawing.Point(570, 20)
        Me.ComboBoxPallor.Name = "ComboBoxPallor"
        Me.ComboBoxPallor.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxPallor.TabIndex = 35
        Me.ComboBoxPallor.Items.AddRange(New Object() {"Absent", "Present"})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(470, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Icterus"
        '
        'ComboBoxICTERUS
        '
        Me.ComboBoxICTERUS.Location = New System.Drawing.Point(570, 50)
        Me.ComboBoxICTERUS.Name = "ComboBoxICTERUS"
        Me.ComboBoxICTERUS.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxICTERUS.TabIndex = 37
        Me.ComboBoxICTERUS.Items.AddRange(New Object() {"Absent", "Present"})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(470, 83)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Koilonychia"
        '
        'ComboBoxKOILONCYHIA
        '
        Me.ComboBoxKOILONCYHIA.Location = New System.Drawing.Point(570, 80)
        Me.ComboBoxKOILONCYHIA.Name = "ComboBoxKOILONCYHIA"
        Me.ComboBoxKOILONCYHIA.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxKOILONCYHIA.TabIndex = 39
        Me.ComboBoxKOILONCYHIA.Items.AddRange(New Object() {"Absent", "Present"})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(470, 113)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Clubbing"
        '
        'ComboBoxCLUBBING
        '
        Me.ComboBoxCLUBBING.Location = New System.Drawing.Point(570, 110)
        Me.ComboBoxCLUBBING.Name = "ComboBoxCLUBBING"
        Me.ComboBoxCLUBBING.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxCLUBBING.TabIndex = 41
        Me.ComboBoxCLUBBING.Items.AddRange(New Object() {"Absent", "Present"})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(470, 143)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Edema"
        '
        'ComboBoxEDEMA
        '
        Me.ComboBoxEDEMA.Location = New System.Drawing.Point(570, 140)
        Me.ComboBoxEDEMA.Name = "ComboBoxEDEMA"
        Me.ComboBoxEDEMA.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxEDEMA.TabIndex = 43
        Me.ComboBoxEDEMA.Items.AddRange(New Object() {"Absent", "Present"})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(470, 173)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Lymphadenopathy"
        '
        'ComboBoxLYMPHADENOPATHY
        '
        Me.ComboBoxLYMPHADENOPATHY.Location = New System.Drawing.Point(570, 170)
        Me.ComboBoxLYMPHADENOPATHY.Name = "ComboBoxLYMPHADENOPATHY"
        Me.ComboBoxLYMPHADENOPATHY.Size = New System.Drawing.Size(110, 21)
        Me.ComboBoxLYMPHADENOPATHY.TabIndex = 45
        Me.ComboBoxLYMPHADENOPATHY.Items.AddRange(New Object() {"Absent", "Present"})
        '
        'btnclear
        '
        Me.btnclear.Location = New System.Drawing.Point(440, 300)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(80, 28)
        Me.btnclear.TabIndex = 46
        Me.btnclear.Text = "Clear"
        Me.btnclear.UseVisualStyleBackColor = True
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(525, 300)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(80, 28)
        Me.btnok.TabIndex = 47
        Me.btnok.Text = "OK"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'VitalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(700, 345)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.btnclear)
        Me.Controls.Add(Me.ComboBoxLYMPHADENOPATHY)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ComboBoxEDEMA)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ComboBoxCLUBBING)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ComboBoxKOILONCYHIA)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ComboBoxICTERUS)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ComboBoxPallor)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txttsh)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtppbs)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtfbs)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtmidarm)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtthigh)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtabdomen)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtchest)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtwaist)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxDPFER)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxPFER)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxBladder)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxBowel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtsleep)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txturine)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtstool)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtthirst)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtappetite)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "VitalForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vitals"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtappetite As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtthirst As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtstool As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txturine As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtsleep As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBowel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBladder As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPFER As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDPFER As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtwaist As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtchest As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtabdomen As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtthigh As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtmidarm As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtfbs As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtppbs As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txttsh As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPallor As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxICTERUS As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxKOILONCYHIA As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCLUBBING As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEDEMA As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLYMPHADENOPATHY As System.Windows.Forms.ComboBox
    Friend WithEvents btnclear As System.Windows.Forms.Button
    Friend WithEvents btnok As System.Windows.Forms.Button
End Class
End Namespace
