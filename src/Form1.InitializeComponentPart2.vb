Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(211, 18)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(48, 20)
        Me.TextBox8.TabIndex = 1
        Me.TextBox8.Text = ""
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 32)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 16)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Длина трубопровода L, м"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(208, 179)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(64, 24)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Clear"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox5)
        Me.GroupBox5.Controls.Add(Me.ComboBox6)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.TextBox9)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Исходные данные"
        '
        'ComboBox5
        '
        Me.ComboBox5.ItemHeight = 13
        Me.ComboBox5.Items.AddRange(New Object() {"0", "2,0", "2,5", "3,0", "3,5", "4,0", "5,0", "6,0", "7,0", "8,0", "9,0", "10,0"})
        Me.ComboBox5.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox5.TabIndex = 3
        '
        'ComboBox6
        '
        Me.ComboBox6.ItemHeight = 13
        Me.ComboBox6.Items.AddRange(New Object() {"57", "76", "89", "108", "159", "219", "273", "325", "425", "530", "630", "720", "920"})
        Me.ComboBox6.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox6.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 65)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(184, 16)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Толщина стенки трубы s, мм"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(192, 14)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Наружный диаметр трубы Dн, мм"
        '
        'TextBox9
        '
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox9.Location = New System.Drawing.Point(200, 19)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(64, 20)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.Text = ""
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(184, 16)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Расчетный расход q, л/с"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox10)
        Me.GroupBox6.Controls.Add(Me.TextBox11)
        Me.GroupBox6.Controls.Add(Me.TextBox12)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox6.TabIndex = 44
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Результаты расчета"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(216, 69)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(48, 20)
        Me.TextBox10.TabIndex = 14
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = ""
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(216, 45)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(48, 20)
        Me.TextBox11.TabIndex = 13
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = ""
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(216, 21)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(48, 20)
        Me.TextBox12.TabIndex = 12
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = ""
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 16)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Удельные потери 1000i"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Скорость v, м/с"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(184, 19)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(288, 179)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(272, 24)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Потери напора, м :"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(288, 292)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(232, 16)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "напор в начале трубопровода"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(288, 264)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(216, 16)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "по длине"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(288, 240)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(232, 16)
        Me.Label24.TabIndex = 41
        Me.Label24.Text = "на местные сопротивления"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(288, 216)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(224, 16)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "в трубопроводе"
        Me.Label25.Visible = False
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(8, 179)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(184, 24)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Гидравлический уклон"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label26.Location = New System.Drawing.Point(8, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(550, 48)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "Новые чугунные без внутреннего защитного покрытия или с битумным защитным покрыти" & _
        "ем"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox76)
        Me.TabPage3.Controls.Add(Me.TextBox77)
        Me.TabPage3.Controls.Add(Me.TextBox78)
        Me.TabPage3.Controls.Add(Me.TextBox79)
        Me.TabPage3.Controls.Add(Me.CheckBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(565, 318)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Тип 3"
        Me.TabPage3.ToolTipText = "Неновые стальные и неновые чугунные"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(486, 289)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(72, 20)
        Me.TextBox76.TabIndex = 52
        Me.TextBox76.Text = "TextBox76"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox76.Visible = False
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(486, 260)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(72, 20)
        Me.TextBox77.TabIndex = 51
        Me.TextBox77.Text = "TextBox77"
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox77.Visible = False
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(486, 236)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(72, 20)
        Me.TextBox78.TabIndex = 50
        Me.TextBox78.Text = "TextBox78"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox78.Visible = False
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(486, 212)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(72, 20)
        Me.TextBox79.TabIndex = 49
        Me.TextBox79.Text = "TextBox79"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox79.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Расчет потерь напора"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox6)
        Me.GroupBox7.Controls.Add(Me.ComboBox7)
        Me.GroupBox7.Controls.Add(Me.TextBox13)
        Me.GroupBox7.Controls.Add(Me.TextBox14)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Исходные данные"
        '
        'CheckBox6
        '
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox6.TabIndex = 3
        Me.CheckBox6.Text = "Геометрическая высота, м"
        '
        'ComboBox7
        '
        Me.ComboBox7.DisplayMember = "0"
        Me.ComboBox7.Enabled = False
        Me.ComboBox7.ItemHeight = 13
        Me.ComboBox7.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox7.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox7.TabIndex = 2
        Me.ComboBox7.ValueMember = "1.00"
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(212, 70)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(48, 20)
        Me.TextBox13.TabIndex = 4
        Me.TextBox13.Text = ""
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(211, 18)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(48, 20)
        Me.TextBox14.TabIndex = 1
        Me.TextBox14.Text = ""
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 38)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(208, 32)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(144, 16)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "Длина трубопровода L, м"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(208, 179)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(64, 24)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "Clear"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox8)
        Me.GroupBox8.Controls.Add(Me.ComboBox9)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.TextBox15)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Исходные данные"
        '
        'ComboBox8
        '
        Me.ComboBox8.ItemHeight = 13
        Me.ComboBox8.Items.AddRange(New Object() {"0", "2,0", "2,5", "3,0", "3,5", "4,0", "5,0", "6,0", "7,0", "8,0", "9,0", "10,0"})
        Me.ComboBox8.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox8.TabIndex = 3
        '
        'ComboBox9
        '
        Me.ComboBox9.ItemHeight = 13
        Me.ComboBox9.Items.AddRange(New Object() {"57", "76", "89", "108", "159", "219", "273", "325", "425", "530", "630", "720", "920"})
        Me.ComboBox9.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox9.TabIndex = 2
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 65)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(184, 16)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "Толщина стенки трубы s, мм"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(192, 14)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "Наружный диаметр трубы Dн, мм"
        '
        'TextBox15
        '
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox15.Location = New System.Drawing.Point(200, 19)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(64, 20)
        Me.TextBox15.TabIndex = 1
        Me.TextBox15.Text = ""
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(184, 16)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Расчетный расход q, л/с"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox16)
        Me.GroupBox9.Controls.Add(Me.TextBox17)
        Me.GroupBox9.Controls.Add(Me.TextBox18)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.Label34)
        Me.GroupBox9.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox9.TabIndex = 44
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Результаты расчета"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(216, 69)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(48, 20)
        Me.TextBox16.TabIndex = 14
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = ""
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(216, 45)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(48, 20)
        Me.TextBox17.TabIndex = 13
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = ""
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(216, 21)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(48, 20)
        Me.TextBox18.TabIndex = 12
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = ""
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 71)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(176, 16)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "Удельные потери 1000i"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 46)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(176, 16)
        Me.Label33.TabIndex = 15
        Me.Label33.Text = "Скорость v, м/с"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(184, 19)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(288, 179)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(272, 24)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Потери напора, м :"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(288, 292)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(208, 16)
        Me.Label35.TabIndex = 43
        Me.Label35.Text = "Требуемый напор в начале трубопровода"
        Me.Label35.Visible = False
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(288, 264)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(208, 16)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Потери напора по длине"
        Me.Label36.Visible = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(288, 240)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(208, 16)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "Потери напора на местные сопротивления"
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(288, 216)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(208, 16)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "Потери напора в трубопроводе"
        Me.Label38.Visible = False
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(8, 179)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(184, 24)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Гидравлический уклон"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label39.Location = New System.Drawing.Point(8, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(550, 48)
        Me.Label39.TabIndex = 35
        Me.Label39.Text = "Неновые стальные и неновые чугунные без внутреннего защитного покрытия или с биту" & _
        "мным защитным покрытием"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox80)
        Me.TabPage4.Controls.Add(Me.TextBox81)
        Me.TabPage4.Controls.Add(Me.TextBox82)
        Me.TabPage4.Controls.Add(Me.TextBox83)
        Me.TabPage4.Controls.Add(Me.CheckBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.Button10)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.Controls.Add(Me.Label48)
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(565, 318)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Тип 4"
        Me.TabPage4.ToolTipText = "Асбестоцементные"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(486, 289)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(72, 20)
        Me.TextBox80.TabIndex = 56
        Me.TextBox80.Text = "TextBox80"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox80.Visible = False
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(486, 260)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(72, 20)
        Me.TextBox81.TabIndex = 55
        Me.TextBox81.Text = "TextBox81"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox81.Visible = False
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(486, 236)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(72, 20)
        Me.TextBox82.TabIndex = 54
        Me.TextBox82.Text = "TextBox82"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox82.Visible = False
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(486, 212)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(72, 20)
        Me.TextBox83.TabIndex = 53
        Me.TextBox83.Text = "TextBox83"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox83.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox7.TabIndex = 4
        Me.CheckBox7.Text = "Расчет потерь напора"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox8)
        Me.GroupBox10.Controls.Add(Me.ComboBox10)
        Me.GroupBox10.Controls.Add(Me.TextBox19)
        Me.GroupBox10.Controls.Add(Me.TextBox20)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Исходные данные"
        '
        'CheckBox8
        '
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox8.TabIndex = 3
        Me.CheckBox8.Text = "Геометрическая высота, м"
        '
        'ComboBox10
        '
        Me.ComboBox10.DisplayMember = "0"
        Me.ComboBox10.Enabled = False
        Me.ComboBox10.ItemHeight = 13
        Me.ComboBox10.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox10.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox10.TabIndex = 2
        Me.ComboBox10.ValueMember = "1.00"
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(212, 70)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(48, 20)
        Me.TextBox19.TabIndex = 4
        Me.TextBox19.Text = ""
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(211, 18)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(48, 20)
        Me.TextBox20.TabIndex = 1
        Me.TextBox20.Text = ""
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 38)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(208, 32)
        Me.Label40.TabIndex = 34
        Me.Label40.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 21)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(144, 16)
        Me.Label41.TabIndex = 33
        Me.Label41.Text = "Длина трубопровода L, м"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(208, 179)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 24)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "Clear"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ComboBox11)
        Me.GroupBox11.Controls.Add(Me.ComboBox12)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.TextBox21)
        Me.GroupBox11.Controls.Add(Me.Label44)
        Me.GroupBox11.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Исходные данные"
        '
        'ComboBox11
        '
        Me.ComboBox11.ItemHeight = 13
        Me.ComboBox11.Items.AddRange(New Object() {"2,0", "2,5", "3,0", "3,5", "4,0", "5,0", "6,0", "7,0", "8,0", "9,0", "10,0"})
        Me.ComboBox11.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox11.TabIndex = 3
        '
        'ComboBox12
        '
        Me.ComboBox12.ItemHeight = 13
        Me.ComboBox12.Items.AddRange(New Object() {"57", "76", "89", "108", "159", "219", "273", "325", "425", "530", "630", "720", "920"})
        Me.ComboBox12.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox12.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(8, 65)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(184, 16)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "Толщина стенки трубы s, мм"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(192, 14)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "Наружный диаметр трубы Dн, мм"
        '
        'TextBox21
        '
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox21.Location = New System.Drawing.Point(200, 19)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(64, 20)
        Me.TextBox21.TabIndex = 1
        Me.TextBox21.Text = ""
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(184, 16)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "Расчетный расход q, л/с"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox22)
        Me.GroupBox12.Controls.Add(Me.TextBox23)
        Me.GroupBox12.Controls.Add(Me.TextBox24)
        Me.GroupBox12.Controls.Add(Me.Label45)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox12.TabIndex = 44
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Результаты расчета"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(216, 69)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(48, 20)
        Me.TextBox22.TabIndex = 14
        Me.TextBox22.Text = ""
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(216, 45)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(48, 20)
        Me.TextBox23.TabIndex = 13
        Me.TextBox23.Text = ""
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(216, 21)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(48, 20)
        Me.TextBox24.TabIndex = 12
        Me.TextBox24.Text = ""
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(8, 71)
        Me.Label45.Name = "Label45"
    End Sub

#End Region

End Class
