Namespace gp
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GlassButton1 = New EnhancedGlassButton.GlassButton
        Me.GlassButton2 = New EnhancedGlassButton.GlassButton
        Me.GlassButton3 = New EnhancedGlassButton.GlassButton
        Me.GlassButton4 = New EnhancedGlassButton.GlassButton
        Me.GlassButton5 = New EnhancedGlassButton.GlassButton
        Me.GlassButton6 = New EnhancedGlassButton.GlassButton
        Me.GlassButton7 = New EnhancedGlassButton.GlassButton
        Me.GlassButton8 = New EnhancedGlassButton.GlassButton
        Me.GlassButton9 = New EnhancedGlassButton.GlassButton
        Me.GlassButton10 = New EnhancedGlassButton.GlassButton
        Me.GlassButton11 = New EnhancedGlassButton.GlassButton
        Me.GlassButton12 = New EnhancedGlassButton.GlassButton
        Me.GlassButton13 = New EnhancedGlassButton.GlassButton
        Me.GlassButton14 = New EnhancedGlassButton.GlassButton
        Me.GlassButton15 = New EnhancedGlassButton.GlassButton
        Me.GlassButton16 = New EnhancedGlassButton.GlassButton
        Me.GlassButton17 = New EnhancedGlassButton.GlassButton
        Me.GlassButton18 = New EnhancedGlassButton.GlassButton
        Me.GlassButton19 = New EnhancedGlassButton.GlassButton
        Me.GlassButton20 = New EnhancedGlassButton.GlassButton
        Me.GlassButton21 = New EnhancedGlassButton.GlassButton
        Me.GlassButton22 = New EnhancedGlassButton.GlassButton
        Me.GlassButton23 = New EnhancedGlassButton.GlassButton
        Me.GlassButton24 = New EnhancedGlassButton.GlassButton
        Me.GlassButton25 = New EnhancedGlassButton.GlassButton
        Me.GlassButton26 = New EnhancedGlassButton.GlassButton
        Me.GlassButton27 = New EnhancedGlassButton.GlassButton
        Me.GlassButton28 = New EnhancedGlassButton.GlassButton
        Me.GlassButton29 = New EnhancedGlassButton.GlassButton
        Me.GlassButton30 = New EnhancedGlassButton.GlassButton
        Me.GlassButton31 = New EnhancedGlassButton.GlassButton
        Me.GlassButton32 = New EnhancedGlassButton.GlassButton
        Me.GlassButton33 = New EnhancedGlassButton.GlassButton
        Me.GlassButton34 = New EnhancedGlassButton.GlassButton
        Me.GlassButton35 = New EnhancedGlassButton.GlassButton
        Me.GlassButton36 = New EnhancedGlassButton.GlassButton
        Me.GlassButton37 = New EnhancedGlassButton.GlassButton
        Me.GlassButton38 = New EnhancedGlassButton.GlassButton
        Me.GlassButton39 = New EnhancedGlassButton.GlassButton
        Me.GlassButton40 = New EnhancedGlassButton.GlassButton
        Me.GlassButton41 = New EnhancedGlassButton.GlassButton
        Me.GlassButton42 = New EnhancedGlassButton.GlassButton
        Me.GlassButton43 = New EnhancedGlassButton.GlassButton
        Me.GlassButton44 = New EnhancedGlassButton.GlassButton
        Me.GlassButton45 = New EnhancedGlassButton.GlassButton
        Me.GlassButton46 = New EnhancedGlassButton.GlassButton
        Me.GlassButton47 = New EnhancedGlassButton.GlassButton
        Me.GlassButton48 = New EnhancedGlassButton.GlassButton
        Me.GlassButton49 = New EnhancedGlassButton.GlassButton
        Me.GlassButton51 = New EnhancedGlassButton.GlassButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GlassButton50 = New EnhancedGlassButton.GlassButton
        Me.GlassButton52 = New EnhancedGlassButton.GlassButton
        Me.GlassButton53 = New EnhancedGlassButton.GlassButton
        Me.TextBox1 = New System.Windows.Forms.RichTextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GlassButton54 = New EnhancedGlassButton.GlassButton
        Me.GlassButton55 = New EnhancedGlassButton.GlassButton
        Me.GlassButton56 = New EnhancedGlassButton.GlassButton
        Me.GlassButton57 = New EnhancedGlassButton.GlassButton
        Me.GlassButton58 = New EnhancedGlassButton.GlassButton
        Me.GlassButton59 = New EnhancedGlassButton.GlassButton
        Me.GlassButton60 = New EnhancedGlassButton.GlassButton
        Me.GlassButton61 = New EnhancedGlassButton.GlassButton
        Me.GlassButton62 = New EnhancedGlassButton.GlassButton
        Me.GlassButton63 = New EnhancedGlassButton.GlassButton
        Me.GlassButton64 = New EnhancedGlassButton.GlassButton
        Me.GlassButton65 = New EnhancedGlassButton.GlassButton
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GlassButton1
        '
        Me.GlassButton1.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton1.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton1.Location = New System.Drawing.Point(664, 267)
        Me.GlassButton1.Name = "GlassButton1"
        Me.GlassButton1.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton1.Size = New System.Drawing.Size(125, 35)
        Me.GlassButton1.TabIndex = 52
        Me.GlassButton1.Text = "OK"
        '
        'GlassButton2
        '
        Me.GlassButton2.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton2.GlowColor = System.Drawing.Color.Red
        Me.GlassButton2.Location = New System.Drawing.Point(3, 48)
        Me.GlassButton2.Name = "GlassButton2"
        Me.GlassButton2.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton2.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton2.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton2.TabIndex = 53
        Me.GlassButton2.Text = "1"
        '
        'GlassButton3
        '
        Me.GlassButton3.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton3.GlowColor = System.Drawing.Color.Red
        Me.GlassButton3.Location = New System.Drawing.Point(56, 48)
        Me.GlassButton3.Name = "GlassButton3"
        Me.GlassButton3.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton3.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton3.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton3.TabIndex = 54
        Me.GlassButton3.Text = "2"
        '
        'GlassButton4
        '
        Me.GlassButton4.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton4.GlowColor = System.Drawing.Color.Red
        Me.GlassButton4.Location = New System.Drawing.Point(109, 48)
        Me.GlassButton4.Name = "GlassButton4"
        Me.GlassButton4.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton4.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton4.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton4.TabIndex = 55
        Me.GlassButton4.Text = "3"
        '
        'GlassButton5
        '
        Me.GlassButton5.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton5.GlowColor = System.Drawing.Color.Red
        Me.GlassButton5.Location = New System.Drawing.Point(162, 48)
        Me.GlassButton5.Name = "GlassButton5"
        Me.GlassButton5.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton5.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton5.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton5.TabIndex = 56
        Me.GlassButton5.Text = "4"
        '
        'GlassButton6
        '
        Me.GlassButton6.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton6.GlowColor = System.Drawing.Color.Red
        Me.GlassButton6.Location = New System.Drawing.Point(215, 48)
        Me.GlassButton6.Name = "GlassButton6"
        Me.GlassButton6.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton6.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton6.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton6.TabIndex = 57
        Me.GlassButton6.Text = "5"
        '
        'GlassButton7
        '
        Me.GlassButton7.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton7.GlowColor = System.Drawing.Color.Red
        Me.GlassButton7.Location = New System.Drawing.Point(268, 48)
        Me.GlassButton7.Name = "GlassButton7"
        Me.GlassButton7.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton7.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton7.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton7.TabIndex = 58
        Me.GlassButton7.Text = "6"
        '
        'GlassButton8
        '
        Me.GlassButton8.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton8.GlowColor = System.Drawing.Color.Red
        Me.GlassButton8.Location = New System.Drawing.Point(321, 48)
        Me.GlassButton8.Name = "GlassButton8"
        Me.GlassButton8.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton8.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton8.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton8.TabIndex = 59
        Me.GlassButton8.Text = "7"
        '
        'GlassButton9
        '
        Me.GlassButton9.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton9.GlowColor = System.Drawing.Color.Red
        Me.GlassButton9.Location = New System.Drawing.Point(374, 48)
        Me.GlassButton9.Name = "GlassButton9"
        Me.GlassButton9.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton9.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton9.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton9.TabIndex = 60
        Me.GlassButton9.Text = "8"
        '
        'GlassButton10
        '
        Me.GlassButton10.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton10.GlowColor = System.Drawing.Color.Red
        Me.GlassButton10.Location = New System.Drawing.Point(427, 48)
        Me.GlassButton10.Name = "GlassButton10"
        Me.GlassButton10.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton10.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton10.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton10.TabIndex = 61
        Me.GlassButton10.Text = "9"
        '
        'GlassButton11
        '
        Me.GlassButton11.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton11.GlowColor = System.Drawing.Color.Red
        Me.GlassButton11.Location = New System.Drawing.Point(480, 48)
        Me.GlassButton11.Name = "GlassButton11"
        Me.GlassButton11.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton11.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton11.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton11.TabIndex = 62
        Me.GlassButton11.Text = "0"
        '
        'GlassButton12
        '
        Me.GlassButton12.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton12.GlowColor = System.Drawing.Color.Red
        Me.GlassButton12.Location = New System.Drawing.Point(533, 48)
        Me.GlassButton12.Name = "GlassButton12"
        Me.GlassButton12.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton12.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton12.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton12.TabIndex = 63
        Me.GlassButton12.Text = " _"
        '
        'GlassButton13
        '
        Me.GlassButton13.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton13.GlowColor = System.Drawing.Color.Red
        Me.GlassButton13.Location = New System.Drawing.Point(586, 48)
        Me.GlassButton13.Name = "GlassButton13"
        Me.GlassButton13.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton13.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton13.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton13.TabIndex = 64
        Me.GlassButton13.Text = "+"
        '
        'GlassButton14
        '
        Me.GlassButton14.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton14.GlowColor = System.Drawing.Color.Red
        Me.GlassButton14.Location = New System.Drawing.Point(639, 48)
        Me.GlassButton14.Name = "GlassButton14"
        Me.GlassButton14.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton14.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton14.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton14.TabIndex = 65
        Me.GlassButton14.Text = "|"
        '
        'GlassButton15
        '
        Me.GlassButton15.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton15.GlowColor = System.Drawing.Color.Red
        Me.GlassButton15.Location = New System.Drawing.Point(56, 92)
        Me.GlassButton15.Name = "GlassButton15"
        Me.GlassButton15.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton15.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton15.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton15.TabIndex = 66
        Me.GlassButton15.Text = "Q"
        '
        'GlassButton16
        '
        Me.GlassButton16.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton16.GlowColor = System.Drawing.Color.Red
        Me.GlassButton16.Location = New System.Drawing.Point(109, 92)
        Me.GlassButton16.Name = "GlassButton16"
        Me.GlassButton16.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton16.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton16.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton16.TabIndex = 67
        Me.GlassButton16.Text = "W"
        '
        'GlassButton17
        '
        Me.GlassButton17.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton17.GlowColor = System.Drawing.Color.Red
        Me.GlassButton17.Location = New System.Drawing.Point(162, 92)
        Me.GlassButton17.Name = "GlassButton17"
        Me.GlassButton17.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton17.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton17.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton17.TabIndex = 68
        Me.GlassButton17.Text = " E"
        '
        'GlassButton18
        '
        Me.GlassButton18.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton18.GlowColor = System.Drawing.Color.Red
        Me.GlassButton18.Location = New System.Drawing.Point(215, 92)
        Me.GlassButton18.Name = "GlassButton18"
        Me.GlassButton18.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton18.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton18.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton18.TabIndex = 69
        Me.GlassButton18.Text = " R"
        '
        'GlassButton19
        '
        Me.GlassButton19.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton19.GlowColor = System.Drawing.Color.Red
        Me.GlassButton19.Location = New System.Drawing.Point(268, 92)
        Me.GlassButton19.Name = "GlassButton19"
        Me.GlassButton19.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton19.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton19.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton19.TabIndex = 70
        Me.GlassButton19.Text = "T"
        '
        'GlassButton20
        '
        Me.GlassButton20.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton20.GlowColor = System.Drawing.Color.Red
        Me.GlassButton20.Location = New System.Drawing.Point(321, 92)
        Me.GlassButton20.Name = "GlassButton20"
        Me.GlassButton20.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton20.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton20.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton20.TabIndex = 71
        Me.GlassButton20.Text = "Y"
        '
        'GlassButton21
        '
        Me.GlassButton21.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton21.GlowColor = System.Drawing.Color.Red
        Me.GlassButton21.Location = New System.Drawing.Point(639, 92)
        Me.GlassButton21.Name = "GlassButton21"
        Me.GlassButton21.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton21.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton21.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton21.TabIndex = 77
        Me.GlassButton21.Text = "}"
        '
        'GlassButton22
        '
        Me.GlassButton22.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton22.GlowColor = System.Drawing.Color.Red
        Me.GlassButton22.Location = New System.Drawing.Point(586, 92)
        Me.GlassButton22.Name = "GlassButton22"
        Me.GlassButton22.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton22.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton22.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton22.TabIndex = 76
        Me.GlassButton22.Text = "{"
        '
        'GlassButton23
        '
        Me.GlassButton23.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton23.GlowColor = System.Drawing.Color.Red
        Me.GlassButton23.Location = New System.Drawing.Point(533, 92)
        Me.GlassButton23.Name = "GlassButton23"
        Me.GlassButton23.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton23.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton23.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton23.TabIndex = 75
        Me.GlassButton23.Text = "P"
        '
        'GlassButton24
        '
        Me.GlassButton24.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton24.GlowColor = System.Drawing.Color.Red
        Me.GlassButton24.Location = New System.Drawing.Point(480, 92)
        Me.GlassButton24.Name = "GlassButton24"
        Me.GlassButton24.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton24.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton24.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton24.TabIndex = 74
        Me.GlassButton24.Text = "O"
        '
        'GlassButton25
        '
        Me.GlassButton25.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton25.GlowColor = System.Drawing.Color.Red
        Me.GlassButton25.Location = New System.Drawing.Point(427, 92)
        Me.GlassButton25.Name = "GlassButton25"
        Me.GlassButton25.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton25.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton25.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton25.TabIndex = 73
        Me.GlassButton25.Text = "I"
        '
        'GlassButton26
        '
        Me.GlassButton26.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton26.GlowColor = System.Drawing.Color.Red
        Me.GlassButton26.Location = New System.Drawing.Point(374, 92)
        Me.GlassButton26.Name = "GlassButton26"
        Me.GlassButton26.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton26.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton26.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton26.TabIndex = 72
        Me.GlassButton26.Text = " U"
        '
        'GlassButton27
        '
        Me.GlassButton27.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton27.GlowColor = System.Drawing.Color.Red
        Me.GlassButton27.Location = New System.Drawing.Point(617, 136)
        Me.GlassButton27.Name = "GlassButton27"
        Me.GlassButton27.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton27.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton27.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton27.TabIndex = 88
        Me.GlassButton27.Text = """"
        '
        'GlassButton28
        '
        Me.GlassButton28.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton28.GlowColor = System.Drawing.Color.Red
        Me.GlassButton28.Location = New System.Drawing.Point(564, 136)
        Me.GlassButton28.Name = "GlassButton28"
        Me.GlassButton28.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton28.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton28.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton28.TabIndex = 87
        Me.GlassButton28.Text = ":"
        '
        'GlassButton29
        '
        Me.GlassButton29.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton29.GlowColor = System.Drawing.Color.Red
        Me.GlassButton29.Location = New System.Drawing.Point(511, 136)
        Me.GlassButton29.Name = "GlassButton29"
        Me.GlassButton29.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton29.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton29.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton29.TabIndex = 86
        Me.GlassButton29.Text = "L"
        '
        'GlassButton30
        '
        Me.GlassButton30.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton30.GlowColor = System.Drawing.Color.Red
        Me.GlassButton30.Location = New System.Drawing.Point(458, 136)
        Me.GlassButton30.Name = "GlassButton30"
        Me.GlassButton30.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton30.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton30.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton30.TabIndex = 85
        Me.GlassButton30.Text = "K"
        '
        'GlassButton31
        '
        Me.GlassButton31.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton31.GlowColor = System.Drawing.Color.Red
        Me.GlassButton31.Location = New System.Drawing.Point(405, 136)
        Me.GlassButton31.Name = "GlassButton31"
        Me.GlassButton31.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton31.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton31.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton31.TabIndex = 84
        Me.GlassButton31.Text = "J"
        '
        'GlassButton32
        '
        Me.GlassButton32.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton32.GlowColor = System.Drawing.Color.Red
        Me.GlassButton32.Location = New System.Drawing.Point(352, 136)
        Me.GlassButton32.Name = "GlassButton32"
        Me.GlassButton32.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton32.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton32.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton32.TabIndex = 83
        Me.GlassButton32.Text = "H"
        '
        'GlassButton33
        '
        Me.GlassButton33.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton33.GlowColor = System.Drawing.Color.Red
        Me.GlassButton33.Location = New System.Drawing.Point(299, 136)
        Me.GlassButton33.Name = "GlassButton33"
        Me.GlassButton33.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton33.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton33.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton33.TabIndex = 82
        Me.GlassButton33.Text = "G"
        '
        'GlassButton34
        '
        Me.GlassButton34.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton34.GlowColor = System.Drawing.Color.Red
        Me.GlassButton34.Location = New System.Drawing.Point(246, 136)
        Me.GlassButton34.Name = "GlassButton34"
        Me.GlassButton34.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton34.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton34.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton34.TabIndex = 81
        Me.GlassButton34.Text = "F"
        '
        'GlassButton35
        '
        Me.GlassButton35.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton35.GlowColor = System.Drawing.Color.Red
        Me.GlassButton35.Location = New System.Drawing.Point(193, 136)
        Me.GlassButton35.Name = "GlassButton35"
        Me.GlassButton35.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton35.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton35.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton35.TabIndex = 80
        Me.GlassButton35.Text = "D"
        '
        'GlassButton36
        '
        Me.GlassButton36.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton36.GlowColor = System.Drawing.Color.Red
        Me.GlassButton36.Location = New System.Drawing.Point(140, 136)
        Me.GlassButton36.Name = "GlassButton36"
        Me.GlassButton36.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton36.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton36.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton36.TabIndex = 79
        Me.GlassButton36.Text = "S"
        '
        'GlassButton37
        '
        Me.GlassButton37.Font = New System.Drawing.Font("Gujrati Saral-4", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton37.GlowColor = System.Drawing.Color.Red
        Me.GlassButton37.Location = New System.Drawing.Point(87, 136)
        Me.GlassButton37.Name = "GlassButton37"
        Me.GlassButton37.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton37.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton37.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton37.TabIndex = 78
        Me.GlassButton37.Text = "A"
        '
        'GlassButton38
        '
        Me.GlassButton38.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton38.GlowColor = System.Drawing.Color.Red
        Me.GlassButton38.Location = New System.Drawing.Point(605, 180)
        Me.GlassButton38.Name = "GlassButton38"
        Me.GlassButton38.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton38.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton38.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton38.TabIndex = 98
        Me.GlassButton38.Text = "?"
        '
        'GlassButton39
        '
        Me.GlassButton39.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton39.GlowColor = System.Drawing.Color.Red
        Me.GlassButton39.Location = New System.Drawing.Point(552, 180)
        Me.GlassButton39.Name = "GlassButton39"
        Me.GlassButton39.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton39.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton39.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton39.TabIndex = 97
        Me.GlassButton39.Text = "."
        '
        'GlassButton40
        '
        Me.GlassButton40.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton40.GlowColor = System.Drawing.Color.Red
        Me.GlassButton40.Location = New System.Drawing.Point(499, 180)
        Me.GlassButton40.Name = "GlassButton40"
        Me.GlassButton40.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton40.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton40.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton40.TabIndex = 96
        Me.GlassButton40.Text = ","
        '
        'GlassButton41
        '
        Me.GlassButton41.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton41.GlowColor = System.Drawing.Color.Red
        Me.GlassButton41.Location = New System.Drawing.Point(446, 180)
        Me.GlassButton41.Name = "GlassButton41"
        Me.GlassButton41.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton41.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton41.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton41.TabIndex = 95
        Me.GlassButton41.Text = "M"
        '
        'GlassButton42
        '
        Me.GlassButton42.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton42.GlowColor = System.Drawing.Color.Red
        Me.GlassButton42.Location = New System.Drawing.Point(393, 180)
        Me.GlassButton42.Name = "GlassButton42"
        Me.GlassButton42.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton42.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton42.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton42.TabIndex = 94
        Me.GlassButton42.Text = "N"
        '
        'GlassButton43
        '
        Me.GlassButton43.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton43.GlowColor = System.Drawing.Color.Red
        Me.GlassButton43.Location = New System.Drawing.Point(340, 180)
        Me.GlassButton43.Name = "GlassButton43"
        Me.GlassButton43.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton43.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton43.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton43.TabIndex = 93
        Me.GlassButton43.Text = "B"
        '
        'GlassButton44
        '
        Me.GlassButton44.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton44.GlowColor = System.Drawing.Color.Red
        Me.GlassButton44.Location = New System.Drawing.Point(287, 180)
        Me.GlassButton44.Name = "GlassButton44"
        Me.GlassButton44.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton44.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton44.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton44.TabIndex = 92
        Me.GlassButton44.Text = "V"
        '
        'GlassButton45
        '
        Me.GlassButton45.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton45.GlowColor = System.Drawing.Color.Red
        Me.GlassButton45.Location = New System.Drawing.Point(234, 180)
        Me.GlassButton45.Name = "GlassButton45"
        Me.GlassButton45.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton45.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton45.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton45.TabIndex = 91
        Me.GlassButton45.Text = "C"
        '
        'GlassButton46
        '
        Me.GlassButton46.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton46.GlowColor = System.Drawing.Color.Red
        Me.GlassButton46.Location = New System.Drawing.Point(181, 180)
        Me.GlassButton46.Name = "GlassButton46"
        Me.GlassButton46.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton46.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton46.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton46.TabIndex = 90
        Me.GlassButton46.Text = "X"
        '
        'GlassButton47
        '
        Me.GlassButton47.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton47.GlowColor = System.Drawing.Color.Red
        Me.GlassButton47.Location = New System.Drawing.Point(128, 180)
        Me.GlassButton47.Name = "GlassButton47"
        Me.GlassButton47.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton47.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton47.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton47.TabIndex = 89
        Me.GlassButton47.Text = "Z"
        '
        'GlassButton48
        '
        Me.GlassButton48.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton48.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton48.Location = New System.Drawing.Point(704, 12)
        Me.GlassButton48.Name = "GlassButton48"
        Me.GlassButton48.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton48.Size = New System.Drawing.Size(97, 35)
        Me.GlassButton48.TabIndex = 99
        Me.GlassButton48.Text = "Back"
        '
        'GlassButton49
        '
        Me.GlassButton49.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton49.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton49.Location = New System.Drawing.Point(704, 53)
        Me.GlassButton49.Name = "GlassButton49"
        Me.GlassButton49.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton49.Size = New System.Drawing.Size(97, 77)
        Me.GlassButton49.TabIndex = 100
        Me.GlassButton49.Text = "Enter"
        '
        'GlassButton51
        '
        Me.GlassButton51.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton51.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton51.Location = New System.Drawing.Point(128, 227)
        Me.GlassButton51.Name = "GlassButton51"
        Me.GlassButton51.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton51.Size = New System.Drawing.Size(524, 35)
        Me.GlassButton51.TabIndex = 102
        Me.GlassButton51.Text = "SPACE"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'GlassButton50
        '
        Me.GlassButton50.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton50.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton50.Location = New System.Drawing.Point(676, 139)
        Me.GlassButton50.Name = "GlassButton50"
        Me.GlassButton50.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton50.Size = New System.Drawing.Size(125, 35)
        Me.GlassButton50.TabIndex = 101
        Me.GlassButton50.Text = "Shift"
        '
        'GlassButton52
        '
        Me.GlassButton52.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton52.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton52.Location = New System.Drawing.Point(3, 139)
        Me.GlassButton52.Name = "GlassButton52"
        Me.GlassButton52.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton52.Size = New System.Drawing.Size(78, 35)
        Me.GlassButton52.TabIndex = 103
        Me.GlassButton52.Text = "CAPS"
        '
        'GlassButton53
        '
        Me.GlassButton53.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton53.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton53.Location = New System.Drawing.Point(3, 183)
        Me.GlassButton53.Name = "GlassButton53"
        Me.GlassButton53.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton53.Size = New System.Drawing.Size(119, 35)
        Me.GlassButton53.TabIndex = 104
        Me.GlassButton53.Text = "Shift"
        '
        'TextBox1
        '
        Me.TextBox1.AutoWordSelection = True
        Me.TextBox1.Font = New System.Drawing.Font("Gujrati Saral-4", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(128, 269)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(524, 39)
        Me.TextBox1.TabIndex = 105
        Me.TextBox1.Text = ""
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(3, 10)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(72, 20)
        Me.RadioButton1.TabIndex = 106
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Gujarati"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Location = New System.Drawing.Point(4, 227)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(105, 105)
        Me.Panel1.TabIndex = 107
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(3, 67)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(70, 20)
        Me.RadioButton3.TabIndex = 108
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Marathi"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(3, 37)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(57, 20)
        Me.RadioButton2.TabIndex = 107
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Hindi"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GlassButton54
        '
        Me.GlassButton54.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton54.GlowColor = System.Drawing.Color.Red
        Me.GlassButton54.Location = New System.Drawing.Point(3, 92)
        Me.GlassButton54.Name = "GlassButton54"
        Me.GlassButton54.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton54.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton54.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton54.TabIndex = 108
        Me.GlassButton54.Text = "`"
        '
        'GlassButton55
        '
        Me.GlassButton55.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton55.GlowColor = System.Drawing.Color.Red
        Me.GlassButton55.Location = New System.Drawing.Point(564, 4)
        Me.GlassButton55.Name = "GlassButton55"
        Me.GlassButton55.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton55.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton55.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton55.TabIndex = 118
        Me.GlassButton55.Text = "È"
        '
        'GlassButton56
        '
        Me.GlassButton56.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton56.GlowColor = System.Drawing.Color.Red
        Me.GlassButton56.Location = New System.Drawing.Point(511, 4)
        Me.GlassButton56.Name = "GlassButton56"
        Me.GlassButton56.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton56.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton56.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton56.TabIndex = 117
        Me.GlassButton56.Text = "Ñ"
        '
        'GlassButton57
        '
        Me.GlassButton57.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton57.GlowColor = System.Drawing.Color.Red
        Me.GlassButton57.Location = New System.Drawing.Point(458, 4)
        Me.GlassButton57.Name = "GlassButton57"
        Me.GlassButton57.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton57.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton57.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton57.TabIndex = 116
        Me.GlassButton57.Text = "Ð"
        '
        'GlassButton58
        '
        Me.GlassButton58.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton58.GlowColor = System.Drawing.Color.Red
        Me.GlassButton58.Location = New System.Drawing.Point(405, 4)
        Me.GlassButton58.Name = "GlassButton58"
        Me.GlassButton58.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton58.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton58.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton58.TabIndex = 115
        Me.GlassButton58.Text = "Ï"
        '
        'GlassButton59
        '
        Me.GlassButton59.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton59.GlowColor = System.Drawing.Color.Red
        Me.GlassButton59.Location = New System.Drawing.Point(352, 4)
        Me.GlassButton59.Name = "GlassButton59"
        Me.GlassButton59.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton59.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton59.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton59.TabIndex = 114
        Me.GlassButton59.Text = "Î"
        '
        'GlassButton60
        '
        Me.GlassButton60.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton60.GlowColor = System.Drawing.Color.Red
        Me.GlassButton60.Location = New System.Drawing.Point(299, 4)
        Me.GlassButton60.Name = "GlassButton60"
        Me.GlassButton60.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton60.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton60.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton60.TabIndex = 113
        Me.GlassButton60.Text = "Í"
        '
        'GlassButton61
        '
        Me.GlassButton61.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton61.GlowColor = System.Drawing.Color.Red
        Me.GlassButton61.Location = New System.Drawing.Point(246, 4)
        Me.GlassButton61.Name = "GlassButton61"
        Me.GlassButton61.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton61.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton61.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton61.TabIndex = 112
        Me.GlassButton61.Text = "Ì"
        '
        'GlassButton62
        '
        Me.GlassButton62.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton62.GlowColor = System.Drawing.Color.Red
        Me.GlassButton62.Location = New System.Drawing.Point(193, 4)
        Me.GlassButton62.Name = "GlassButton62"
        Me.GlassButton62.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton62.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton62.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton62.TabIndex = 111
        Me.GlassButton62.Text = "Ë"
        '
        'GlassButton63
        '
        Me.GlassButton63.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton63.GlowColor = System.Drawing.Color.Red
        Me.GlassButton63.Location = New System.Drawing.Point(140, 4)
        Me.GlassButton63.Name = "GlassButton63"
        Me.GlassButton63.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton63.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton63.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton63.TabIndex = 110
        Me.GlassButton63.Text = "Ê"
        '
        'GlassButton64
        '
        Me.GlassButton64.Font = New System.Drawing.Font("Gujrati Saral-4", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton64.GlowColor = System.Drawing.Color.Red
        Me.GlassButton64.Location = New System.Drawing.Point(87, 4)
        Me.GlassButton64.Name = "GlassButton64"
        Me.GlassButton64.OuterBorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton64.Size = New System.Drawing.Size(47, 38)
        Me.GlassButton64.SpecialSymbolColor = System.Drawing.Color.Black
        Me.GlassButton64.TabIndex = 109
        Me.GlassButton64.Text = "É"
        '
        'GlassButton65
        '
        Me.GlassButton65.AlternativeFocusBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GlassButton65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlassButton65.GlowColor = System.Drawing.Color.GreenYellow
        Me.GlassButton65.Location = New System.Drawing.Point(664, 227)
        Me.GlassButton65.Name = "GlassButton65"
        Me.GlassButton65.OuterBorderColor = System.Drawing.Color.Lime
        Me.GlassButton65.Size = New System.Drawing.Size(125, 35)
        Me.GlassButton65.TabIndex = 119
        Me.GlassButton65.Text = "Charater Map"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(813, 344)
        Me.Controls.Add(Me.GlassButton65)
        Me.Controls.Add(Me.GlassButton55)
        Me.Controls.Add(Me.GlassButton56)
        Me.Controls.Add(Me.GlassButton57)
        Me.Controls.Add(Me.GlassButton58)
        Me.Controls.Add(Me.GlassButton59)
        Me.Controls.Add(Me.GlassButton60)
        Me.Controls.Add(Me.GlassButton61)
        Me.Controls.Add(Me.GlassButton62)
        Me.Controls.Add(Me.GlassButton63)
        Me.Controls.Add(Me.GlassButton64)
        Me.Controls.Add(Me.GlassButton54)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GlassButton53)
        Me.Controls.Add(Me.GlassButton52)
        Me.Controls.Add(Me.GlassButton51)
        Me.Controls.Add(Me.GlassButton50)
        Me.Controls.Add(Me.GlassButton49)
        Me.Controls.Add(Me.GlassButton48)
        Me.Controls.Add(Me.GlassButton38)
        Me.Controls.Add(Me.GlassButton39)
        Me.Controls.Add(Me.GlassButton40)
        Me.Controls.Add(Me.GlassButton41)
        Me.Controls.Add(Me.GlassButton42)
        Me.Controls.Add(Me.GlassButton43)
        Me.Controls.Add(Me.GlassButton44)
        Me.Controls.Add(Me.GlassButton45)
        Me.Controls.Add(Me.GlassButton46)
        Me.Controls.Add(Me.GlassButton47)
        Me.Controls.Add(Me.GlassButton27)
        Me.Controls.Add(Me.GlassButton28)
        Me.Controls.Add(Me.GlassButton29)
        Me.Controls.Add(Me.GlassButton30)
        Me.Controls.Add(Me.GlassButton31)
        Me.Controls.Add(Me.GlassButton32)
        Me.Controls.Add(Me.GlassButton33)
        Me.Controls.Add(Me.GlassButton34)
        Me.Controls.Add(Me.GlassButton35)
        Me.Controls.Add(Me.GlassButton36)
        Me.Controls.Add(Me.GlassButton37)
        Me.Controls.Add(Me.GlassButton21)
        Me.Controls.Add(Me.GlassButton22)
        Me.Controls.Add(Me.GlassButton23)
        Me.Controls.Add(Me.GlassButton24)
        Me.Controls.Add(Me.GlassButton25)
        Me.Controls.Add(Me.GlassButton26)
        Me.Controls.Add(Me.GlassButton20)
        Me.Controls.Add(Me.GlassButton19)
        Me.Controls.Add(Me.GlassButton18)
        Me.Controls.Add(Me.GlassButton17)
        Me.Controls.Add(Me.GlassButton16)
        Me.Controls.Add(Me.GlassButton15)
        Me.Controls.Add(Me.GlassButton14)
        Me.Controls.Add(Me.GlassButton13)
        Me.Controls.Add(Me.GlassButton12)
        Me.Controls.Add(Me.GlassButton11)
        Me.Controls.Add(Me.GlassButton10)
        Me.Controls.Add(Me.GlassButton9)
        Me.Controls.Add(Me.GlassButton8)
        Me.Controls.Add(Me.GlassButton7)
        Me.Controls.Add(Me.GlassButton6)
        Me.Controls.Add(Me.GlassButton5)
        Me.Controls.Add(Me.GlassButton4)
        Me.Controls.Add(Me.GlassButton3)
        Me.Controls.Add(Me.GlassButton2)
        Me.Controls.Add(Me.GlassButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Keyboard                                                                        Calvario"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
