' Runs the same two-step pipeline hydraulics calculation on two parallel sets of controls, each
' set reading and writing only its own controls. The first step (Button30 or Button33) reads outer
' diameter, wall thickness and flow. It computes inner diameter, flow velocity and hydraulic
' gradient and writes them as text. The second step (Button29 or Button32) reads that gradient
' back from its text box, so it must run after the first; with a length and a local-resistance
' coefficient it derives the head losses and the head at the start of the pipe. Check boxes enable
' the inputs and hide the loss results when switched off, and Button28 or Button31 clear the
' first-step outputs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls from here through Button30 serve the first calculation set, whose loss results go
    ''' to TextBox104–TextBox107; CheckBox21 through Button33 mirror them for the second set, whose
    ''' results go to TextBox108–TextBox111.
    ''' </summary>
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Inputs are parsed in turn, and the first one that fails shows a warning, selects and focuses
    ''' that control, and leaves without touching any output, so results from an earlier run stay on
    ''' screen. The three text values are divided by 1000, and Dh is shown multiplied back by 1000,
    ''' so diameter and wall thickness are entered and displayed on the same scale.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim Qw As Double
        Dim d As Double
        Dim S As Double
        Dim n As Double
        Dim A1 As Double
        Dim Dh As Double
        Dim a As Double
        Dim v As Double
        Dim p As Double
        Dim i As Double
        Try
            Qw = Convert.ToDouble(TextBox57.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox57.SelectAll()
            TextBox57.Focus()
            Exit Sub
        End Try
        Try
            d = Convert.ToDouble(ComboBox30.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox30.SelectAll()
            ComboBox30.Focus()
            Exit Sub
        End Try
        Try
            S = Convert.ToDouble(ComboBox29.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox29.SelectAll()
            ComboBox29.Focus()
            Exit Sub
        End Try

        ' Inner diameter is the outer diameter minus both walls: d 108 and S 4 give 0.108 − 0.008
        ' = 0.1. Double arithmetic never throws here, so a zero Dh makes v Infinity or NaN, and a
        ' negative Dh makes i NaN.
        Dh = d - 2 * S
        ' 3.142 stands in for pi, so v = Q / (pi·Dh²/4). Example: 0.01 / (3.142·0.01/4) ≈ 1.273.
        v = 4 * Qw / (3.142 * Dh ^ 2)

        n = 0.226
        a = 0
        A1 = 0.01344
        p = 1.0
        ' With a = 0 and p = 1 the bracket reduces to v^-0.226, so i scales as v^1.774 / Dh^1.226.
        ' Example: v = 1.273, Dh = 0.1 gives i ≈ 0.0177. Zero flow makes v = 0, p/v Infinity, and
        ' i NaN.
        i = A1 / (9.81 * 2) * ((a + p / v) ^ n / Dh ^ (n + 1)) * v ^ 2
        ' The velocity warning only informs; the results below are still written.
        If v > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' Inner diameter is shown to two decimals, velocity to three, and the gradient times 1000
        ' to three, so i = 0.0177 shows as 17.7; Button29 divides this text by 1000 and so works
        ' from the rounded value.
        TextBox60.Text = (Format(Dh * 1000, "0.##"))
        TextBox59.Text = Format(v, "0.###")
        TextBox58.Text = Format(i * 1000, "0.###")
    End Sub

    ''' <summary>
    ''' Clears only the first-step outputs; the loss results in TextBox104–TextBox107 keep their
    ''' text.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        TextBox60.Clear()
        TextBox59.Clear()
        TextBox58.Clear()
    End Sub

    ''' <summary>
    ''' Checking enables the length and coefficient inputs and CheckBox20, but TextBox55 stays
    ''' disabled until CheckBox20 is itself checked.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            TextBox56.Enabled = True
            ComboBox28.Enabled = True
            CheckBox20.Enabled = True
        Else
            ' Unchecking CheckBox20 raises its own CheckedChanged, which disables TextBox55; the
            ' explicit disable below covers the case where it was already unchecked. The loss
            ' labels and boxes are hidden, and only a later Button29 run shows them again.
            CheckBox20.CheckState = CheckState.Unchecked

            TextBox56.Enabled = False
            ComboBox28.Enabled = False
            Label129.Visible = False
            Label128.Visible = False
            Label127.Visible = False
            Label126.Visible = False
            CheckBox20.Enabled = False
            TextBox55.Enabled = False
            TextBox107.Visible = False
            TextBox106.Visible = False
            TextBox105.Visible = False
            TextBox104.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sole gate for the geometric-height input; Button29 reads TextBox55 only while this is
    ''' checked.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            TextBox55.Enabled = True
        Else
            TextBox55.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Needs a gradient in TextBox58, normally written by Button30, and moves focus to Button30
    ''' when it is missing. Because it reads the displayed text, a gradient left over from earlier
    ''' inputs, or typed by hand, is used as it stands.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim Ho As Double
        Dim l As Double
        Dim kmp As Double
        Dim Hl As Double
        Dim Hmp As Double
        Dim Hn As Double
        Dim Hp As Double
        Dim i As Double

        Try
            i = Convert.ToDouble(TextBox58.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Button30.Focus()
            Exit Sub
        End Try

        ' Without CheckBox19 no loss can be computed, so only a prompt is shown.
        If CheckBox19.Checked = True Then
            Try
                l = Convert.ToDouble(TextBox56.Text) 'длина всасывающего трубопровода
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox56.SelectAll()
                TextBox56.Focus()
                Exit Sub
            End Try
            Try
                kmp = Convert.ToDouble(ComboBox28.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox28.SelectAll()
                ComboBox28.Focus()
                Exit Sub
            End Try
            ' With CheckBox20 off the geometric height counts as zero, making the start head equal
            ' to the pipeline loss.
            If CheckBox20.Checked = True Then
                Try
                    Ho = Convert.ToDouble(TextBox55.Text) 'геометрическая высота подьема жидкости
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TextBox55.SelectAll()
                    TextBox55.Focus()
                    Exit Sub
                End Try
            Else : Ho = 0
            End If

            Label129.Visible = True
            Label128.Visible = True
            Label127.Visible = True
            Label126.Visible = True
            ' Each Format result is a string converted back to Double on assignment, so values are
            ' rounded before reuse, and Hmp is built from the already rounded Hp. Hl = i·l·kmp, Hp
            ' = i·l and Hmp = (kmp−1)·Hp, so Hl ≈ Hp + Hmp up to rounding. Example: i 0.0177, l
            ' 100, kmp 1.1 and Ho 5 give Hl 1.95, Hp 1.77, Hmp 0.177 and Hn 6.95.
            Hl = Format(i * l * kmp, "0#.##") 'потеря в трубопроводе напора
            Hp = Format(i * l, "0#.##") 'потеря по длине
            Hmp = Format((kmp - 1) * Hp, "0#.###") 'потеря в местных сопротивлениях
            Hn = Format(Ho + Hl, "0#.##") 'значение суммы неизвестного нопора и потери на собственном весе

            Label129.Visible = True
            TextBox107.Visible = True
            Label128.Visible = True
            TextBox106.Visible = True
            Label127.Visible = True
            TextBox105.Visible = True
            Label126.Visible = True
            TextBox104.Visible = True

            Label129.Text = "в трубопроводе - "
            ' Hl, Hmp and Hp are Doubles at this point, so the boxes show their plain conversion
            ' without the leading zero that the "0#" format produced; only the start head gets the
            ' metre suffix.
            TextBox107.Text = Hl
            Label128.Text = "на местные сопротивления - "
            TextBox106.Text = Hmp
            Label127.Text = "по длине - "
            TextBox105.Text = Hp
            Label126.Text = "Напор в начале трубопровода - "
            TextBox104.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Same calculation as Button30 on the second set of controls. Only the coefficient A1
    ''' differs, so any formula change must be made in both.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim Qw As Double
        Dim d As Double
        Dim S As Double
        Dim n As Double
        Dim A1 As Double
        Dim Dh As Double
        Dim a As Double
        Dim v As Double
        Dim p As Double
        Dim i As Double
        Try
            Qw = Convert.ToDouble(TextBox63.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай расход жидкости", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TextBox63.SelectAll()
            TextBox63.Focus()
            Exit Sub
        End Try
        Try
            d = Convert.ToDouble(ComboBox33.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай диаметр трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox33.SelectAll()
            ComboBox33.Focus()
            Exit Sub
        End Try
        Try
            S = Convert.ToDouble(ComboBox32.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Задай толщину стенки трубы", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ComboBox32.SelectAll()
            ComboBox32.Focus()
            Exit Sub
        End Try

        Dh = d - 2 * S
        v = 4 * Qw / (3.142 * Dh ^ 2)

        n = 0.226
        a = 0
        ' With this coefficient, v 1.273 and Dh 0.1 give i ≈ 0.0192, shown as about 19.2, against
        ' ≈ 17.7 from Button30 for the same inputs, since 0.01461 / 0.01344 ≈ 1.087.
        A1 = 0.01461
        p = 1.0
        i = A1 / (9.81 * 2) * ((a + p / v) ^ n / Dh ^ (n + 1)) * v ^ 2

        If v > 2.95 Then
            MessageBox.Show("Большая скорость движения жидкости", "Результат", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' Button32 reads TextBox64 back, so these outputs must exist before the losses can be
        ' computed.
        TextBox66.Text = (Format(Dh * 1000, "0.##"))
        TextBox65.Text = Format(v, "0.###")
        TextBox64.Text = Format(i * 1000, "0.###")
    End Sub

    ''' <summary>
    ''' Clears only the second set's first-step outputs; TextBox108–TextBox111 keep their text.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        TextBox66.Clear()
        TextBox65.Clear()
        TextBox64.Clear()
    End Sub

    ''' <summary>
    ''' Works like CheckBox19 for the second set: unchecking resets CheckBox22, whose handler
    ''' disables TextBox61, and hides the loss labels and TextBox108–TextBox111.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = True Then
            TextBox62.Enabled = True
            ComboBox31.Enabled = True
            CheckBox22.Enabled = True
        Else
            CheckBox22.CheckState = CheckState.Unchecked

            TextBox62.Enabled = False
            ComboBox31.Enabled = False
            Label142.Visible = False
            Label141.Visible = False
            Label140.Visible = False
            Label139.Visible = False
            CheckBox22.Enabled = False
            TextBox61.Enabled = False
            TextBox111.Visible = False
            TextBox110.Visible = False
            TextBox109.Visible = False
            TextBox108.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Gates TextBox61; Button32 uses a geometric height of zero while this is unchecked.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = True Then
            TextBox61.Enabled = True
        Else
            TextBox61.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same loss calculation as Button29, but it reads the gradient from TextBox64 and focuses
    ''' Button33 when the gradient is missing. As there, the round trip through Format rounds each
    ''' loss before Hmp and Hn use it.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim Ho As Double
        Dim l As Double
        Dim kmp As Double
        Dim Hl As Double
        Dim Hmp As Double
        Dim Hn As Double
        Dim Hp As Double
        Dim i As Double

        Try
            i = Convert.ToDouble(TextBox64.Text) / 1000
        Catch ex As Exception
            MessageBox.Show("Необходимо вычислить гидравлический уклон", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Button33.Focus()
            Exit Sub
        End Try

        ' Loss inputs are read only while CheckBox21 is checked; otherwise the method only
        ' prompts.
        If CheckBox21.Checked = True Then
            Try
                l = Convert.ToDouble(TextBox62.Text) 'длина всасывающего трубопровода
            Catch ex As Exception
                MessageBox.Show("Укажи длину трубопровода", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TextBox62.SelectAll()
                TextBox62.Focus()
                Exit Sub
            End Try
            Try
                kmp = Convert.ToDouble(ComboBox31.Text)
            Catch ex As Exception
                MessageBox.Show("Укажи коэффициент, учитывающий потери на местные сопротивления", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ComboBox31.SelectAll()
                ComboBox31.Focus()
                Exit Sub
            End Try
            If CheckBox22.Checked = True Then
                Try
                    Ho = Convert.ToDouble(TextBox61.Text) 'геометрическая высота подьема жидкости
                Catch ex As Exception
                    MessageBox.Show("Укажи геометрическую высоту подъема", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    TextBox61.SelectAll()
                    TextBox61.Focus()
                    Exit Sub
                End Try
            Else : Ho = 0
            End If

            Label142.Visible = True
            Label141.Visible = True
            Label140.Visible = True
            Label139.Visible = True
            Hl = Format(i * l * kmp, "0#.##") 'потеря в трубопроводе напора
            Hp = Format(i * l, "0#.##") 'потеря по длине
            Hmp = Format((kmp - 1) * Hp, "0#.###") 'потеря в местных сопротивлениях
            Hn = Format(Ho + Hl, "0#.##") 'значение суммы неизвестного нопора и потери на собственном весе

            Label142.Visible = True
            TextBox111.Visible = True
            Label141.Visible = True
            TextBox110.Visible = True
            Label140.Visible = True
            TextBox109.Visible = True
            Label139.Visible = True
            TextBox108.Visible = True

            ' Labels are given their text on every run and shown together with their boxes,
            ' because unchecking CheckBox21 hides them.
            Label142.Text = "в трубопроводе - "
            TextBox111.Text = Hl
            Label141.Text = "на местные сопротивления - "
            TextBox110.Text = Hmp
            Label140.Text = "по длине - "
            TextBox109.Text = Hp
            Label139.Text = "Напор в начале трубопровода - "
            TextBox108.Text = Hn & " м"
        Else
            MessageBox.Show("Введите исходные данные", "Ввод данных", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

End Class
