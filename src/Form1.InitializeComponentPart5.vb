Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'TextBox52
        '
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.Size = New System.Drawing.Size(48, 20)
        Me.TextBox52.TabIndex = 14
        Me.TextBox52.Text = ""
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(216, 45)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(48, 20)
        Me.TextBox53.TabIndex = 13
        Me.TextBox53.Text = ""
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(216, 21)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(48, 20)
        Me.TextBox54.TabIndex = 12
        Me.TextBox54.Text = ""
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(8, 71)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(176, 16)
        Me.Label110.TabIndex = 16
        Me.Label110.Text = "Удельные потери 1000i"
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(8, 46)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(176, 16)
        Me.Label111.TabIndex = 15
        Me.Label111.Text = "Скорость v, м/с"
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(8, 22)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(184, 19)
        Me.Label112.TabIndex = 14
        Me.Label112.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(288, 179)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(272, 24)
        Me.Button26.TabIndex = 6
        Me.Button26.Text = "Потери напора, м :"
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(288, 292)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(240, 16)
        Me.Label113.TabIndex = 55
        Me.Label113.Text = "Требуемый напор в начале трубопровода"
        Me.Label113.Visible = False
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(288, 264)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(240, 16)
        Me.Label114.TabIndex = 54
        Me.Label114.Text = "Потери напора по длине"
        Me.Label114.Visible = False
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(288, 240)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(240, 16)
        Me.Label115.TabIndex = 53
        Me.Label115.Text = "Потери напора на местные сопротивления"
        Me.Label115.Visible = False
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(288, 216)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(240, 16)
        Me.Label116.TabIndex = 52
        Me.Label116.Text = "Потери напора в трубопроводе"
        Me.Label116.Visible = False
        '
        'Button27
        '
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Location = New System.Drawing.Point(8, 179)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(184, 24)
        Me.Button27.TabIndex = 2
        Me.Button27.Text = "Гидравлический уклон"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label117.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label117.Location = New System.Drawing.Point(8, 8)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(550, 48)
        Me.Label117.TabIndex = 47
        Me.Label117.Text = "Стальные и чугунные с внутренним цементно-песчаным покрытием, нанесенным методом " & _
        "центрифугирования"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TextBox104)
        Me.TabPage10.Controls.Add(Me.TextBox105)
        Me.TabPage10.Controls.Add(Me.TextBox106)
        Me.TabPage10.Controls.Add(Me.TextBox107)
        Me.TabPage10.Controls.Add(Me.CheckBox19)
        Me.TabPage10.Controls.Add(Me.GroupBox28)
        Me.TabPage10.Controls.Add(Me.Button28)
        Me.TabPage10.Controls.Add(Me.GroupBox29)
        Me.TabPage10.Controls.Add(Me.GroupBox30)
        Me.TabPage10.Controls.Add(Me.Button29)
        Me.TabPage10.Controls.Add(Me.Label126)
        Me.TabPage10.Controls.Add(Me.Label127)
        Me.TabPage10.Controls.Add(Me.Label128)
        Me.TabPage10.Controls.Add(Me.Label129)
        Me.TabPage10.Controls.Add(Me.Button30)
        Me.TabPage10.Controls.Add(Me.Label130)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(565, 318)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Тип 10"
        Me.TabPage10.ToolTipText = "Пластмассовые"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(486, 289)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(72, 20)
        Me.TextBox104.TabIndex = 72
        Me.TextBox104.Text = "TextBox104"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox104.Visible = False
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(486, 260)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(72, 20)
        Me.TextBox105.TabIndex = 71
        Me.TextBox105.Text = "TextBox105"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox105.Visible = False
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(486, 236)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(72, 20)
        Me.TextBox106.TabIndex = 70
        Me.TextBox106.Text = "TextBox106"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox106.Visible = False
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(486, 212)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(72, 20)
        Me.TextBox107.TabIndex = 69
        Me.TextBox107.Text = "TextBox107"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox107.Visible = False
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox19.TabIndex = 4
        Me.CheckBox19.Text = "Расчет потерь напора"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.CheckBox20)
        Me.GroupBox28.Controls.Add(Me.ComboBox28)
        Me.GroupBox28.Controls.Add(Me.TextBox55)
        Me.GroupBox28.Controls.Add(Me.TextBox56)
        Me.GroupBox28.Controls.Add(Me.Label118)
        Me.GroupBox28.Controls.Add(Me.Label119)
        Me.GroupBox28.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox28.TabIndex = 5
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Исходные данные"
        '
        'CheckBox20
        '
        Me.CheckBox20.Enabled = False
        Me.CheckBox20.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox20.TabIndex = 3
        Me.CheckBox20.Text = "Геометрическая высота, м"
        '
        'ComboBox28
        '
        Me.ComboBox28.DisplayMember = "0"
        Me.ComboBox28.Enabled = False
        Me.ComboBox28.ItemHeight = 13
        Me.ComboBox28.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox28.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox28.TabIndex = 2
        Me.ComboBox28.ValueMember = "1.00"
        '
        'TextBox55
        '
        Me.TextBox55.Enabled = False
        Me.TextBox55.Location = New System.Drawing.Point(212, 70)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(48, 20)
        Me.TextBox55.TabIndex = 4
        Me.TextBox55.Text = ""
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.Enabled = False
        Me.TextBox56.Location = New System.Drawing.Point(211, 18)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(48, 20)
        Me.TextBox56.TabIndex = 1
        Me.TextBox56.Text = ""
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(8, 38)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(208, 32)
        Me.Label118.TabIndex = 34
        Me.Label118.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(8, 21)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(144, 16)
        Me.Label119.TabIndex = 33
        Me.Label119.Text = "Длина трубопровода L, м"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(208, 179)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(64, 24)
        Me.Button28.TabIndex = 3
        Me.Button28.Text = "Clear"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.ComboBox29)
        Me.GroupBox29.Controls.Add(Me.ComboBox30)
        Me.GroupBox29.Controls.Add(Me.Label120)
        Me.GroupBox29.Controls.Add(Me.Label121)
        Me.GroupBox29.Controls.Add(Me.TextBox57)
        Me.GroupBox29.Controls.Add(Me.Label122)
        Me.GroupBox29.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Исходные данные"
        '
        'ComboBox29
        '
        Me.ComboBox29.ItemHeight = 13
        Me.ComboBox29.Items.AddRange(New Object() {"0", "2,0", "2,3", "2,8", "3,6", "4,5", "5,6", "7,1", "8,4", "10,1", "12,3", "14,0", "15,7", "17,9", "20,1", "22,4", "25,2", "27,9", "31,3", "35,2", "39,7"})
        Me.ComboBox29.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox29.TabIndex = 3
        '
        'ComboBox30
        '
        Me.ComboBox30.ItemHeight = 13
        Me.ComboBox30.Items.AddRange(New Object() {"10", "12", "16", "20", "25", "32", "40", "50", "63", "75", "90", "110", "125", "140", "160", "180", "200", "225", "250", "280", "315", "355", "400", "450", "500", "560", "630", "710", "800", "900", "1000", "1200"})
        Me.ComboBox30.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox30.TabIndex = 2
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(8, 65)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(184, 16)
        Me.Label120.TabIndex = 11
        Me.Label120.Text = "Толщина стенки трубы s, мм"
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(8, 42)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(192, 14)
        Me.Label121.TabIndex = 10
        Me.Label121.Text = "Наружный диаметр трубы Dн, мм"
        '
        'TextBox57
        '
        Me.TextBox57.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox57.Location = New System.Drawing.Point(200, 19)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(64, 20)
        Me.TextBox57.TabIndex = 1
        Me.TextBox57.Text = ""
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(8, 22)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(184, 16)
        Me.Label122.TabIndex = 6
        Me.Label122.Text = "Расчетный расход q, л/с"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.TextBox58)
        Me.GroupBox30.Controls.Add(Me.TextBox59)
        Me.GroupBox30.Controls.Add(Me.TextBox60)
        Me.GroupBox30.Controls.Add(Me.Label123)
        Me.GroupBox30.Controls.Add(Me.Label124)
        Me.GroupBox30.Controls.Add(Me.Label125)
        Me.GroupBox30.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox30.TabIndex = 68
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Результаты расчета"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(216, 69)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(48, 20)
        Me.TextBox58.TabIndex = 14
        Me.TextBox58.Text = ""
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(216, 45)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(48, 20)
        Me.TextBox59.TabIndex = 13
        Me.TextBox59.Text = ""
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(216, 21)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(48, 20)
        Me.TextBox60.TabIndex = 12
        Me.TextBox60.Text = ""
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(8, 71)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(176, 16)
        Me.Label123.TabIndex = 16
        Me.Label123.Text = "Удельные потери 1000i"
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(8, 46)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(176, 16)
        Me.Label124.TabIndex = 15
        Me.Label124.Text = "Скорость v, м/с"
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(8, 22)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(184, 19)
        Me.Label125.TabIndex = 14
        Me.Label125.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(288, 179)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(272, 24)
        Me.Button29.TabIndex = 6
        Me.Button29.Text = "Потери напора, м :"
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(288, 292)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(232, 16)
        Me.Label126.TabIndex = 67
        Me.Label126.Text = "Требуемый напор в начале трубопровода"
        Me.Label126.Visible = False
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(288, 264)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(232, 16)
        Me.Label127.TabIndex = 66
        Me.Label127.Text = "Потери напора по длине"
        Me.Label127.Visible = False
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(288, 240)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(232, 16)
        Me.Label128.TabIndex = 65
        Me.Label128.Text = "Потери напора на местные сопротивления"
        Me.Label128.Visible = False
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(288, 216)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(232, 16)
        Me.Label129.TabIndex = 64
        Me.Label129.Text = "Потери напора в трубопроводе"
        Me.Label129.Visible = False
        '
        'Button30
        '
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.Location = New System.Drawing.Point(8, 179)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(184, 24)
        Me.Button30.TabIndex = 2
        Me.Button30.Text = "Гидравлический уклон"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label130.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label130.Location = New System.Drawing.Point(8, 8)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(550, 48)
        Me.Label130.TabIndex = 59
        Me.Label130.Text = "Пластмассовые"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.TextBox108)
        Me.TabPage11.Controls.Add(Me.TextBox109)
        Me.TabPage11.Controls.Add(Me.TextBox110)
        Me.TabPage11.Controls.Add(Me.TextBox111)
        Me.TabPage11.Controls.Add(Me.CheckBox21)
        Me.TabPage11.Controls.Add(Me.GroupBox31)
        Me.TabPage11.Controls.Add(Me.Button31)
        Me.TabPage11.Controls.Add(Me.GroupBox32)
        Me.TabPage11.Controls.Add(Me.GroupBox33)
        Me.TabPage11.Controls.Add(Me.Button32)
        Me.TabPage11.Controls.Add(Me.Label139)
        Me.TabPage11.Controls.Add(Me.Label140)
        Me.TabPage11.Controls.Add(Me.Label141)
        Me.TabPage11.Controls.Add(Me.Label142)
        Me.TabPage11.Controls.Add(Me.Button33)
        Me.TabPage11.Controls.Add(Me.Label143)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(565, 318)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Тип 11"
        Me.TabPage11.ToolTipText = "Стеклянные"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(486, 289)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(72, 20)
        Me.TextBox108.TabIndex = 76
        Me.TextBox108.Text = "TextBox108"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox108.Visible = False
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(486, 260)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(72, 20)
        Me.TextBox109.TabIndex = 75
        Me.TextBox109.Text = "TextBox109"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox109.Visible = False
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(486, 236)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(72, 20)
        Me.TextBox110.TabIndex = 74
        Me.TextBox110.Text = "TextBox110"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox110.Visible = False
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(486, 212)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(72, 20)
        Me.TextBox111.TabIndex = 73
        Me.TextBox111.Text = "TextBox111"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox111.Visible = False
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(291, 56)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox21.TabIndex = 4
        Me.CheckBox21.Text = "Расчет потерь напора"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.CheckBox22)
        Me.GroupBox31.Controls.Add(Me.ComboBox31)
        Me.GroupBox31.Controls.Add(Me.TextBox61)
        Me.GroupBox31.Controls.Add(Me.TextBox62)
        Me.GroupBox31.Controls.Add(Me.Label131)
        Me.GroupBox31.Controls.Add(Me.Label132)
        Me.GroupBox31.Location = New System.Drawing.Point(288, 72)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox31.TabIndex = 5
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Исходные данные"
        '
        'CheckBox22
        '
        Me.CheckBox22.Enabled = False
        Me.CheckBox22.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(168, 16)
        Me.CheckBox22.TabIndex = 8
        Me.CheckBox22.Text = "Геометрическая высота, м"
        '
        'ComboBox31
        '
        Me.ComboBox31.DisplayMember = "0"
        Me.ComboBox31.Enabled = False
        Me.ComboBox31.ItemHeight = 13
        Me.ComboBox31.Items.AddRange(New Object() {"1,00", "1,05", "1,10", "1,15", "1,20"})
        Me.ComboBox31.Location = New System.Drawing.Point(212, 43)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox31.TabIndex = 7
        Me.ComboBox31.ValueMember = "1.00"
        '
        'TextBox61
        '
        Me.TextBox61.Enabled = False
        Me.TextBox61.Location = New System.Drawing.Point(212, 70)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(48, 20)
        Me.TextBox61.TabIndex = 9
        Me.TextBox61.Text = ""
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.Enabled = False
        Me.TextBox62.Location = New System.Drawing.Point(211, 18)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(48, 20)
        Me.TextBox62.TabIndex = 6
        Me.TextBox62.Text = ""
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(8, 38)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(208, 32)
        Me.Label131.TabIndex = 34
        Me.Label131.Text = "Коэффициент, учитывающий потери напора на местные сопротивления"
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(8, 21)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(144, 16)
        Me.Label132.TabIndex = 33
        Me.Label132.Text = "Длина трубопровода L, м"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(208, 179)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(64, 24)
        Me.Button31.TabIndex = 3
        Me.Button31.Text = "Clear"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.ComboBox32)
        Me.GroupBox32.Controls.Add(Me.ComboBox33)
        Me.GroupBox32.Controls.Add(Me.Label133)
        Me.GroupBox32.Controls.Add(Me.Label134)
        Me.GroupBox32.Controls.Add(Me.TextBox63)
        Me.GroupBox32.Controls.Add(Me.Label135)
        Me.GroupBox32.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(272, 96)
        Me.GroupBox32.TabIndex = 1
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Исходные данные"
        '
        'ComboBox32
        '
        Me.ComboBox32.ItemHeight = 13
        Me.ComboBox32.Location = New System.Drawing.Point(200, 62)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox32.TabIndex = 3
        '
        'ComboBox33
        '
        Me.ComboBox33.ItemHeight = 13
        Me.ComboBox33.Location = New System.Drawing.Point(200, 40)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox33.TabIndex = 2
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(8, 65)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(184, 16)
        Me.Label133.TabIndex = 11
        Me.Label133.Text = "Толщина стенки трубы s, мм"
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(8, 42)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(192, 14)
        Me.Label134.TabIndex = 10
        Me.Label134.Text = "Наружный диаметр трубы Dн, мм"
        '
        'TextBox63
        '
        Me.TextBox63.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox63.Location = New System.Drawing.Point(200, 19)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(64, 20)
        Me.TextBox63.TabIndex = 1
        Me.TextBox63.Text = ""
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(8, 22)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(184, 16)
        Me.Label135.TabIndex = 6
        Me.Label135.Text = "Расчетный расход q, л/с"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.TextBox64)
        Me.GroupBox33.Controls.Add(Me.TextBox65)
        Me.GroupBox33.Controls.Add(Me.TextBox66)
        Me.GroupBox33.Controls.Add(Me.Label136)
        Me.GroupBox33.Controls.Add(Me.Label137)
        Me.GroupBox33.Controls.Add(Me.Label138)
        Me.GroupBox33.Location = New System.Drawing.Point(4, 212)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(272, 97)
        Me.GroupBox33.TabIndex = 44
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Результаты расчета"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(216, 69)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(48, 20)
        Me.TextBox64.TabIndex = 14
        Me.TextBox64.Text = ""
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(216, 45)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(48, 20)
        Me.TextBox65.TabIndex = 13
        Me.TextBox65.Text = ""
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(216, 21)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(48, 20)
        Me.TextBox66.TabIndex = 12
        Me.TextBox66.Text = ""
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(8, 71)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(176, 16)
        Me.Label136.TabIndex = 16
        Me.Label136.Text = "Удельные потери 1000i"
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(8, 46)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(176, 16)
        Me.Label137.TabIndex = 15
        Me.Label137.Text = "Скорость v, м/с"
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(8, 22)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(184, 19)
        Me.Label138.TabIndex = 14
        Me.Label138.Text = "Внутренний диаметр трубы D, мм"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(288, 179)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(272, 24)
    End Sub

#End Region

End Class
