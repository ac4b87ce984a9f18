Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label45
        '
        Me.Label45.Size = New System.Drawing.Size(176, 16)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "Удельные потери 1000i"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(8, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(176, 16)
        Me.Label46.TabIndex = 15
        Me.Label46.Text = "Скорость v, м/с"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(184, 19)
        Me.Label47.TabIndex = 14
        Me.Label47.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(288, 179)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(272, 24)
        Me.Button11.TabIndex = 6
        Me.Button11.Text = "Потери напора, м:"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(288, 292)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(224, 16)
        Me.Label48.TabIndex = 43
        Me.Label48.Text = "Требуемый напор в начале трубопровода"
        Me.Label48.Visible = False
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(288, 264)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(224, 16)
        Me.Label49.TabIndex = 42
        Me.Label49.Text = "Потери напора по длине"
        Me.Label49.Visible = False
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(288, 240)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(224, 16)
        Me.Label50.TabIndex = 41
        Me.Label50.Text = "Потери напора на местные сопротивления"
        Me.Label50.Visible = False
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(288, 216)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(224, 16)
        Me.Label51.TabIndex = 40
        Me.Label51.Text = "Потери напора в трубопроводе"
        Me.Label51.Visible = False
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(8, 179)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(184, 24)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "Гидравлический уклон"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label52.Location = New System.Drawing.Point(8, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(550, 48)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "Асбестоцементные"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox84)
        Me.TabPage5.Controls.Add(Me.TextBox85)
        Me.TabPage5.Controls.Add(Me.TextBox86)
        Me.TabPage5.Controls.Add(Me.TextBox87)
        Me.TabPage5.Controls.Add(Me.CheckBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox13)
        Me.TabPage5.Controls.Add(Me.Button13)
        Me.TabPage5.Controls.Add(Me.GroupBox14)
        Me.TabPage5.Controls.Add(Me.GroupBox15)
        Me.TabPage5.Controls.Add(Me.Button14)
        Me.TabPage5.Controls.Add(Me.Label61)
        Me.TabPage5.Controls.Add(Me.Label62)
        Me.TabPage5.Controls.Add(Me.Label63)
        Me.TabPage5.Controls.Add(Me.Label64)
        Me.TabPage5.Controls.Add(Me.Button15)
        Me.TabPage5.Controls.Add(Me.Label65)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(565, 318)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Тип 5"
        Me.TabPage5.ToolTipText = "Железобетонные виброгидропрессованные"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(486, 289)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(72, 20)
        Me.TextBox84.TabIndex = 60
        Me.TextBox84.Text = "TextBox84"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox84.Visible = False
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(486, 260)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(72, 20)
        Me.TextBox85.TabIndex = 59
        Me.TextBox85.Text = "TextBox85"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox85.Visible = False
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(486, 236)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(72, 20)
        Me.TextBox86.TabIndex = 58
        Me.TextBox86.Text = "TextBox86"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox86.Visible = False
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(486, 212)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(72, 20)
        Me.TextBox87.TabIndex = 57
        Me.TextBox87.Text = "TextBox87"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox87.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox9.TabIndex = 4
        Me.CheckBox9.Text = "Расчет потерь напора"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBox10)
        Me.GroupBox13.Controls.Add(Me.ComboBox13)
        Me.GroupBox13.Controls.Add(Me.TextBox25)
        Me.GroupBox13.Controls.Add(Me.TextBox26)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Исходные данные"
        '
        'CheckBox10
        '
        Me.CheckBox10.Enabled = False
        Me.CheckBox10.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "Геометрическая высота, м"
        '
        'ComboBox13
        '
        Me.ComboBox13.DisplayMember = "0"
        Me.ComboBox13.Enabled = False
        Me.ComboBox13.ItemHeight = 13
        Me.ComboBox13.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox13.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox13.TabIndex = 2
        Me.ComboBox13.ValueMember = "1.00"
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(212, 70)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(48, 20)
        Me.TextBox25.TabIndex = 4
        Me.TextBox25.Text = ""
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Enabled = False
        Me.TextBox26.Location = New System.Drawing.Point(211, 18)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(48, 20)
        Me.TextBox26.TabIndex = 1
        Me.TextBox26.Text = ""
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(208, 32)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 21)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(144, 16)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "Длина трубопровода L, м"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(208, 179)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(64, 24)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "Clear"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBox14)
        Me.GroupBox14.Controls.Add(Me.ComboBox15)
        Me.GroupBox14.Controls.Add(Me.Label55)
        Me.GroupBox14.Controls.Add(Me.Label56)
        Me.GroupBox14.Controls.Add(Me.TextBox27)
        Me.GroupBox14.Controls.Add(Me.Label57)
        Me.GroupBox14.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Исходные данные"
        '
        'ComboBox14
        '
        Me.ComboBox14.ItemHeight = 13
        Me.ComboBox14.Items.AddRange(New Object() {"55", "65", "65", "75", "85", "95", "105"})
        Me.ComboBox14.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox14.TabIndex = 3
        '
        'ComboBox15
        '
        Me.ComboBox15.ItemHeight = 13
        Me.ComboBox15.Items.AddRange(New Object() {"610", "730", "930", "1150", "1370", "1590", "1810"})
        Me.ComboBox15.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox15.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 65)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(184, 16)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "Толщина стенки трубы s, мм"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(8, 42)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(192, 14)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "Наружный диаметр трубы Dн, мм"
        '
        'TextBox27
        '
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox27.Location = New System.Drawing.Point(200, 19)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(64, 20)
        Me.TextBox27.TabIndex = 1
        Me.TextBox27.Text = ""
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(184, 16)
        Me.Label57.TabIndex = 6
        Me.Label57.Text = "Расчетный расход q, л/с"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox28)
        Me.GroupBox15.Controls.Add(Me.TextBox29)
        Me.GroupBox15.Controls.Add(Me.TextBox30)
        Me.GroupBox15.Controls.Add(Me.Label58)
        Me.GroupBox15.Controls.Add(Me.Label59)
        Me.GroupBox15.Controls.Add(Me.Label60)
        Me.GroupBox15.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox15.TabIndex = 44
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Результаты расчета"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(216, 69)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(48, 20)
        Me.TextBox28.TabIndex = 14
        Me.TextBox28.Text = ""
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(216, 45)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(48, 20)
        Me.TextBox29.TabIndex = 13
        Me.TextBox29.Text = ""
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(216, 21)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(48, 20)
        Me.TextBox30.TabIndex = 12
        Me.TextBox30.Text = ""
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(8, 71)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(176, 16)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "Удельные потери 1000i"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(8, 46)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(176, 16)
        Me.Label59.TabIndex = 15
        Me.Label59.Text = "Скорость v, м/с"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(8, 22)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(184, 19)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(288, 179)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(272, 24)
        Me.Button14.TabIndex = 6
        Me.Button14.Text = "Потери напора, м :"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(288, 292)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(232, 16)
        Me.Label61.TabIndex = 43
        Me.Label61.Text = "Требуемый напор в начале трубопровода"
        Me.Label61.Visible = False
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(288, 264)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(232, 16)
        Me.Label62.TabIndex = 42
        Me.Label62.Text = "Потери напора по длине"
        Me.Label62.Visible = False
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(288, 240)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(232, 16)
        Me.Label63.TabIndex = 41
        Me.Label63.Text = "Потери напора на местные сопротивления"
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(288, 216)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(232, 16)
        Me.Label64.TabIndex = 40
        Me.Label64.Text = "Потери напора в трубопроводе"
        Me.Label64.Visible = False
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(8, 179)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(184, 24)
        Me.Button15.TabIndex = 2
        Me.Button15.Text = "Гидравлический уклон"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label65.Location = New System.Drawing.Point(8, 8)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(550, 48)
        Me.Label65.TabIndex = 35
        Me.Label65.Text = "Железобетонные виброгидропрессованные"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox88)
        Me.TabPage6.Controls.Add(Me.TextBox89)
        Me.TabPage6.Controls.Add(Me.TextBox90)
        Me.TabPage6.Controls.Add(Me.TextBox91)
        Me.TabPage6.Controls.Add(Me.CheckBox11)
        Me.TabPage6.Controls.Add(Me.GroupBox16)
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.GroupBox17)
        Me.TabPage6.Controls.Add(Me.GroupBox18)
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.Controls.Add(Me.Label74)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.Label76)
        Me.TabPage6.Controls.Add(Me.Label77)
        Me.TabPage6.Controls.Add(Me.Button18)
        Me.TabPage6.Controls.Add(Me.Label78)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(565, 318)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Тип 6"
        Me.TabPage6.ToolTipText = "Железобетонные центрифугированные"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(486, 289)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(72, 20)
        Me.TextBox88.TabIndex = 64
        Me.TextBox88.Text = "TextBox88"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox88.Visible = False
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(486, 260)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(72, 20)
        Me.TextBox89.TabIndex = 63
        Me.TextBox89.Text = "TextBox89"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox89.Visible = False
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(486, 236)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(72, 20)
        Me.TextBox90.TabIndex = 62
        Me.TextBox90.Text = "TextBox90"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox90.Visible = False
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(486, 212)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(72, 20)
        Me.TextBox91.TabIndex = 61
        Me.TextBox91.Text = "TextBox91"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox91.Visible = False
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox11.TabIndex = 4
        Me.CheckBox11.Text = "Расчет потерь напора"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckBox12)
        Me.GroupBox16.Controls.Add(Me.ComboBox16)
        Me.GroupBox16.Controls.Add(Me.TextBox31)
        Me.GroupBox16.Controls.Add(Me.TextBox32)
        Me.GroupBox16.Controls.Add(Me.Label66)
        Me.GroupBox16.Controls.Add(Me.Label67)
        Me.GroupBox16.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox16.TabIndex = 5
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Исходные данные"
        '
        'CheckBox12
        '
        Me.CheckBox12.Enabled = False
        Me.CheckBox12.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox12.TabIndex = 3
        Me.CheckBox12.Text = "Геометрическая высота, м"
        '
        'ComboBox16
        '
        Me.ComboBox16.DisplayMember = "0"
        Me.ComboBox16.Enabled = False
        Me.ComboBox16.ItemHeight = 13
        Me.ComboBox16.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox16.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox16.TabIndex = 2
        Me.ComboBox16.ValueMember = "1.00"
        '
        'TextBox31
        '
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(212, 70)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(48, 20)
        Me.TextBox31.TabIndex = 4
        Me.TextBox31.Text = ""
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(211, 18)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(48, 20)
        Me.TextBox32.TabIndex = 1
        Me.TextBox32.Text = ""
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(8, 38)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(208, 32)
        Me.Label66.TabIndex = 34
        Me.Label66.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 21)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(144, 16)
        Me.Label67.TabIndex = 33
        Me.Label67.Text = "Длина трубопровода L, м"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(208, 179)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(64, 24)
        Me.Button16.TabIndex = 3
        Me.Button16.Text = "Clear"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ComboBox17)
        Me.GroupBox17.Controls.Add(Me.ComboBox18)
        Me.GroupBox17.Controls.Add(Me.Label68)
        Me.GroupBox17.Controls.Add(Me.Label69)
        Me.GroupBox17.Controls.Add(Me.TextBox33)
        Me.GroupBox17.Controls.Add(Me.Label70)
        Me.GroupBox17.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Исходные данные"
        '
        'ComboBox17
        '
        Me.ComboBox17.ItemHeight = 13
        Me.ComboBox17.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox17.TabIndex = 3
        '
        'ComboBox18
        '
        Me.ComboBox18.ItemHeight = 13
        Me.ComboBox18.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox18.TabIndex = 2
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(8, 65)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(184, 16)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "Толщина стенки трубы s, мм"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(8, 42)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(192, 14)
        Me.Label69.TabIndex = 10
        Me.Label69.Text = "Наружный диаметр трубы Dн, мм"
        '
        'TextBox33
        '
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox33.Location = New System.Drawing.Point(200, 19)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(64, 20)
        Me.TextBox33.TabIndex = 1
        Me.TextBox33.Text = ""
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(8, 22)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(184, 16)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "Расчетный расход q, л/с"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox34)
        Me.GroupBox18.Controls.Add(Me.TextBox35)
        Me.GroupBox18.Controls.Add(Me.TextBox36)
        Me.GroupBox18.Controls.Add(Me.Label71)
        Me.GroupBox18.Controls.Add(Me.Label72)
        Me.GroupBox18.Controls.Add(Me.Label73)
        Me.GroupBox18.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox18.TabIndex = 56
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Результаты расчета"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(216, 69)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(48, 20)
        Me.TextBox34.TabIndex = 14
        Me.TextBox34.Text = ""
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(216, 45)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(48, 20)
        Me.TextBox35.TabIndex = 13
        Me.TextBox35.Text = ""
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(216, 21)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(48, 20)
        Me.TextBox36.TabIndex = 12
        Me.TextBox36.Text = ""
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(8, 71)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(176, 16)
        Me.Label71.TabIndex = 16
        Me.Label71.Text = "Удельные потери 1000i"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(8, 46)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(176, 16)
        Me.Label72.TabIndex = 15
        Me.Label72.Text = "Скорость v, м/с"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(8, 22)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(184, 19)
        Me.Label73.TabIndex = 14
        Me.Label73.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(288, 179)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(272, 24)
        Me.Button17.TabIndex = 6
        Me.Button17.Text = "Потери напора, м :"
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(288, 292)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(248, 16)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "Требуемый напор в начале трубопровода"
        Me.Label74.Visible = False
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(288, 264)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(248, 16)
        Me.Label75.TabIndex = 54
        Me.Label75.Text = "Потери напора по длине"
        Me.Label75.Visible = False
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(288, 240)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(248, 16)
        Me.Label76.TabIndex = 53
        Me.Label76.Text = "Потери напора на местные сопротивления"
        Me.Label76.Visible = False
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(288, 216)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(248, 16)
        Me.Label77.TabIndex = 52
        Me.Label77.Text = "Потери напора в трубопроводе"
        Me.Label77.Visible = False
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Location = New System.Drawing.Point(8, 179)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(184, 24)
        Me.Button18.TabIndex = 2
        Me.Button18.Text = "Гидравлический уклон"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label78.Location = New System.Drawing.Point(8, 8)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(550, 48)
        Me.Label78.TabIndex = 47
        Me.Label78.Text = "Железобетонные центрифугированные"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBox92)
        Me.TabPage7.Controls.Add(Me.TextBox93)
        Me.TabPage7.Controls.Add(Me.TextBox94)
        Me.TabPage7.Controls.Add(Me.TextBox95)
        Me.TabPage7.Controls.Add(Me.CheckBox13)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.Button19)
        Me.TabPage7.Controls.Add(Me.GroupBox20)
        Me.TabPage7.Controls.Add(Me.GroupBox21)
        Me.TabPage7.Controls.Add(Me.Button20)
        Me.TabPage7.Controls.Add(Me.Label87)
        Me.TabPage7.Controls.Add(Me.Label88)
        Me.TabPage7.Controls.Add(Me.Label89)
        Me.TabPage7.Controls.Add(Me.Label90)
        Me.TabPage7.Controls.Add(Me.Button21)
        Me.TabPage7.Controls.Add(Me.Label91)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(565, 318)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Тип 7"
        Me.TabPage7.ToolTipText = "Стальные и чугунные с внутренним пластмассовым покрытием (центрифугирование)"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(486, 289)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(72, 20)
        Me.TextBox92.TabIndex = 64
        Me.TextBox92.Text = "TextBox92"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox92.Visible = False
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(486, 260)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(72, 20)
        Me.TextBox93.TabIndex = 63
        Me.TextBox93.Text = "TextBox93"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox93.Visible = False
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(486, 236)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(72, 20)
        Me.TextBox94.TabIndex = 62
        Me.TextBox94.Text = "TextBox94"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox94.Visible = False
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(486, 212)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(72, 20)
        Me.TextBox95.TabIndex = 61
        Me.TextBox95.Text = "TextBox95"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox95.Visible = False
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox13.TabIndex = 4
        Me.CheckBox13.Text = "Расчет потерь напора"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.CheckBox14)
        Me.GroupBox19.Controls.Add(Me.ComboBox19)
        Me.GroupBox19.Controls.Add(Me.TextBox37)
        Me.GroupBox19.Controls.Add(Me.TextBox38)
        Me.GroupBox19.Controls.Add(Me.Label79)
        Me.GroupBox19.Controls.Add(Me.Label80)
        Me.GroupBox19.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox19.TabIndex = 5
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Исходные данные"
        '
        'CheckBox14
        '
        Me.CheckBox14.Enabled = False
        End Sub

    End Class
