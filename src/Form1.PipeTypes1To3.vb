Option Explicit On

Imports System
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    'Расчет гидравлического уклона при расходе жидкости до 55 м3/ч
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A single As clause at the end of a Dim list types every name in it, so all ten locals
        ' here are Double; the same holds for the other Dim lists in this file.
        Dim dq, D, s, B0, b, Din, x, v, c, I As Double
        Try
            dq = Convert.ToDouble(TextBox1.Text) / 1000
        Catch ex As Exception
            ' Selecting and focusing the offending box lets the user retype at once. Exit Sub
            ' leaves whatever the three output boxes held from an earlier run.
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox1.SelectAll()
            TextBox1.Focus()
            Exit Sub
        End Try
        Try
            ' The ComboBox's Text is parsed, so any typed number is accepted, not only list items.
            D = Convert.ToDouble(ComboBox1.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox1.SelectAll()
            ComboBox1.Focus()
            Exit Sub
        End Try
        Try
            ' The wall thickness is not checked against the diameter. A wall of half the diameter
            ' or more gives Din ≤ 0, and the Double arithmetic below then produces Infinity or NaN
            ' instead of an error.
            s = Convert.ToDouble(ComboBox2.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox2.SelectAll()
            ComboBox2.Focus()
            Exit Sub
        End Try
        ' Inner diameter in metres. It stays positive only while the wall is thinner than half the
        ' diameter.
        Din = D - 2 * s
        ' Mean velocity v = Q / (π d²/4), with π taken as 3.142. Example: D = 57 and wall 3.5 give
        ' Din = 0.050 m; a flow of 2 gives dq = 0.002 and v ≈ 1.018 m/s.
        v = 4 * dq / (3.142 * Din ^ 2)
        ' x, B0, b and c feed the formula below as I = b/(2·9.81) · (B0 + c/v)^x / Din^(x+1) · v².
        ' Example with v ≈ 1.018 and Din = 0.05: c/v ≈ 0.672, the bracket gives ≈ 1.123, Din^1.226
        ' ≈ 0.0254, and I ≈ 0.037.
        x = 0.226
        B0 = 1
        b = 0.0159
        c = 0.684
        ' With zero flow, v = 0 makes c/v Infinity and v² zero, so the product is NaN rather than
        ' an exception. The same happens in Button6_Click and in the first branch of
        ' Button9_Click.
        I = b / 19.62 * (((B0 + c / v) ^ x) / (Din ^ (x + 1))) * v ^ 2
        ' The speed warning only informs; the results below are still written.
        If v > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' The inner diameter goes back to millimetres with at most two decimals, and trailing
        ' zeros are dropped, so 0.050 m shows as "50".
        TextBox2.Text = Format(Din * 1000, "0.##")
        ' Velocity is shown with at most three decimals; the example above shows as "1.019".
        TextBox3.Text = Format(v, "0.###")
        ' The gradient is shown multiplied by 1000 and rounded to three decimals. Button2_Click
        ' reads it back from this box, so the head calculation uses the rounded, possibly
        ' hand-edited value.
        TextBox4.Text = Format(I * 1000, "0.###")
    End Sub

    'Расчет напора
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim I, l, Ha, h, HM, HE, HK, Hn As Double
        Try
            ' The gradient is read from the displayed text, not recomputed. An empty box, whether
            ' never computed or cleared by Button3, lands in the Catch.
            I = Convert.ToDouble(TextBox4.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Focus goes to the gradient button rather than to an input box, because the gradient
            ' can only come from running that button.
            Button1.Focus()
            Exit Sub
        End Try
        ' The gradient is checked before this switch, so with the head calculation off the user is
        ' still asked first for a missing gradient.
        If CheckBox1.Checked = True Then
            Try
                ' The length is not range-checked; zero gives zero losses and a negative value
                ' gives negative heads.
                l = Convert.ToDouble(TextBox5.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox5.SelectAll()
                TextBox5.Focus()
                Exit Sub
            End Try
            Try
                ' h multiplies the length loss. With h = 1 the local loss HM is zero, and with h
                ' below 1 it turns negative.
                h = Convert.ToDouble(ComboBox3.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox3.SelectAll()
                ComboBox3.Focus()
                Exit Sub
            End Try
            ' TextBox6 is read only while CheckBox2 is checked. Text left in it while unchecked is
            ' ignored, not cleared.
            If CheckBox2.Checked = True Then
                Try
                    Ha = Convert.ToDouble(TextBox6.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TextBox6.SelectAll()
                    TextBox6.Focus()
                    Exit Sub
                End Try
            Else
                ' Without the lift option Ha is zero, so the inlet head equals the pipeline loss
                ' HK.
                Ha = 0.0
            End If
            ' HK is the whole loss I·l·h, HE the loss along the length I·l, HM the local part (h −
            ' 1)·HE, and Hn adds the lift Ha. Each value is rounded through Format before use, so
            ' HM is built from the rounded HE and HK need not equal HE + HM exactly. Example: I =
            ' 0.012, l = 500, h = 1.1, Ha = 10 gives HE = 6, HK = 6.6, HM = 0.6, Hn = 16.6.
            HK = CDbl(Format(I * l * h, "0.##"))
            HE = CDbl(Format(I * l, "0.##"))
            ' HM keeps up to three decimals although HE has only two. Example: HE = 6.37 and h =
            ' 1.1 give HM = 0.637.
            HM = CDbl(Format((h - 1) * HE, "0.###"))
            Hn = CDbl(Format(Ha + HK, "0.##"))
            ' These four label/box pairs are the ones CheckBox1_CheckedChanged_1 hides, so they
            ' reappear only through this path.
            Label11.Visible = True : TextBox68.Visible = True
            Label12.Visible = True : TextBox69.Visible = True
            Label13.Visible = True : TextBox70.Visible = True
            Label14.Visible = True : TextBox71.Visible = True
            Label11.Text = "в трубопроводе - "
            ' CStr of a Double drops trailing zeros and uses the current culture's separator, so
            ' 6.60 shows as "6.6".
            TextBox68.Text = CStr(HK)
            Label12.Text = "на местные сопротивления - "
            TextBox69.Text = CStr(HM)
            Label13.Text = "по длине - "
            TextBox70.Text = CStr(HE)
            Label14.Text = "Напор в начале трубопровода - "
            ' Only the inlet head carries the metre suffix; the three loss boxes hold bare
            ' numbers.
            TextBox71.Text = CStr(Hn) & " м"
        Else
            ' The same message appears here even when a valid gradient exists. With CheckBox1
            ' unchecked the result boxes are already hidden, so nothing new appears.
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    'Очистка текстбоксов
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Once the gradient box is cleared, the head calculation asks for the gradient again.
        TextBox2.Clear()
        ' Only Button1_Click's three outputs are cleared. The head results in TextBox68–TextBox71
        ' stay as they were.
        TextBox3.Clear()
        TextBox4.Clear()
    End Sub

    'Включение или выключение расчета напора
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking only re-enables the inputs. The result labels and boxes stay hidden until the
        ' head is computed again.
        If CheckBox1.Checked = True Then
            TextBox5.Enabled = True
            ComboBox3.Enabled = True
            ' Enabling CheckBox2 does not check it, so TextBox6 stays disabled until the user
            ' ticks CheckBox2.
            CheckBox2.Enabled = True
        Else
            TextBox5.Enabled = False
            ComboBox3.Enabled = False
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            ' A programmatic CheckState change still raises CheckedChanged on a disabled control,
            ' so disabling first does not stop CheckBox2_CheckedChanged from running.
            CheckBox2.Enabled = False
            ' Unchecking raises CheckBox2_CheckedChanged if it was checked, so a later re-enable
            ' starts with the lift height off.
            CheckBox2.CheckState = CheckState.Unchecked
            ' When CheckBox2 was already unchecked, the line above raises no event, so this line
            ' alone keeps TextBox6 disabled.
            TextBox6.Enabled = False
            TextBox68.Visible = False
            TextBox69.Visible = False
            TextBox70.Visible = False
            TextBox71.Visible = False
        End If
    End Sub

    'Включение или выключение геометрической высоты подъема
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Only TextBox6's Enabled state changes; its text is kept and used again once the box is
        ' re-checked.
        If CheckBox2.Checked = True Then
            TextBox6.Enabled = True
        Else
            TextBox6.Enabled = False
        End If
    End Sub

    'Расчет при расходе жидкости 55-120 м3/ч
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Nothing here checks the flow against the range in the heading comment; the coefficients
        ' below apply to any entered flow.
        Dim dq, D, s, B0, b, Din, x, v, c, I As Double
        Try
            dq = Convert.ToDouble(TextBox9.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox9.SelectAll()
            TextBox9.Focus()
            Exit Sub
        End Try
        Try
            D = Convert.ToDouble(ComboBox6.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox6.SelectAll()
            ComboBox6.Focus()
            Exit Sub
        End Try
        Try
            s = Convert.ToDouble(ComboBox5.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox5.SelectAll()
            ComboBox5.Focus()
            Exit Sub
        End Try
        Din = D - 2 * s
        v = 4 * dq / (3.142 * Din ^ 2)
        ' Same formula as Button1_Click, with coefficients for the 55–120 range; only x, b and c
        ' differ.
        x = 0.284
        B0 = 1
        b = 0.0144
        ' This c is larger than the 0.684 used in Button1_Click, so the (B0 + c/v) term grows
        ' faster as velocity falls.
        c = 2.36
        I = b / 19.62 * (((B0 + c / v) ^ x) / (Din ^ (x + 1))) * v ^ 2
        If v > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        TextBox12.Text = Format(Din * 1000, "0.##")
        TextBox11.Text = Format(v, "0.###")
        ' Button5_Click reads its gradient from this box, so the pairing of Button6 with Button5
        ' depends on this output box.
        TextBox10.Text = Format(I * 1000, "0.###")
    End Sub

    'Очистка текстбоксов
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' After this clear, Button5_Click finds TextBox10 empty and asks for the gradient again.
        TextBox12.Clear()
        TextBox11.Clear()
        TextBox10.Clear()
    End Sub

    'Включение или выключение расчета напора
    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            TextBox8.Enabled = True
            ComboBox4.Enabled = True
            CheckBox4.Enabled = True
        Else
            TextBox8.Enabled = False
            ComboBox4.Enabled = False
            Label22.Visible = False
            Label23.Visible = False
            Label24.Visible = False
            Label25.Visible = False
            CheckBox4.Enabled = False
            ' CheckBox4 is disabled before it is unchecked, the reverse of the order in
            ' CheckBox5's handler. Either way the CheckedChanged handler runs and TextBox7 ends
            ' disabled.
            CheckBox4.CheckState = CheckState.Unchecked
            TextBox7.Enabled = False
            TextBox75.Visible = False
            TextBox74.Visible = False
            TextBox73.Visible = False
            TextBox72.Visible = False
        End If
    End Sub

    'Включение или выключение геометрической высоты подъема
    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' CheckBox4 toggles only TextBox7, which Button5_Click reads as the lift height.
        If CheckBox4.Checked = True Then
            TextBox7.Enabled = True
        Else
            TextBox7.Enabled = False
        End If
    End Sub

    'Нажатие кнопки "Расчет напора"
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim I, l, Ha, h, HM, HE, HK, Hn As Double
        Try
            ' The gradient is read back from TextBox10's rounded text, so any hand edit there is
            ' used as is.
            I = Convert.ToDouble(TextBox10.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Focus goes to Button6, the button that fills TextBox10.
            Button6.Focus()
            Exit Sub
        End Try
        If CheckBox3.Checked = True Then
            Try
                l = Convert.ToDouble(TextBox8.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox8.SelectAll()
                TextBox8.Focus()
                Exit Sub
            End Try
            Try
                h = Convert.ToDouble(ComboBox4.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox4.SelectAll()
                ComboBox4.Focus()
                Exit Sub
            End Try
            If CheckBox4.Checked = True Then
                Try
                    Ha = Convert.ToDouble(TextBox7.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TextBox7.SelectAll()
                    TextBox7.Focus()
                    Exit Sub
                End Try
            Else
                Ha = 0.0
            End If
            Label25.Visible = True
            Label22.Visible = True
            Label23.Visible = True
            Label24.Visible = True
            ' The "0#.##" pattern pads to two integer digits ("06.6"), but CDbl parses it back to
            ' 6.6, so the shown values match those of the "0.##" pattern in the first range.
            HK = CDbl(Format(I * l * h, "0#.##"))
            HE = CDbl(Format(I * l, "0#.##"))
            HM = CDbl(Format((h - 1) * HE, "0#.###"))
            Hn = CDbl(Format(Ha + HK, "0#.##"))
            Label25.Visible = True : TextBox75.Visible = True
            Label24.Visible = True : TextBox74.Visible = True
            Label23.Visible = True : TextBox73.Visible = True
            Label22.Visible = True : TextBox72.Visible = True
            ' Label25/TextBox75 hold the whole loss, Label24/TextBox74 the local loss,
            ' Label23/TextBox73 the length loss and Label22/TextBox72 the inlet head. The label
            ' numbers run opposite to the box numbers.
            Label25.Text = "в трубопроводе - "
            TextBox75.Text = CStr(HK)
            Label24.Text = "на местные сопротивления - "
            TextBox74.Text = CStr(HM)
            Label23.Text = "по длине - "
            TextBox73.Text = CStr(HE)
            Label22.Text = "Напор в начале трубопровода - "
            TextBox72.Text = CStr(Hn) & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    'Расчет при расходе жидкости 120-185 м3/ч
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim dq, D, s, B0, b, Din, x, v, c, I As Double
        Try
            dq = Convert.ToDouble(TextBox15.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TextBox15.SelectAll()
            TextBox15.Focus()
            Exit Sub
        End Try
        Try
            D = Convert.ToDouble(ComboBox9.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox9.SelectAll()
            ComboBox9.Focus()
            Exit Sub
        End Try
        Try
            s = Convert.ToDouble(ComboBox8.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ComboBox8.SelectAll()
            ComboBox8.Focus()
            Exit Sub
        End Try
        Din = D - 2 * s
        v = 4 * dq / (3.142 * Din ^ 2)
        ' The coefficient set depends on the computed velocity. Below 1.2 a nonzero c is used; at
        ' 1.2 or above, c = 0 makes the bracket exactly 1, so I = 0.021/19.62 · v² / Din^1.3.
        ' Example: v = 1.5, Din = 0.1 gives I ≈ 0.048.
        If v < 1.2 Then
            x = 0.3
            B0 = 1.0
            b = 0.0179
            c = 0.867
            ' The jump skips the second assignment block, which would otherwise overwrite the
            ' low-velocity coefficients.
            GoTo GradientFormula
        End If
        x = 0.3
        B0 = 1
        b = 0.021
        c = 0
' Both branches reach this single formula line, so the formula exists once in this handler and
' only the coefficients differ.
GradientFormula: I = b / 19.62 * (((B0 + c / v) ^ x) / (Din ^ (x + 1))) * v ^ 2
        If v > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        TextBox18.Text = Format(Din * 1000, "0.##")
        TextBox17.Text = Format(v, "0.###")
        ' Button8_Click reads this box as its gradient input.
        TextBox16.Text = Format(I * 1000, "0.###")
    End Sub

    'Очистка текстбоксов
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' These are Button9_Click's outputs; Button8_Click then finds TextBox16 empty and asks for
        ' the gradient.
        TextBox18.Clear()
        TextBox17.Clear()
        TextBox16.Clear()
    End Sub

    'Включение или выключение расчета напора
    Private Sub CheckBox5_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            TextBox14.Enabled = True
            ComboBox7.Enabled = True
            CheckBox6.Enabled = True
        Else
            ' CheckBox6 is unchecked while still enabled, and its handler disables TextBox13.
            ' TextBox13 is then disabled again for the case where CheckBox6 was already unchecked.
            CheckBox6.CheckState = CheckState.Unchecked
            TextBox14.Enabled = False
            ComboBox7.Enabled = False
            Label35.Visible = False
            Label36.Visible = False
            Label37.Visible = False
            Label38.Visible = False
            CheckBox6.Enabled = False
            TextBox13.Enabled = False
            TextBox79.Visible = False
            TextBox78.Visible = False
            TextBox77.Visible = False
            TextBox76.Visible = False
        End If
    End Sub

    'Включение или выключение геометрической высоты подъема
    Private Sub CheckBox6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            TextBox13.Enabled = True
        Else
            TextBox13.Enabled = False
        End If
    End Sub

    'Нажатие кнопки "Расчет напора"
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim I, l, Ha, h, HM, HE, HK, Hn As Double
        Try
            ' Button8 depends on Button9 having filled TextBox16; inputs changed since then are
            ' not seen here.
            I = Convert.ToDouble(TextBox16.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Button9.Focus()
            Exit Sub
        End Try
        If CheckBox5.Checked = True Then
            Try
                l = Convert.ToDouble(TextBox14.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TextBox14.SelectAll()
                TextBox14.Focus()
                Exit Sub
            End Try
            Try
                h = Convert.ToDouble(ComboBox7.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ComboBox7.SelectAll()
                ComboBox7.Focus()
                Exit Sub
            End Try
            If CheckBox6.Checked = True Then
                Try
                    Ha = Convert.ToDouble(TextBox13.Text)
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TextBox13.SelectAll()
                    TextBox13.Focus()
                    Exit Sub
                End Try
            Else
                Ha = 0.0
            End If
            Label38.Visible = True
            Label37.Visible = True
            Label36.Visible = True
            Label35.Visible = True
            ' The same rounding chain as in Button5_Click: the "0#" padding disappears on
            ' conversion back to Double.
            HK = CDbl(Format(I * l * h, "0#.##"))
            HE = CDbl(Format(I * l, "0#.##"))
            HM = CDbl(Format((h - 1) * HE, "0#.###"))
            Hn = CDbl(Format(Ha + HK, "0#.##"))
            Label38.Visible = True : TextBox79.Visible = True
            Label37.Visible = True : TextBox78.Visible = True
            Label36.Visible = True : TextBox77.Visible = True
            Label35.Visible = True : TextBox76.Visible = True
            ' Label38/TextBox79 hold the whole loss and Label35/TextBox76 the inlet head, the same
            ' pattern as in Button5_Click.
            Label38.Text = "в трубопроводе - "
            TextBox79.Text = CStr(HK)
            Label37.Text = "на местные сопротивления - "
            TextBox78.Text = CStr(HM)
            Label36.Text = "по длине - "
            TextBox77.Text = CStr(HE)
            Label35.Text = "Напор в начале трубопровода - "
            TextBox76.Text = CStr(Hn) & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

End Class
