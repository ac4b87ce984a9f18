' Runs the same two-step pipe calculation for three independent groups of controls, which differ
' only in the constant A of the slope formula (0.011, 0.01574, 0.01385). In each group a slope
' button turns flow, diameter and wall thickness into inner diameter, velocity and hydraulic
' slope, and writes them to three text boxes. A head button then parses the slope back out of its
' text box, so it must run after the slope button or after a slope is typed there. Checkbox
' handlers enable the head inputs and hide the head results, and a clear button empties only the
' slope outputs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        'Расчет сточно - дренажной
        Dim Q, D, s, de, V0, i1, m, A0, A, B As Double
        Try
            ' The typed value is divided by 1000 before use, as are diameter and thickness, so the
            ' formula works in units a thousand times larger than those entered.
            Q = Convert.ToDouble(TextBox39.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox39.SelectAll()
            TextBox39.Focus()
            Exit Sub
        End Try
        Try
            D = Convert.ToDouble(ComboBox21.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox21.SelectAll()
            ComboBox21.Focus()
            Exit Sub
        End Try
        Try
            s = Convert.ToDouble(ComboBox20.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox20.SelectAll()
            ComboBox20.Focus()
            Exit Sub
        End Try
        ' de must stay positive. With s at half of D it is zero, and V0 becomes infinite because
        ' Double division does not throw.
        de = D - (2 * s)
        ' Velocity is flow divided by the area of the inner bore, with 3.142 used for pi.
        V0 = (4 * Q) / (3.142 * (de ^ 2))
        ' m is the exponent on (A0 + B / V0), and de is raised to m + 1. m, A0 and B are the same
        ' in all three slope methods here.
        m = 0.19
        A0 = 1
        A = 0.011
        B = 3.51
        ' Worked figures: Q 2, D 57 and s 3.5 give de 0.05, V0 about 1.019 and i1 about 0.0273,
        ' shown as 27.3. A zero Q makes V0 zero and B/V0 infinite, so i1 comes out NaN and no
        ' exception is raised.
        i1 = (A / 19.62) * (((A0 + B / V0) ^ m) / (de ^ (m + 1))) * (V0 ^ 2)
        ' The velocity warning does not stop the method: after the message is dismissed, the
        ' outputs below are still written.
        If V0 > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' Outputs are scaled back by 1000 for display. Button20 later reads TextBox40 and divides
        ' it by 1000, so the head is computed from this three-decimal text rather than from the
        ' unrounded i1.
        TextBox42.Text = Format(de * 1000, "0.##")
        TextBox41.Text = Format(V0, "0.###")
        TextBox40.Text = Format(i1 * 1000, "0.###")
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Only the slope outputs are cleared. Any head results from Button20 stay visible, and a
        ' later click on Button20 stops at its slope prompt because TextBox40 is then empty.
        TextBox42.Clear()
        TextBox41.Clear()
        TextBox40.Clear()
    End Sub

    ''' <summary>
    ''' Checking enables length, coefficient and the lift checkbox, but the lift text box itself
    ''' stays disabled until CheckBox14 is checked. Unchecking resets the whole head section:
    ''' clearing CheckBox14 first also runs its handler, and all four head result labels and boxes
    ''' stay hidden until Button20 shows them again.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            TextBox38.Enabled = True
            ComboBox19.Enabled = True
            CheckBox14.Enabled = True
        Else
            CheckBox14.CheckState = CheckState.Unchecked
            TextBox38.Enabled = False
            ComboBox19.Enabled = False
            Label90.Visible = False
            Label89.Visible = False
            Label88.Visible = False
            Label87.Visible = False
            CheckBox14.Enabled = False
            TextBox37.Enabled = False
            TextBox95.Visible = False
            TextBox94.Visible = False
            TextBox93.Visible = False
            TextBox92.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Ties the lift input to its checkbox. Button20 reads TextBox37 only while this box is checked
    ''' and otherwise uses a lift of zero.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            TextBox37.Enabled = True
        Else
            TextBox37.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Head calculation for the drainage group. The slope is parsed before CheckBox13 is tested, so
    ''' with no slope the slope prompt appears even when the head inputs are off. With a slope
    ''' present and CheckBox13 clear, it only asks for input and changes nothing.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        'Расчет сточно - дренажной
        Dim i1, l, h, Ha, Hob, Hd, Hm, Hn As Double
        Try
            ' Reverses the per-mille display from Button21: a shown 27.267 becomes 0.027267.
            i1 = Convert.ToDouble(TextBox40.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Button21.Focus()
            Exit Sub
        End Try
        ' Length, coefficient and lift are read only inside this branch, so their fields are
        ' ignored while CheckBox13 is clear.
        If CheckBox13.Checked = True Then
            Try
                l = Convert.ToDouble(TextBox38.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox38.SelectAll()
                TextBox38.Focus()
                Exit Sub
            End Try
            Try
                ' h multiplies the length loss. A value of 1 makes Hm zero and Hob equal to Hd,
                ' and a value below 1 gives a negative Hm.
                h = Convert.ToDouble(ComboBox19.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox19.SelectAll()
                ComboBox19.Focus()
                Exit Sub
            End Try
            If CheckBox14.Checked = True Then
                'таким образом введена возможность указать подъем. если есть то нет...
                Try
                    Ha = Convert.ToDouble(TextBox37.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TextBox37.SelectAll()
                    TextBox37.Focus()
                    Exit Sub
                End Try
            Else
                Ha = 0
            End If
            Label90.Visible = True
            Label89.Visible = True
            Label88.Visible = True
            Label87.Visible = True
            ' Each result goes through Format and back into a Double. It is rounded here to two
            ' decimals (three for Hm), and the later steps use the rounded figures, not the raw
            ' products.
            Hob = Format(i1 * l * h, "0#.##")
            Hd = Format(i1 * l, "0#.##")
            ' This uses the rounded Hd, so it is the part of Hob beyond the length loss. With i1
            ' 0.0198, l 100 and h 1.1, Hd is 1.98, Hob is 2.18 and this is 0.198.
            Hm = Format((h - 1) * Hd, "0#.###")
            ' Lift is added to the rounded Hob. With Ha of 5 and Hob of 2.18 the head is 7.18. When
            ' the lift option is off, Ha is zero and the head equals Hob alone.
            Hn = Format(Ha + Hob, "0#.##")
            Label90.Visible = True
            TextBox95.Visible = True
            Label89.Visible = True
            TextBox94.Visible = True
            Label88.Visible = True
            TextBox93.Visible = True
            Label87.Visible = True
            TextBox92.Visible = True
            Label90.Text = "в трубопроводе - "
            ' These assignments turn the rounded Doubles back into text with default formatting,
            ' so a whole value such as 2 shows without decimals. Only Hn gets the metre suffix.
            TextBox95.Text = Hob
            Label89.Text = "на местные сопротивления - "
            TextBox94.Text = Hm
            Label88.Text = "по длине - "
            TextBox93.Text = Hd
            Label87.Text = "Напор в начале трубопровода - "
            TextBox92.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button21 with A set to 0.01574. For the Button21 example inputs (Q 2, D 57, s
    ''' 3.5), the slope comes out near 39.02 here.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        'Расчет производственной системы
        Dim Q, D, s, de, V0, m, A0, A, B, i1 As Double
        Try
            Q = Convert.ToDouble(TextBox45.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox45.SelectAll()
            TextBox45.Focus()
            Exit Sub
        End Try
        Try
            D = Convert.ToDouble(ComboBox24.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox24.SelectAll()
            ComboBox24.Focus()
            Exit Sub
        End Try
        Try
            s = Convert.ToDouble(ComboBox23.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox23.SelectAll()
            ComboBox23.Focus()
            Exit Sub
        End Try
        de = D - (2 * s)
        V0 = (4 * Q) / (3.142 * de ^ 2)
        m = 0.19
        A0 = 1
        A = 0.01574
        B = 3.51
        ' A appears only as the leading factor, so for the same inputs the slope is proportional
        ' to it. Here it is about 1.431 times the drainage result.
        i1 = (A / 19.62) * (((A0 + B / V0) ^ m) / (de ^ (m + 1))) * (V0 ^ 2)
        If V0 > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' TextBox46 is what Button23 parses for its slope, so editing this box by hand changes the
        ' head result.
        TextBox48.Text = Format(de * 1000, "0.##")
        TextBox47.Text = Format(V0, "0.###")
        TextBox46.Text = Format(i1 * 1000, "0.###")
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Like Button19, this clears only the slope outputs, and Button23's results remain shown.
        TextBox48.Clear()
        TextBox47.Clear()
        TextBox46.Clear()
    End Sub

    ''' <summary>
    ''' Same enable and reset logic as CheckBox13, applied to the production group's head inputs and
    ''' results. TextBox43 stays disabled until CheckBox16 is checked.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            TextBox44.Enabled = True
            ComboBox22.Enabled = True
            CheckBox16.Enabled = True
        Else
            CheckBox16.CheckState = CheckState.Unchecked
            TextBox44.Enabled = False
            ComboBox22.Enabled = False
            Label103.Visible = False
            Label102.Visible = False
            Label101.Visible = False
            Label100.Visible = False
            CheckBox16.Enabled = False
            TextBox43.Enabled = False
            TextBox99.Visible = False
            TextBox98.Visible = False
            TextBox97.Visible = False
            TextBox96.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' TextBox43 holds the lift that Button23 reads only while this box is checked. Otherwise Ha is
    ''' zero.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            TextBox43.Enabled = True
        Else
            TextBox43.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Head calculation for the production group. It reads its slope from TextBox46 and its other
    ''' inputs only while CheckBox15 is checked.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        'Расчет производственной системы
        Dim i1, l, h, Ha, Hob, Hd, Hm, Hn As Double
        Try
            i1 = Convert.ToDouble(TextBox46.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Button24.Focus()
            Exit Sub
        End Try
        ' When this box is clear, the slope has still been validated, but only the input prompt is
        ' shown.
        If CheckBox15.Checked = True Then
            Try
                l = Convert.ToDouble(TextBox44.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox44.SelectAll()
                TextBox44.Focus()
                Exit Sub
            End Try
            Try
                h = Convert.ToDouble(ComboBox22.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox22.SelectAll()
                ComboBox22.Focus()
                Exit Sub
            End Try
            If CheckBox16.Checked = True Then
                'таким образом введена возможность указать подъем. если есть то нет...
                Try
                    Ha = Convert.ToDouble(TextBox43.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TextBox43.SelectAll()
                    TextBox43.Focus()
                    Exit Sub
                End Try
            Else
                Ha = 0
            End If
            Label103.Visible = True
            Label102.Visible = True
            Label101.Visible = True
            Label100.Visible = True
            ' Rounded as in Button20, so Hm and Hn are built from the two-decimal Hob and Hd.
            Hob = Format(i1 * l * h, "0#.##")
            Hd = Format(i1 * l, "0#.##")
            Hm = Format((h - 1) * Hd, "0#.###")
            ' With the slope 39.017 from the Button24 example, l 100 and h 1.1: Hd rounds 3.9017
            ' to 3.9, Hob rounds 4.2919 to 4.29, Hm is 0.39, and with no lift Hn is 4.29.
            Hn = Format(Ha + Hob, "0#.##")
            Label103.Visible = True
            TextBox99.Visible = True
            Label102.Visible = True
            TextBox98.Visible = True
            Label101.Visible = True
            TextBox97.Visible = True
            Label100.Visible = True
            TextBox96.Visible = True
            Label103.Text = "в трубопроводе - "
            TextBox99.Text = Hob
            Label102.Text = "на местные сопротивления - "
            TextBox98.Text = Hm
            Label101.Text = "по длине - "
            TextBox97.Text = Hd
            Label100.Text = "Напор в начале трубопровода - "
            TextBox96.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Button21 with A at 0.01385, about 1.259 times the drainage value. The Button21
    ''' example inputs give a slope near 34.33 here.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        'Расчет технологического трубопровода
        Dim Q, D, s, de, V0, m, A0, A, B, i1 As Double
        Try
            Q = Convert.ToDouble(TextBox51.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox51.SelectAll()
            TextBox51.Focus()
            Exit Sub
        End Try
        Try
            D = Convert.ToDouble(ComboBox27.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox27.SelectAll()
            ComboBox27.Focus()
            Exit Sub
        End Try
        Try
            s = Convert.ToDouble(ComboBox26.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox26.SelectAll()
            ComboBox26.Focus()
            Exit Sub
        End Try
        de = D - (2 * s)
        V0 = (4 * Q) / (3.142 * (de ^ 2))
        m = 0.19
        A0 = 1
        A = 0.01385
        B = 3.51
        i1 = (A / 19.62) * (((A0 + B / V0) ^ m) / (de ^ (m + 1))) * (V0 ^ 2)
        If V0 > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' TextBox52 feeds Button26, which divides it by 1000 again, so the head uses this
        ' three-decimal figure.
        TextBox54.Text = Format(de * 1000, "0.##")
        TextBox53.Text = Format(V0, "0.###")
        TextBox52.Text = Format(i1 * 1000, "0.###")
    End Sub

    ''' <summary>
    ''' Clears the slope outputs only. Results from Button26 stay on screen.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        TextBox54.Clear()
        TextBox53.Clear()
        TextBox52.Clear()
    End Sub

    ''' <summary>
    ''' Same enable and reset logic as CheckBox13 for the technological group. The lift box
    ''' TextBox49 stays disabled until CheckBox18 is checked.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            TextBox50.Enabled = True
            ComboBox25.Enabled = True
            CheckBox18.Enabled = True
        Else
            CheckBox18.CheckState = CheckState.Unchecked
            TextBox50.Enabled = False
            ComboBox25.Enabled = False
            Label116.Visible = False
            Label115.Visible = False
            Label114.Visible = False
            Label113.Visible = False
            CheckBox18.Enabled = False
            TextBox49.Enabled = False
            TextBox103.Visible = False
            TextBox102.Visible = False
            TextBox101.Visible = False
            TextBox100.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' TextBox49 is read by Button26 only while this box is checked.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            TextBox49.Enabled = True
        Else
            TextBox49.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Head calculation for the technological group. Its validation order, rounding and display
    ''' match Button20, with the slope taken from TextBox52.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        'Расчет технологического трубопровода
        Dim i1, l, h, Ha, Hob, Hd, Hm, Hn As Double
        Try
            i1 = Convert.ToDouble(TextBox52.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Button27.Focus()
            Exit Sub
        End Try
        If CheckBox17.Checked = True Then
            Try
                l = Convert.ToDouble(TextBox50.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox50.SelectAll()
                TextBox50.Focus()
                Exit Sub
            End Try
            Try
                h = Convert.ToDouble(ComboBox25.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox25.SelectAll()
                ComboBox25.Focus()
                Exit Sub
            End Try
            If CheckBox18.Checked = True Then
                'таким образом введена возможность указать подъем. если есть то нет...
                Try
                    Ha = Convert.ToDouble(TextBox49.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TextBox49.SelectAll()
                    TextBox49.Focus()
                    Exit Sub
                End Try
            Else
                Ha = 0
            End If
            Label116.Visible = True
            Label115.Visible = True
            Label114.Visible = True
            Label113.Visible = True
            ' Rounded as in Button20, so Hm and Hn are built from the two-decimal Hob and Hd.
            Hob = Format(i1 * l * h, "0#.##")
            Hd = Format(i1 * l, "0#.##")
            ' Hd and Hob are rounded separately, so Hd plus Hm need not equal Hob. A slope of
            ' 34.331, l 50 and h 1.2 give Hd 1.72, Hob 2.06 and Hm 0.344, which sum to 2.064.
            Hm = Format((h - 1) * Hd, "0#.###")
            ' With a lift of 3, that same example gives Hn 5.06. With the lift option off, it
            ' gives 2.06.
            Hn = Format(Ha + Hob, "0#.##")
            Label116.Visible = True
            TextBox103.Visible = True
            Label115.Visible = True
            TextBox102.Visible = True
            Label114.Visible = True
            TextBox101.Visible = True
            Label113.Visible = True
            TextBox100.Visible = True
            Label116.Text = "в трубопроводе - "
            TextBox103.Text = Hob
            Label115.Text = "на местные сопротивления - "
            TextBox102.Text = Hm
            Label114.Text = "по длине - "
            TextBox101.Text = Hd
            Label113.Text = "Напор в начале трубопровода - "
            TextBox100.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
End Class
