Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.CheckBox14.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox14.TabIndex = 3
        Me.CheckBox14.Text = "Геометрическая высота, м"
        Me.ComboBox19.DisplayMember = "0"
        Me.ComboBox19.Enabled = False
        Me.ComboBox19.ItemHeight = 13
        Me.ComboBox19.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox19.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox19.TabIndex = 2
        Me.ComboBox19.ValueMember = "1.00"
        Me.TextBox37.Enabled = False
        Me.TextBox37.Location = New System.Drawing.Point(212, 70)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(48, 20)
        Me.TextBox37.TabIndex = 4
        Me.TextBox37.Text = ""
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(211, 18)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(48, 20)
        Me.TextBox38.TabIndex = 1
        Me.TextBox38.Text = ""
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label79.Location = New System.Drawing.Point(8, 38)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(208, 32)
        Me.Label79.TabIndex = 34
        Me.Label79.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        Me.Label80.Location = New System.Drawing.Point(8, 21)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(144, 16)
        Me.Label80.TabIndex = 33
        Me.Label80.Text = "Длина трубопровода L, м"
        Me.Button19.Location = New System.Drawing.Point(208, 179)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(64, 24)
        Me.Button19.TabIndex = 3
        Me.Button19.Text = "Clear"
        Me.GroupBox20.Controls.Add(Me.ComboBox20)
        Me.GroupBox20.Controls.Add(Me.ComboBox21)
        Me.GroupBox20.Controls.Add(Me.Label81)
        Me.GroupBox20.Controls.Add(Me.Label82)
        Me.GroupBox20.Controls.Add(Me.TextBox39)
        Me.GroupBox20.Controls.Add(Me.Label83)
        Me.GroupBox20.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox20.TabIndex = 1
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Исходные данные"
        Me.ComboBox20.ItemHeight = 13
        Me.ComboBox20.Items.AddRange(New Object() {"2,0", "2,5", "3,0", "3,5", "4,0", "5,0", "6,0", "7,0", "8,0", "9,0", "10,0"})
        Me.ComboBox20.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox20.TabIndex = 3
        Me.ComboBox21.ItemHeight = 13
        Me.ComboBox21.Items.AddRange(New Object() {"57", "76", "89", "108", "159", "219", "273", "325", "425", "530", "630", "720", "920"})
        Me.ComboBox21.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox21.TabIndex = 2
        Me.Label81.Location = New System.Drawing.Point(8, 65)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(184, 16)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = "Толщина стенки трубы s, мм"
        Me.Label82.Location = New System.Drawing.Point(8, 42)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(192, 14)
        Me.Label82.TabIndex = 10
        Me.Label82.Text = "Наружный диаметр трубы Dн, мм"
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox39.Location = New System.Drawing.Point(200, 19)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(64, 20)
        Me.TextBox39.TabIndex = 1
        Me.TextBox39.Text = ""
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label83.Location = New System.Drawing.Point(8, 22)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(184, 16)
        Me.Label83.TabIndex = 6
        Me.Label83.Text = "Расчетный расход q, л/с"
        Me.GroupBox21.Controls.Add(Me.TextBox40)
        Me.GroupBox21.Controls.Add(Me.TextBox41)
        Me.GroupBox21.Controls.Add(Me.TextBox42)
        Me.GroupBox21.Controls.Add(Me.Label84)
        Me.GroupBox21.Controls.Add(Me.Label85)
        Me.GroupBox21.Controls.Add(Me.Label86)
        Me.GroupBox21.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox21.TabIndex = 56
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Результаты расчета"
        Me.TextBox40.Location = New System.Drawing.Point(216, 69)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(48, 20)
        Me.TextBox40.TabIndex = 14
        Me.TextBox40.Text = ""
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox41.Location = New System.Drawing.Point(216, 45)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(48, 20)
        Me.TextBox41.TabIndex = 13
        Me.TextBox41.Text = ""
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox42.Location = New System.Drawing.Point(216, 21)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(48, 20)
        Me.TextBox42.TabIndex = 12
        Me.TextBox42.Text = ""
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label84.Location = New System.Drawing.Point(8, 71)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(176, 16)
        Me.Label84.TabIndex = 16
        Me.Label84.Text = "Удельные потери 1000i"
        Me.Label85.Location = New System.Drawing.Point(8, 46)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(176, 16)
        Me.Label85.TabIndex = 15
        Me.Label85.Text = "Скорость v, м/с"
        Me.Label86.Location = New System.Drawing.Point(8, 22)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(184, 19)
        Me.Label86.TabIndex = 14
        Me.Label86.Text = "Внутренний диаметр трубы D, мм"
        Me.Button20.Location = New System.Drawing.Point(288, 179)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(272, 24)
        Me.Button20.TabIndex = 6
        Me.Button20.Text = "Потери напора, м :"
        Me.Label87.Location = New System.Drawing.Point(288, 292)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(240, 16)
        Me.Label87.TabIndex = 55
        Me.Label87.Text = "Требуемый напор в начале трубопровода"
        Me.Label87.Visible = False
        Me.Label88.Location = New System.Drawing.Point(288, 264)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(240, 16)
        Me.Label88.TabIndex = 54
        Me.Label88.Text = "Потери напора по длине"
        Me.Label88.Visible = False
        Me.Label89.Location = New System.Drawing.Point(288, 240)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(240, 16)
        Me.Label89.TabIndex = 53
        Me.Label89.Text = "Потери напора на местные сопротивления"
        Me.Label89.Visible = False
        Me.Label90.Location = New System.Drawing.Point(288, 216)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(240, 16)
        Me.Label90.TabIndex = 52
        Me.Label90.Text = "Потери напора в трубопроводе"
        Me.Label90.Visible = False
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Location = New System.Drawing.Point(8, 179)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(184, 24)
        Me.Button21.TabIndex = 2
        Me.Button21.Text = "Гидравлический уклон"
        Me.Label91.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label91.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label91.Location = New System.Drawing.Point(8, 8)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(550, 48)
        Me.Label91.TabIndex = 47
        Me.Label91.Text = "Стальные и чугунные с внутренним пластмассовым или полимерцементным покрытием, на" & _
        "несенным методом центрифугирования"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage8.Controls.Add(Me.TextBox96)
        Me.TabPage8.Controls.Add(Me.TextBox97)
        Me.TabPage8.Controls.Add(Me.TextBox98)
        Me.TabPage8.Controls.Add(Me.TextBox99)
        Me.TabPage8.Controls.Add(Me.CheckBox15)
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Controls.Add(Me.Button22)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.GroupBox24)
        Me.TabPage8.Controls.Add(Me.Button23)
        Me.TabPage8.Controls.Add(Me.Label100)
        Me.TabPage8.Controls.Add(Me.Label101)
        Me.TabPage8.Controls.Add(Me.Label102)
        Me.TabPage8.Controls.Add(Me.Label103)
        Me.TabPage8.Controls.Add(Me.Button24)
        Me.TabPage8.Controls.Add(Me.Label104)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(565, 318)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Тип 8"
        Me.TabPage8.ToolTipText = "Стальные и чугунные с цементно-песчаным покрытием (набрызг)"
        Me.TextBox96.Location = New System.Drawing.Point(486, 289)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(72, 20)
        Me.TextBox96.TabIndex = 60
        Me.TextBox96.Text = "TextBox96"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox96.Visible = False
        Me.TextBox97.Location = New System.Drawing.Point(486, 260)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(72, 20)
        Me.TextBox97.TabIndex = 59
        Me.TextBox97.Text = "TextBox97"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox97.Visible = False
        Me.TextBox98.Location = New System.Drawing.Point(486, 236)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(72, 20)
        Me.TextBox98.TabIndex = 58
        Me.TextBox98.Text = "TextBox98"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox98.Visible = False
        Me.TextBox99.Location = New System.Drawing.Point(486, 212)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(72, 20)
        Me.TextBox99.TabIndex = 57
        Me.TextBox99.Text = "TextBox99"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox99.Visible = False
        Me.CheckBox15.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox15.TabIndex = 4
        Me.CheckBox15.Text = "Расчет потерь напора"
        Me.GroupBox22.Controls.Add(Me.CheckBox16)
        Me.GroupBox22.Controls.Add(Me.ComboBox22)
        Me.GroupBox22.Controls.Add(Me.TextBox43)
        Me.GroupBox22.Controls.Add(Me.TextBox44)
        Me.GroupBox22.Controls.Add(Me.Label92)
        Me.GroupBox22.Controls.Add(Me.Label93)
        Me.GroupBox22.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox22.TabIndex = 5
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Исходные данные"
        Me.CheckBox16.Enabled = False
        Me.CheckBox16.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox16.TabIndex = 3
        Me.CheckBox16.Text = "Геометрическая высота, м"
        Me.ComboBox22.DisplayMember = "0"
        Me.ComboBox22.Enabled = False
        Me.ComboBox22.ItemHeight = 13
        Me.ComboBox22.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox22.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox22.TabIndex = 2
        Me.ComboBox22.ValueMember = "1.00"
        Me.TextBox43.Enabled = False
        Me.TextBox43.Location = New System.Drawing.Point(212, 70)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(48, 20)
        Me.TextBox43.TabIndex = 4
        Me.TextBox43.Text = ""
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox44.Enabled = False
        Me.TextBox44.Location = New System.Drawing.Point(211, 18)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(48, 20)
        Me.TextBox44.TabIndex = 1
        Me.TextBox44.Text = ""
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label92.Location = New System.Drawing.Point(8, 38)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(208, 32)
        Me.Label92.TabIndex = 34
        Me.Label92.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        Me.Label93.Location = New System.Drawing.Point(8, 21)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(144, 16)
        Me.Label93.TabIndex = 33
        Me.Label93.Text = "Длина трубопровода L, м"
        Me.Button22.Location = New System.Drawing.Point(208, 179)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(64, 24)
        Me.Button22.TabIndex = 3
        Me.Button22.Text = "Clear"
        Me.GroupBox23.Controls.Add(Me.ComboBox23)
        Me.GroupBox23.Controls.Add(Me.ComboBox24)
        Me.GroupBox23.Controls.Add(Me.Label94)
        Me.GroupBox23.Controls.Add(Me.Label95)
        Me.GroupBox23.Controls.Add(Me.TextBox45)
        Me.GroupBox23.Controls.Add(Me.Label96)
        Me.GroupBox23.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Исходные данные"
        Me.ComboBox23.ItemHeight = 13
        Me.ComboBox23.Items.AddRange(New Object() {"2,0", "2,5", "3,0", "3,5", "4,0", "5,0", "6,0", "7,0", "8,0", "9,0", "10,0"})
        Me.ComboBox23.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox23.TabIndex = 3
        Me.ComboBox24.ItemHeight = 13
        Me.ComboBox24.Items.AddRange(New Object() {"57", "76", "89", "108", "159", "219", "273", "325", "425", "530", "630", "720", "920"})
        Me.ComboBox24.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox24.TabIndex = 2
        Me.Label94.Location = New System.Drawing.Point(8, 65)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(184, 16)
        Me.Label94.TabIndex = 11
        Me.Label94.Text = "Толщина стенки трубы s, мм"
        Me.Label95.Location = New System.Drawing.Point(8, 42)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(192, 14)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "Наружный диаметр трубы Dн, мм"
        Me.TextBox45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox45.Location = New System.Drawing.Point(200, 19)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(64, 20)
        Me.TextBox45.TabIndex = 1
        Me.TextBox45.Text = ""
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label96.Location = New System.Drawing.Point(8, 22)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(184, 16)
        Me.Label96.TabIndex = 6
        Me.Label96.Text = "Расчетный расход q, л/с"
        Me.GroupBox24.Controls.Add(Me.TextBox46)
        Me.GroupBox24.Controls.Add(Me.TextBox47)
        Me.GroupBox24.Controls.Add(Me.TextBox48)
        Me.GroupBox24.Controls.Add(Me.Label97)
        Me.GroupBox24.Controls.Add(Me.Label98)
        Me.GroupBox24.Controls.Add(Me.Label99)
        Me.GroupBox24.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox24.TabIndex = 56
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Результаты расчета"
        Me.TextBox46.Location = New System.Drawing.Point(216, 69)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(48, 20)
        Me.TextBox46.TabIndex = 14
        Me.TextBox46.Text = ""
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox47.Location = New System.Drawing.Point(216, 45)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(48, 20)
        Me.TextBox47.TabIndex = 13
        Me.TextBox47.Text = ""
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox48.Location = New System.Drawing.Point(216, 21)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(48, 20)
        Me.TextBox48.TabIndex = 12
        Me.TextBox48.Text = ""
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label97.Location = New System.Drawing.Point(8, 71)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(176, 16)
        Me.Label97.TabIndex = 16
        Me.Label97.Text = "Удельные потери 1000i"
        Me.Label98.Location = New System.Drawing.Point(8, 46)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(176, 16)
        Me.Label98.TabIndex = 15
        Me.Label98.Text = "Скорость v, м/с"
        Me.Label99.Location = New System.Drawing.Point(8, 22)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(184, 19)
        Me.Label99.TabIndex = 14
        Me.Label99.Text = "Внутренний диаметр трубы D, мм"
        Me.Button23.Location = New System.Drawing.Point(288, 179)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(272, 24)
        Me.Button23.TabIndex = 6
        Me.Button23.Text = "Потери напора, м :"
        Me.Label100.Location = New System.Drawing.Point(288, 292)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(232, 16)
        Me.Label100.TabIndex = 55
        Me.Label100.Text = "Требуемый напор в начале трубопровода"
        Me.Label100.Visible = False
        Me.Label101.Location = New System.Drawing.Point(288, 264)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(232, 16)
        Me.Label101.TabIndex = 54
        Me.Label101.Text = "Потери напора по длине"
        Me.Label101.Visible = False
        Me.Label102.Location = New System.Drawing.Point(288, 240)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(232, 16)
        Me.Label102.TabIndex = 53
        Me.Label102.Text = "Потери напора на местные сопротивления"
        Me.Label102.Visible = False
        Me.Label103.Location = New System.Drawing.Point(288, 216)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(232, 16)
        Me.Label103.TabIndex = 52
        Me.Label103.Text = "Потери напора в трубопроводе"
        Me.Label103.Visible = False
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.Location = New System.Drawing.Point(8, 179)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(184, 24)
        Me.Button24.TabIndex = 2
        Me.Button24.Text = "Гидравлический уклон"
        Me.Label104.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label104.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label104.Location = New System.Drawing.Point(8, 8)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(550, 48)
        Me.Label104.TabIndex = 47
        Me.Label104.Text = "Стальные и чугунные с внутренним цементно-песчаным покрытием, нанесенным методом " & _
        "набрызга с последующим заглаживанием"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage9.Controls.Add(Me.TextBox100)
        Me.TabPage9.Controls.Add(Me.TextBox101)
        Me.TabPage9.Controls.Add(Me.TextBox102)
        Me.TabPage9.Controls.Add(Me.TextBox103)
        Me.TabPage9.Controls.Add(Me.CheckBox17)
        Me.TabPage9.Controls.Add(Me.GroupBox25)
        Me.TabPage9.Controls.Add(Me.Button25)
        Me.TabPage9.Controls.Add(Me.GroupBox26)
        Me.TabPage9.Controls.Add(Me.GroupBox27)
        Me.TabPage9.Controls.Add(Me.Button26)
        Me.TabPage9.Controls.Add(Me.Label113)
        Me.TabPage9.Controls.Add(Me.Label114)
        Me.TabPage9.Controls.Add(Me.Label115)
        Me.TabPage9.Controls.Add(Me.Label116)
        Me.TabPage9.Controls.Add(Me.Button27)
        Me.TabPage9.Controls.Add(Me.Label117)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(565, 318)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Тип 9"
        Me.TabPage9.ToolTipText = "Стальные и чугунные с цементно-песчаным покрытием (центрифугирование)"
        Me.TextBox100.Location = New System.Drawing.Point(486, 289)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(72, 20)
        Me.TextBox100.TabIndex = 60
        Me.TextBox100.Text = "TextBox100"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox100.Visible = False
        Me.TextBox101.Location = New System.Drawing.Point(486, 260)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(72, 20)
        Me.TextBox101.TabIndex = 59
        Me.TextBox101.Text = "TextBox101"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox101.Visible = False
        Me.TextBox102.Location = New System.Drawing.Point(486, 236)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(72, 20)
        Me.TextBox102.TabIndex = 58
        Me.TextBox102.Text = "TextBox102"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox102.Visible = False
        Me.TextBox103.Location = New System.Drawing.Point(486, 212)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(72, 20)
        Me.TextBox103.TabIndex = 57
        Me.TextBox103.Text = "TextBox103"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox103.Visible = False
        Me.CheckBox17.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox17.TabIndex = 4
        Me.CheckBox17.Text = "Расчет потерь напора"
        Me.GroupBox25.Controls.Add(Me.CheckBox18)
        Me.GroupBox25.Controls.Add(Me.ComboBox25)
        Me.GroupBox25.Controls.Add(Me.TextBox49)
        Me.GroupBox25.Controls.Add(Me.TextBox50)
        Me.GroupBox25.Controls.Add(Me.Label105)
        Me.GroupBox25.Controls.Add(Me.Label106)
        Me.GroupBox25.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox25.TabIndex = 5
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Исходные данные"
        Me.CheckBox18.Enabled = False
        Me.CheckBox18.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox18.TabIndex = 3
        Me.CheckBox18.Text = "Геометрическая высота, м"
        Me.ComboBox25.DisplayMember = "0"
        Me.ComboBox25.Enabled = False
        Me.ComboBox25.ItemHeight = 13
        Me.ComboBox25.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox25.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox25.TabIndex = 2
        Me.ComboBox25.ValueMember = "1.00"
        Me.TextBox49.Enabled = False
        Me.TextBox49.Location = New System.Drawing.Point(212, 70)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(48, 20)
        Me.TextBox49.TabIndex = 4
        Me.TextBox49.Text = ""
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox50.Enabled = False
        Me.TextBox50.Location = New System.Drawing.Point(211, 18)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(48, 20)
        Me.TextBox50.TabIndex = 1
        Me.TextBox50.Text = ""
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label105.Location = New System.Drawing.Point(8, 38)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(208, 32)
        Me.Label105.TabIndex = 34
        Me.Label105.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        Me.Label106.Location = New System.Drawing.Point(8, 21)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(144, 16)
        Me.Label106.TabIndex = 33
        Me.Label106.Text = "Длина трубопровода L, м"
        Me.Button25.Location = New System.Drawing.Point(208, 179)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(64, 24)
        Me.Button25.TabIndex = 3
        Me.Button25.Text = "Clear"
        Me.GroupBox26.Controls.Add(Me.ComboBox26)
        Me.GroupBox26.Controls.Add(Me.ComboBox27)
        Me.GroupBox26.Controls.Add(Me.Label107)
        Me.GroupBox26.Controls.Add(Me.Label108)
        Me.GroupBox26.Controls.Add(Me.TextBox51)
        Me.GroupBox26.Controls.Add(Me.Label109)
        Me.GroupBox26.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox26.TabIndex = 1
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Исходные данные"
        Me.ComboBox26.ItemHeight = 13
        Me.ComboBox26.Items.AddRange(New Object() {"2,0", "2,5", "3,0", "3,5", "4,0", "5,0", "6,0", "7,0", "8,0", "9,0", "10,0"})
        Me.ComboBox26.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox26.TabIndex = 3
        Me.ComboBox27.ItemHeight = 13
        Me.ComboBox27.Items.AddRange(New Object() {"57", "76", "89", "108", "159", "219", "273", "325", "425", "530", "630", "720", "920"})
        Me.ComboBox27.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox27.TabIndex = 2
        Me.Label107.Location = New System.Drawing.Point(8, 65)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(184, 16)
        Me.Label107.TabIndex = 11
        Me.Label107.Text = "Толщина стенки трубы s, мм"
        Me.Label108.Location = New System.Drawing.Point(8, 42)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(192, 14)
        Me.Label108.TabIndex = 10
        Me.Label108.Text = "Наружный диаметр трубы Dн, мм"
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox51.Location = New System.Drawing.Point(200, 19)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(64, 20)
        Me.TextBox51.TabIndex = 1
        Me.TextBox51.Text = ""
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label109.Location = New System.Drawing.Point(8, 22)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(184, 16)
        Me.Label109.TabIndex = 6
        Me.Label109.Text = "Расчетный расход q, л/с"
        Me.GroupBox27.Controls.Add(Me.TextBox52)
        Me.GroupBox27.Controls.Add(Me.TextBox53)
        Me.GroupBox27.Controls.Add(Me.TextBox54)
        Me.GroupBox27.Controls.Add(Me.Label110)
        Me.GroupBox27.Controls.Add(Me.Label111)
        Me.GroupBox27.Controls.Add(Me.Label112)
        Me.GroupBox27.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox27.TabIndex = 56
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Результаты расчета"
        Me.TextBox52.Location = New System.Drawing.Point(216, 69)
        Me.TextBox52.Name = "TextBox52"
    End Sub

#End Region

End Class
