Option Strict Off
Option Explicit On 

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		Dim StatusBarPanels1() As System.Windows.Forms.StatusBarPanel = {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel4}
		Me.Button32.TabIndex = 6
		Me.Button32.Text = "Потери напора, м :"
		Me.Label139.Location = New System.Drawing.Point(288, 292)
		Me.Label139.Name = "Label139"
		Me.Label139.Size = New System.Drawing.Size(232, 16)
		Me.Label139.TabIndex = 43
		Me.Label139.Text = "Требуемый напор в начале трубопровода"
		Me.Label139.Visible = False
		Me.Label140.Location = New System.Drawing.Point(288, 264)
		Me.Label140.Name = "Label140"
		Me.Label140.Size = New System.Drawing.Size(232, 16)
		Me.Label140.TabIndex = 42
		Me.Label140.Text = "Потери напора по длине"
		Me.Label140.Visible = False
		Me.Label141.Location = New System.Drawing.Point(288, 240)
		Me.Label141.Name = "Label141"
		Me.Label141.Size = New System.Drawing.Size(232, 16)
		Me.Label141.TabIndex = 41
		Me.Label141.Text = "Потери напора на местные сопротивления"
		Me.Label141.Visible = False
		Me.Label142.Location = New System.Drawing.Point(288, 216)
		Me.Label142.Name = "Label142"
		Me.Label142.Size = New System.Drawing.Size(232, 16)
		Me.Label142.TabIndex = 40
		Me.Label142.Text = "Потери напора в трубопроводе"
		Me.Label142.Visible = False
		Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button33.Location = New System.Drawing.Point(8, 179)
		Me.Button33.Name = "Button33"
		Me.Button33.Size = New System.Drawing.Size(184, 24)
		Me.Button33.TabIndex = 2
		Me.Button33.Text = "Гидравлический уклон"
		Me.Label143.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label143.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label143.Location = New System.Drawing.Point(8, 8)
		Me.Label143.Name = "Label143"
		Me.Label143.Size = New System.Drawing.Size(550, 48)
		Me.Label143.TabIndex = 35
		Me.Label143.Text = "Стеклянные"
		Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.TabPage12.Controls.Add(Me.TextBox67)
		Me.TabPage12.Controls.Add(Me.Label147)
		Me.TabPage12.Controls.Add(Me.Label146)
		Me.TabPage12.Controls.Add(Me.Label145)
		Me.TabPage12.Controls.Add(Me.Label144)
		Me.TabPage12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.TabPage12.Location = New System.Drawing.Point(4, 22)
		Me.TabPage12.Name = "TabPage12"
		Me.TabPage12.Size = New System.Drawing.Size(565, 318)
		Me.TabPage12.TabIndex = 11
		Me.TabPage12.Text = "A b o u t"
		Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.TextBox67.Location = New System.Drawing.Point(365, 135)
		Me.TextBox67.Name = "TextBox67"
		Me.TextBox67.ReadOnly = True
		Me.TextBox67.Size = New System.Drawing.Size(144, 15)
		Me.TextBox67.TabIndex = 6
		Me.TextBox67.Text = "author@mail.example"
		Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label147.Location = New System.Drawing.Point(370, 270)
		Me.Label147.Name = "Label147"
		Me.Label147.Size = New System.Drawing.Size(180, 48)
		Me.Label147.TabIndex = 5
		Me.Label147.Text = "Иванов Пётр, магистр водных ресурсов…"
		Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label146.Location = New System.Drawing.Point(35, 135)
		Me.Label146.Name = "Label146"
		Me.Label146.Size = New System.Drawing.Size(350, 20)
		Me.Label146.TabIndex = 4
		Me.Label146.Text = "Замечания и предложения присылайте по адресу:"
		Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label145.Location = New System.Drawing.Point(16, 85)
		Me.Label145.Name = "Label145"
		Me.Label145.Size = New System.Drawing.Size(536, 45)
		Me.Label145.TabIndex = 3
		Me.Label145.Text = "     Программа гидравлического расчета напорных трубопроводов разработана на осно" & _
			"вании приложения 10 (обязательное) СНиП 2.04.02-84 " & _
			"«Водоснабжение. Наружные сети и сооружения»."
		Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label144.Location = New System.Drawing.Point(16, 24)
		Me.Label144.Name = "Label144"
		Me.Label144.Size = New System.Drawing.Size(544, 55)
		Me.Label144.TabIndex = 2
		Me.Label144.Text = "     Программа предназначена для расчета потерь напора на единицу длины трубопров" & _
			"ода («гидравлический уклон») i с учетом гидравлического сопротивления стыковых " & _
			"соединений в напорных трубопроводах из различных материалов. "
		Me.StatusBar1.Location = New System.Drawing.Point(0, 355)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Panels.AddRange(StatusBarPanels1)
		Me.StatusBar1.ShowPanels = True
		Me.StatusBar1.Size = New System.Drawing.Size(574, 16)
		Me.StatusBar1.TabIndex = 1
		Me.StatusBar1.Text = "StatusBar1"
		Me.StatusBarPanel1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.StatusBarPanel1.Text = "Версия 5.1.0 от 22.06.2005"
		Me.StatusBarPanel1.ToolTipText = "Иванов Пётр"
		Me.StatusBarPanel1.Width = 150
		Me.StatusBarPanel2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.StatusBarPanel2.Text = "НПФ ""Аквапроект"""
		Me.StatusBarPanel2.ToolTipText = """Аквапроект"" - системы водоснабжения и водоотведения. Крым, г.Симферополь"
		Me.StatusBarPanel2.Width = 200
		Me.StatusBarPanel4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.StatusBarPanel4.Text = "ИИС"
		Me.StatusBarPanel4.ToolTipText = "Институт инженерных систем"
		Me.StatusBarPanel4.Width = 222
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.AutoScroll = True
		Me.ClientSize = New System.Drawing.Size(574, 371)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.TabControl1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.HelpButton = True
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(700, 700)
		Me.Name = "Form1"
		Me.Text = "Гидравлический расчет напорных трубопроводов"
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.TabPage2.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox6.ResumeLayout(False)
		Me.TabPage3.ResumeLayout(False)
		Me.GroupBox7.ResumeLayout(False)
		Me.GroupBox8.ResumeLayout(False)
		Me.GroupBox9.ResumeLayout(False)
		Me.TabPage4.ResumeLayout(False)
		Me.GroupBox10.ResumeLayout(False)
		Me.GroupBox11.ResumeLayout(False)
		Me.GroupBox12.ResumeLayout(False)
		Me.TabPage5.ResumeLayout(False)
		Me.GroupBox13.ResumeLayout(False)
		Me.GroupBox14.ResumeLayout(False)
		Me.GroupBox15.ResumeLayout(False)
		Me.TabPage6.ResumeLayout(False)
		Me.GroupBox16.ResumeLayout(False)
		Me.GroupBox17.ResumeLayout(False)
		Me.GroupBox18.ResumeLayout(False)
		Me.TabPage7.ResumeLayout(False)
		Me.GroupBox19.ResumeLayout(False)
		Me.GroupBox20.ResumeLayout(False)
		Me.GroupBox21.ResumeLayout(False)
		Me.TabPage8.ResumeLayout(False)
		Me.GroupBox22.ResumeLayout(False)
		Me.GroupBox23.ResumeLayout(False)
		Me.GroupBox24.ResumeLayout(False)
		Me.TabPage9.ResumeLayout(False)
		Me.GroupBox25.ResumeLayout(False)
		Me.GroupBox26.ResumeLayout(False)
		Me.GroupBox27.ResumeLayout(False)
		Me.TabPage10.ResumeLayout(False)
		Me.GroupBox28.ResumeLayout(False)
		Me.GroupBox29.ResumeLayout(False)
		Me.GroupBox30.ResumeLayout(False)
		Me.TabPage11.ResumeLayout(False)
		Me.GroupBox31.ResumeLayout(False)
		Me.GroupBox32.ResumeLayout(False)
		Me.GroupBox33.ResumeLayout(False)
		Me.TabPage12.ResumeLayout(False)
		CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanel4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
