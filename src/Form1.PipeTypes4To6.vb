Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gradient for pipe type 4. It fills the inner diameter, velocity and gradient boxes.
    ''' Button11 later reads the gradient back from TextBox22, so this has to run first.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim n As Double 'кинетический коэффициент
        Dim An As Double 'коэффициент A
        Dim Bn As Double 'коэффициент B
        Dim Nn As Double
        Dim vs As Double 'средняя скорость движения жидкости
        Dim Q As Double 'расход в м3/сек
        Dim D_pr As Double 'заданый диаметр
        Dim demet As Double 'демитр в м
        Dim sten As Double 'стенка в м
        Dim i As Double 'гидравлический уклон

        Try
            ' Flow is entered in litres per second and stored in cubic metres per second. Empty or
            ' non-numeric text throws here, so the method stops with focus on the offending box.
            Q = Convert.ToDouble(TextBox21.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox21.SelectAll()
            TextBox21.Focus()
            Exit Sub
        End Try

        Try
            ' Diameter and wall thickness are entered in millimetres and converted to metres.
            demet = Convert.ToDouble(ComboBox12.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox12.SelectAll()
            ComboBox12.Focus()
            Exit Sub
        End Try

        Try
            sten = Convert.ToDouble(ComboBox11.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox11.SelectAll()
            ComboBox11.Focus()
            Exit Sub
        End Try

        ' For example, 110 mm outer and 5 mm wall give 0.1 m.
        D_pr = demet - 2 * sten 'внутренний диаметр трубы

        ' Mean velocity is v = 4Q / (πD²), with π taken as 3.142. For example, Q = 0.01 m³/s and D
        ' = 0.1 m give 0.04 / 0.03142 ≈ 1.273 m/s. A zero flow gives v = 0, so n / vs below
        ' becomes infinite and i is not a finite number.
        vs = (4 * Q) / (3.142 * D_pr ^ 2)

        ' Only Bn changes between pipe types 4, 5 and 6. Nn, An and n are the same in all three
        ' handlers.
        Nn = 0.19 'по СНиП 2.04.02-84 (3.14)
        An = 1.0
        Bn = 0.011 'по СНиП 2.04.02-84 (табл. 2.3)
        n = 3.51
        ' i = B/(2g) · (A + n/v)^Nn / D^(Nn+1) · v², where 19.62 is 2g. With the example above: (1
        ' + 3.51/1.273)^0.19 ≈ 1.286, 0.1^1.19 ≈ 0.0646 and v² ≈ 1.621. So i ≈ 0.000561 · 19.92
        ' · 1.621 ≈ 0.0181 metres of head per metre of pipe.
        i = (Bn / 19.62) * ((An + (n / vs)) ^ Nn / D_pr ^ (Nn + 1)) * (vs ^ 2)
        ' The warning is informational only. The results below are still written.
        If vs > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' The diameter is shown back in millimetres. The gradient is multiplied by 1000, giving
        ' metres per kilometre; the example shows about 18.098.
        TextBox24.Text = Format((D_pr * 1000), "0.##")
        TextBox23.Text = Format(vs, "0.###")
        ' Button11 divides this text by 1000 again. It therefore works on the gradient rounded to
        ' three decimals, or on whatever the user typed into this box.
        TextBox22.Text = Format((i * 1000), "0.###")
    End Sub

    ''' <summary>
    ''' After clearing, the next Button11 click stops with the "compute gradient" message, because
    ''' empty text does not convert.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TextBox24.Clear()
        TextBox23.Clear()
        TextBox22.Clear()
    End Sub

    ''' <summary>
    ''' Turning the option off unchecks the height option and hides the head results. This keeps old
    ''' heads from staying on screen for inputs that can no longer be edited.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            TextBox20.Enabled = True
            ComboBox10.Enabled = True
            CheckBox8.Enabled = True
        Else
            CheckBox8.CheckState = CheckState.Unchecked
            TextBox19.Enabled = False
            ComboBox10.Enabled = False
            Label51.Visible = False
            Label50.Visible = False
            Label49.Visible = False
            Label48.Visible = False
            CheckBox8.Enabled = False
            TextBox20.Enabled = False
            TextBox83.Visible = False
            TextBox82.Visible = False
            TextBox81.Visible = False
            TextBox80.Visible = False
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            TextBox19.Enabled = True
        Else
            TextBox19.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Head losses for pipe type 4. It combines the gradient from TextBox22 with length L
    ''' in metres, the local-loss factor Kp and an optional lift height Ha.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim Ha As Double 'геометрический напор
        Dim L As Double 'длина трубы
        Dim Kp As Double 'коэффициент, учитывающий вид трубопровода
        Dim Hob As Double 'напор общий сети
        Dim Hd As Double 'напор по длине
        Dim i As Double 'гидравлический уклон
        Dim Hm As Double 'напор на местные сопротивления
        Dim Hn As Double 'напор в начале трубопровода

        Try
            ' The gradient is checked before CheckBox7. A missing gradient is therefore reported
            ' even when the other inputs are switched off.
            i = Convert.ToDouble(TextBox22.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Button12.Focus()
            Exit Sub
        End Try

        If CheckBox7.Checked = True Then
            Try
                L = Convert.ToDouble(TextBox20.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox20.SelectAll()
                TextBox20.Focus()
                Exit Sub
            End Try

            Try
                Kp = Convert.ToDouble(ComboBox10.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox10.SelectAll()
                ComboBox10.Focus()
                Exit Sub
            End Try

            If CheckBox8.Checked = True Then 'если трубопровод имеет высотные отметки, для подачи жидкости в резервуар.
                Try
                    Ha = Convert.ToDouble(TextBox19.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TextBox19.SelectAll()
                    TextBox19.Focus()
                    Exit Sub
                End Try
            Else
                ' Without the height option, the inlet head equals the total loss.
                Ha = 0
            End If

            Label51.Visible = True
            Label50.Visible = True
            Label49.Visible = True
            Label48.Visible = True

            ' Format returns rounded text, which is converted back into Double. Each head is
            ' therefore rounded before later steps use it. Example: i = 0.018098, L = 500, Kp =
            ' 1.1 and Ha = 10 give Hob = 9.95 and Hd = 9.05.
            Hob = Format((i * L * Kp), "0#.##")
            Hd = Format((i * L), "0#.##")
            ' The local loss is taken from the already rounded Hd: 0.1 · 9.05 = 0.905. Because Hob
            ' and Hd are rounded separately, Hd + Hm can differ from Hob in the last digit. Kp = 1
            ' gives zero local loss, and Kp below 1 gives a negative one.
            Hm = Format(((Kp - 1) * Hd), "0#.###")
            ' Inlet head is lift height plus total loss; in the example, 10 + 9.95 = 19.95 m.
            Hn = Format((Ha + Hob), "0#.##")

            Label51.Visible = True
            TextBox83.Visible = True
            Label50.Visible = True
            TextBox82.Visible = True
            Label49.Visible = True
            TextBox81.Visible = True
            Label48.Visible = True
            TextBox80.Visible = True

            Label51.Text = "в трубопроводе - "
            TextBox83.Text = Hob

            Label50.Text = "на местные сопротивления - "
            TextBox82.Text = Hm

            Label49.Text = "по длине - "
            TextBox81.Text = Hd

            Label48.Text = "Напор в начале трубопровода - "
            TextBox80.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as Button12 for pipe type 5, with its own Bn. Results go to
    ''' TextBox28–30, which Button14 reads.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim n As Double 'кинетический коэффициент
        Dim An As Double 'коэффициент A
        Dim Bn As Double 'коэффициент B
        Dim Nn As Double
        Dim vs As Double 'средняя скорость движения жидкости
        Dim Q As Double 'расход в м3/сек
        Dim D_pr As Double 'заданый диаметр
        Dim demet As Double 'демитр в м
        Dim sten As Double 'стенка в м
        Dim i As Double 'гидравлический уклон

        Try
            Q = Convert.ToDouble(TextBox27.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox27.SelectAll()
            TextBox27.Focus()
            Exit Sub
        End Try

        Try
            demet = Convert.ToDouble(ComboBox15.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox15.SelectAll()
            ComboBox15.Focus()
            Exit Sub
        End Try

        Try
            sten = Convert.ToDouble(ComboBox14.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox14.SelectAll()
            ComboBox14.Focus()
            Exit Sub
        End Try

        D_pr = demet - 2 * sten 'внутренний диаметр трубы

        vs = (4 * Q) / (3.142 * D_pr ^ 2)

        Nn = 0.19 'по СНиП 2.04.02-84 (3.14)
        An = 1.0
        Bn = 0.01574 'по СНиП 2.04.02-84 (табл. 2.3)
        n = 3.51
        i = (Bn / 19.62) * ((An + (n / vs)) ^ Nn / D_pr ^ (Nn + 1)) * (vs ^ 2)
        If vs > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        TextBox30.Text = Format((D_pr * 1000), "0.##")
        TextBox29.Text = Format(vs, "0.###")
        TextBox28.Text = Format((i * 1000), "0.###")
    End Sub

    ''' <summary>
    ''' After clearing, Button14 reports a missing gradient until Button15 is pressed again.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox30.Clear()
        TextBox29.Clear()
        TextBox28.Clear()
    End Sub

    ''' <summary>
    ''' Same reset as CheckBox7, for pipe type 5.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            TextBox26.Enabled = True
            ComboBox13.Enabled = True
            CheckBox10.Enabled = True
        Else
            TextBox26.Enabled = False
            ComboBox13.Enabled = False
            Label64.Visible = False
            Label63.Visible = False
            Label62.Visible = False
            Label61.Visible = False
            CheckBox10.Enabled = False
            CheckBox10.CheckState = CheckState.Unchecked
            TextBox25.Enabled = False
            TextBox87.Visible = False
            TextBox86.Visible = False
            TextBox85.Visible = False
            TextBox84.Visible = False
        End If
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            TextBox25.Enabled = True
        Else
            TextBox25.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same head calculation as Button11, reading the gradient from TextBox28.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim Ha As Double 'геометрический напор
        Dim L As Double 'длина трубы
        Dim Kp As Double 'коэффициент, учитывающий вид трубопровода
        Dim Hob As Double 'напор общий сети
        Dim Hd As Double 'напор по длине
        Dim i As Double 'гидравлический уклон
        Dim Hm As Double 'напор на местные сопротивления
        Dim Hn As Double 'напор в начале трубопровода

        Try
            i = Convert.ToDouble(TextBox28.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Button15.Focus()
            Exit Sub
        End Try

        If CheckBox9.Checked = True Then
            Try
                L = Convert.ToDouble(TextBox26.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox26.SelectAll()
                TextBox26.Focus()
                Exit Sub
            End Try

            Try
                Kp = Convert.ToDouble(ComboBox13.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox13.SelectAll()
                ComboBox13.Focus()
                Exit Sub
            End Try

            If CheckBox10.Checked = True Then 'если трубопровод имеет высотные отметки, для подачи жидкости в резервуар.
                Try
                    Ha = Convert.ToDouble(TextBox25.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TextBox25.SelectAll()
                    TextBox25.Focus()
                    Exit Sub
                End Try
            Else
                Ha = 0
            End If

            Label64.Visible = True
            Label63.Visible = True
            Label62.Visible = True
            Label61.Visible = True

            Hob = Format((i * L * Kp), "0#.##")
            Hd = Format((i * L), "0#.##")
            Hm = Format(((Kp - 1) * Hd), "0#.###")
            Hn = Format((Ha + Hob), "0#.##")

            Label64.Visible = True
            TextBox87.Visible = True
            Label63.Visible = True
            TextBox86.Visible = True
            Label62.Visible = True
            TextBox85.Visible = True
            Label61.Visible = True
            TextBox84.Visible = True

            Label64.Text = "в трубопроводе - "
            TextBox87.Text = Hob

            Label63.Text = "на местные сопротивления - "
            TextBox86.Text = Hm

            Label62.Text = "по длине - "
            TextBox85.Text = Hd

            Label61.Text = "Напор в начале трубопровода - "
            TextBox84.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Same calculation for pipe type 6. Results go to TextBox34–36, which Button17 reads.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim n As Double 'кинетический коэффициент
        Dim An As Double 'коэффициент A
        Dim Bn As Double 'коэффициент B
        Dim Nn As Double
        Dim vs As Double 'средняя скорость движения жидкости
        Dim Q As Double 'расход в м3/сек
        Dim D_pr As Double 'заданый диаметр
        Dim demet As Double 'демитр в м
        Dim sten As Double 'стенка в м
        Dim i As Double 'гидравлический уклон

        Try
            Q = Convert.ToDouble(TextBox33.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox33.SelectAll()
            TextBox33.Focus()
            Exit Sub
        End Try

        Try
            demet = Convert.ToDouble(ComboBox18.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox18.SelectAll()
            ComboBox18.Focus()
            Exit Sub
        End Try

        Try
            sten = Convert.ToDouble(ComboBox17.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox17.SelectAll()
            ComboBox17.Focus()
            Exit Sub
        End Try

        D_pr = demet - 2 * sten 'внутренний диаметр трубы

        vs = (4 * Q) / (3.142 * D_pr ^ 2)

        Nn = 0.19 'по СНиП 2.04.02-84 (3.14)
        An = 1.0
        Bn = 0.01385 'по СНиП 2.04.02-84 (табл. 2.3)
        n = 3.51
        i = (Bn / 19.62) * ((An + (n / vs)) ^ Nn / D_pr ^ (Nn + 1)) * (vs ^ 2)
        If vs > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        TextBox36.Text = Format((D_pr * 1000), "0.##")
        TextBox35.Text = Format(vs, "0.###")
        TextBox34.Text = Format((i * 1000), "0.###")
    End Sub

    ''' <summary>
    ''' After clearing, Button17 reports a missing gradient until Button18 is pressed again.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TextBox36.Clear()
        TextBox35.Clear()
        TextBox34.Clear()
    End Sub

    ''' <summary>
    ''' Same reset as CheckBox7, for pipe type 6.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            TextBox32.Enabled = True
            ComboBox16.Enabled = True
            CheckBox12.Enabled = True
        Else
            CheckBox12.CheckState = CheckState.Unchecked
            TextBox32.Enabled = False
            ComboBox16.Enabled = False
            Label77.Visible = False
            Label76.Visible = False
            Label75.Visible = False
            Label74.Visible = False
            CheckBox12.Enabled = False
            TextBox31.Enabled = False
            TextBox91.Visible = False
            TextBox90.Visible = False
            TextBox89.Visible = False
            TextBox88.Visible = False
        End If
    End Sub

    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            TextBox31.Enabled = True
        Else
            TextBox31.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same head calculation as Button11, reading the gradient from TextBox34.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim Ha As Double 'геометрический напор
        Dim L As Double 'длина трубы
        Dim Kp As Double 'коэффициент, учитывающий вид трубопровода
        Dim Hob As Double 'напор общий сети
        Dim Hd As Double 'напор по длине
        Dim i As Double 'гидравлический уклон
        Dim Hm As Double 'напор на местные сопротивления
        Dim Hn As Double 'напор в начале трубопровода

        Try
            i = Convert.ToDouble(TextBox34.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Button18.Focus()
            Exit Sub
        End Try

        If CheckBox11.Checked = True Then
            Try
                L = Convert.ToDouble(TextBox32.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox32.SelectAll()
                TextBox32.Focus()
                Exit Sub
            End Try

            Try
                Kp = Convert.ToDouble(ComboBox16.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox16.SelectAll()
                ComboBox16.Focus()
                Exit Sub
            End Try

            If CheckBox12.Checked = True Then 'если трубопровод имеет высотные отметки, для подачи жидкости в резервуар.
                Try
                    Ha = Convert.ToDouble(TextBox31.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TextBox31.SelectAll()
                    TextBox31.Focus()
                    Exit Sub
                End Try
            Else
                Ha = 0
            End If

            Label77.Visible = True
            Label76.Visible = True
            Label75.Visible = True
            Label74.Visible = True

            Hob = Format((i * L * Kp), "0#.##")
            Hd = Format((i * L), "0#.##")
            Hm = Format(((Kp - 1) * Hd), "0#.###")
            Hn = Format((Ha + Hob), "0#.##")

            Label77.Visible = True
            TextBox91.Visible = True
            Label76.Visible = True
            TextBox90.Visible = True
            Label75.Visible = True
            TextBox89.Visible = True
            Label74.Visible = True
            TextBox88.Visible = True

            Label77.Text = "в трубопроводе - "
            TextBox91.Text = Hob

            Label76.Text = "на местные сопротивления - "
            TextBox90.Text = Hm

            Label75.Text = "по длине - "
            TextBox89.Text = Hd

            Label74.Text = "Напор в начале трубопровода - "
            TextBox88.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
End Class
