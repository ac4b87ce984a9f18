' Drives Form1 as its user does: typing into its boxes, pressing its buttons and ticking its
' check boxes on the selected tab. Runs under Mono with LANG=ru_RU.UTF-8 and a display (Xvfb).
Public Class Form1Tests

    ' One row a pipe tab: flow, outer diameter, wall, the gradient, Clear and head-loss buttons,
    ' the inner diameter, velocity and 1000i results, the head-loss and lift switches, L, the
    ' local-loss factor, the lift height, then the four head results (in the pipeline, local,
    ' along the length, inlet head).
    Private Shared ReadOnly TabControls As String() = {
        "TextBox1 ComboBox1 ComboBox2 Button1 Button3 Button2 TextBox2 TextBox3 TextBox4 CheckBox1 CheckBox2 TextBox5 ComboBox3 TextBox6 TextBox68 TextBox69 TextBox70 TextBox71",
        "TextBox9 ComboBox6 ComboBox5 Button6 Button4 Button5 TextBox12 TextBox11 TextBox10 CheckBox3 CheckBox4 TextBox8 ComboBox4 TextBox7 TextBox75 TextBox74 TextBox73 TextBox72",
        "TextBox15 ComboBox9 ComboBox8 Button9 Button7 Button8 TextBox18 TextBox17 TextBox16 CheckBox5 CheckBox6 TextBox14 ComboBox7 TextBox13 TextBox79 TextBox78 TextBox77 TextBox76",
        "TextBox21 ComboBox12 ComboBox11 Button12 Button10 Button11 TextBox24 TextBox23 TextBox22 CheckBox7 CheckBox8 TextBox20 ComboBox10 TextBox19 TextBox83 TextBox82 TextBox81 TextBox80",
        "TextBox27 ComboBox15 ComboBox14 Button15 Button13 Button14 TextBox30 TextBox29 TextBox28 CheckBox9 CheckBox10 TextBox26 ComboBox13 TextBox25 TextBox87 TextBox86 TextBox85 TextBox84",
        "TextBox33 ComboBox18 ComboBox17 Button18 Button16 Button17 TextBox36 TextBox35 TextBox34 CheckBox11 CheckBox12 TextBox32 ComboBox16 TextBox31 TextBox91 TextBox90 TextBox89 TextBox88",
        "TextBox39 ComboBox21 ComboBox20 Button21 Button19 Button20 TextBox42 TextBox41 TextBox40 CheckBox13 CheckBox14 TextBox38 ComboBox19 TextBox37 TextBox95 TextBox94 TextBox93 TextBox92",
        "TextBox45 ComboBox24 ComboBox23 Button24 Button22 Button23 TextBox48 TextBox47 TextBox46 CheckBox15 CheckBox16 TextBox44 ComboBox22 TextBox43 TextBox99 TextBox98 TextBox97 TextBox96",
        "TextBox51 ComboBox27 ComboBox26 Button27 Button25 Button26 TextBox54 TextBox53 TextBox52 CheckBox17 CheckBox18 TextBox50 ComboBox25 TextBox49 TextBox103 TextBox102 TextBox101 TextBox100",
        "TextBox57 ComboBox30 ComboBox29 Button30 Button28 Button29 TextBox60 TextBox59 TextBox58 CheckBox19 CheckBox20 TextBox56 ComboBox28 TextBox55 TextBox107 TextBox106 TextBox105 TextBox104",
        "TextBox63 ComboBox33 ComboBox32 Button33 Button31 Button32 TextBox66 TextBox65 TextBox64 CheckBox21 CheckBox22 TextBox62 ComboBox31 TextBox61 TextBox111 TextBox110 TextBox109 TextBox108"}

    ' For q 2 l/s, 57 mm and wall 3,5 mm on each tab: 1000i, then with L 500 and factor 1,10 the
    ' four head results, and the inlet head with a lift of 10 m.
    Private Shared ReadOnly Expected As String()() = {
        New String() {"37,16", "20,44", "1,858", "18,58", "20,44 м", "30,44 м"},
        New String() {"50,116", "27,56", "2,506", "25,06", "27,56 м", "37,56 м"},
        New String() {"55,927", "30,76", "2,796", "27,96", "30,76 м", "40,76 м"},
        New String() {"27,285", "15,01", "1,364", "13,64", "15,01 м", "25,01 м"},
        New String() {"39,043", "21,47", "1,952", "19,52", "21,47 м", "31,47 м"},
        New String() {"34,355", "18,9", "1,718", "17,18", "18,9 м", "28,9 м"},
        New String() {"27,285", "15,01", "1,364", "13,64", "15,01 м", "25,01 м"},
        New String() {"39,043", "21,47", "1,952", "19,52", "21,47 м", "31,47 м"},
        New String() {"34,355", "18,9", "1,718", "17,18", "18,9 м", "28,9 м"},
        New String() {"27,852", "15,32", "1,393", "13,93", "15,32 м", "25,32 м"},
        New String() {"30,277", "16,65", "1,514", "15,14", "16,65 м", "26,65 м"}}

    ''' <summary>
    ''' Each member's value is the index of its control's name within a TabControls row, so the
    ''' member order must match the name order in every row. For example, on the first tab Flow (0)
    ''' finds TextBox1 and Inlet (17) finds TextBox71.
    ''' </summary>
    Private Enum C
        Flow
        Diameter
        Wall
        Gradient
        Clear
        Losses
        Inner
        Velocity
        Slope
        LossSwitch
        LiftSwitch
        Length
        Factor
        Lift
        Total
        Local
        AlongLength
        Inlet
    End Enum

    ''' <summary>
    ''' The order here is the order that Results and ResultsShown report in, and it matches columns
    ''' 1 to 4 of Expected. On the first tab the total 20,44 is the local 1,858 plus the
    ''' along-length 18,58.
    ''' </summary>
    Private Shared ReadOnly ResultRoles As C() = {C.Total, C.Local, C.AlongLength, C.Inlet}

    ' Form1 shown with one pipe tab selected; Item gives that tab's controls by role.
    Private NotInheritable Class PipeTab
        Implements IDisposable
        ''' <summary>
        ''' Each PipeTab builds its own Form1, and Dispose disposes it, so every Using block in the
        ''' tests starts from a fresh window.
        ''' </summary>
        Public ReadOnly Form As New Form1()
        ''' <summary>
        ''' Holds the 18 control names of the chosen row, indexed by the integer value of C.
        ''' </summary>
        Private ReadOnly names As String()

        ''' <summary>
        ''' The page must be 0 to 10, because TabControls has 11 rows and page 11 would throw.
        ''' Selecting the tab matters because Visible reads false for a control on a hidden tab
        ''' page. DoEvents lets the tab switch be processed before the tests read anything.
        ''' </summary>
        Public Sub New(page As Integer)
            names = TabControls(page).Split(" "c)
            Form.Show()
            Find(Of TabControl)("TabControl1").SelectedIndex = page
            Application.DoEvents()
        End Sub

        ''' <summary>
        ''' The search covers the whole control tree, so controls on every tab can be found, and the
        ''' first match is taken. An unknown name fails on the empty array, and a wrong T fails the
        ''' cast.
        ''' </summary>
        Public Function Find(Of T As Control)(name As String) As T
            Return CType(Form.Controls.Find(name, True)(0), T)
        End Function

        ''' <summary>
        ''' This is the default property, so t(C.Gradient) works. On page 2, for example, it
        ''' resolves to Button9.
        ''' </summary>
        Default Public ReadOnly Property Item(role As C) As Control
            Get
                Return Find(Of Control)(names(role))
            End Get
        End Property

        ''' <summary>
        ''' Setting Checked raises CheckedChanged as a click would, so the form's enabling and
        ''' disabling of inputs runs.
        ''' </summary>
        Public Sub Check(role As C, value As Boolean)
            CType(Item(role), CheckBox).Checked = value
        End Sub

        ' Presses a button and returns the text of the message box it opens ("" for none),
        ' closing it. Under Mono a message box is a Form in Application.OpenForms.
        Public Function Press(role As C) As String
            ' Stays "" if no message box appears while the click is running.
            Dim shown As String = ""
            ' A Timer with a Tick event ticks on the UI thread through the message loop. The modal
            ' box runs that loop, so the handler can close the box while PerformClick is still
            ' blocked.
            Using closer As New Timer With {.Interval = 20}
                AddHandler closer.Tick,
                    Sub()
                        ' OpenForms is copied with ToArray before the loop, because closing a form
                        ' while enumerating the live collection would change it.
                        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                            ' msgbox_text is a private field and can only be read by reflection.
                            ' If several boxes are open, only the text of the last one read is
                            ' kept.
                            If box.GetType().Name = "MessageBoxForm" Then
                                shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                box.Close()
                            End If
                        Next
                    End Sub
                ' The timer must start before the click, because PerformClick does not return
                ' until the box is closed.
                closer.Start()
                CType(Item(role), Button).PerformClick()
            End Using
            ' Lets the form handle messages left over from the click and the closed box, such as
            ' focus changes, before the caller reads the controls.
            Application.DoEvents()
            Return shown
        End Function

        ''' <summary>
        ''' The diameter and wall combo boxes receive typed text rather than a selected list item.
        ''' </summary>
        Public Sub EnterPipe(flow As String, diameter As String, wall As String)
            Item(C.Flow).Text = flow
            Item(C.Diameter).Text = diameter
            Item(C.Wall).Text = wall
        End Sub

        ' Gradient for q 2, 57 mm and 3,5 mm, then the head-loss inputs L 500 and factor 1,10.
        Public Sub EnterLosses()
            ' The empty message check makes sure the gradient really ran. Otherwise a later losses
            ' press would stop and ask for it.
            EnterPipe("2", "57", "3,5")
            Assert.Equal("", Press(C.Gradient))
            ' Ticking the loss switch is what enables the length, factor and lift-switch inputs,
            ' as the switch test shows.
            Check(C.LossSwitch, True)
            Item(C.Length).Text = "500"
            Item(C.Factor).Text = "1,10"
        End Sub

        ''' <summary>
        ''' Returns the inner diameter, velocity and 1000i. Inner is 57 − 2·3,5 = 50, and 2 l/s
        ''' through 50 mm gives about 1,02 m/s on every tab.
        ''' </summary>
        Public Function GradientResults() As String()
            Return {Item(C.Inner).Text, Item(C.Velocity).Text, Item(C.Slope).Text}
        End Function

        Public Function Results() As String()
            Return ResultRoles.Select(Function(r) Item(r).Text).ToArray()
        End Function

        ''' <summary>
        ''' Visible is true only when the control and all its parents are shown, which is why the
        ''' tab is selected in the constructor.
        ''' </summary>
        Public Function ResultsShown() As Boolean()
            Return ResultRoles.Select(Function(r) Item(r).Visible).ToArray()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Form.Dispose()
        End Sub
    End Class

    <Fact>
    Public Sub StartShowsTheWindowWithTwelveTabsAndIcon()
        ' Form1 is used directly rather than through PipeTab, because the twelfth tab (About) has
        ' no row in TabControls.
        Using form As New Form1()
            form.Show()
            Application.DoEvents()
            Dim tabs = CType(form.Controls.Find("TabControl1", True)(0), TabControl)
            Assert.Equal("Гидравлический расчет напорных трубопроводов", form.Text)
            Assert.Equal(12, tabs.TabPages.Count)
            Assert.Equal("Тип 1", tabs.TabPages(0).Text)
            Assert.Equal("A b o u t", tabs.TabPages(11).Text)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub GradientOnEveryTab()
        ' Inputs are the same on all eleven pipe tabs, so the inner diameter and velocity do not
        ' change between them, and only 1000i comes from Expected.
        For page = 0 To 10
            Using t As New PipeTab(page)
                t.EnterPipe("2", "57", "3,5")
                Assert.Equal("", t.Press(C.Gradient))
                Assert.Equal({"50", "1,018", Expected(page)(0)}, t.GradientResults())
            End Using
        Next
    End Sub

    ''' <summary>
    ''' On tab one, along the length is 37,16 × 500 / 1000 = 18,58. Local is 10% of that, 1,858,
    ''' from the factor 1,10. Their sum is 20,44.
    ''' </summary>
    <Fact>
    Public Sub HeadLossesOnEveryTabWithAndWithoutLift()
        For page = 0 To 10
            Using t As New PipeTab(page)
                t.EnterLosses()
                ' The results stay hidden until the first successful losses press.
                Assert.Equal({False, False, False, False}, t.ResultsShown())
                Assert.Equal("", t.Press(C.Losses))
                Assert.Equal({True, True, True, True}, t.ResultsShown())
                Assert.Equal(Expected(page).Skip(1).Take(4).ToArray(), t.Results())

                ' With a lift of 10 the inlet head becomes column 4 plus 10, for example 20,44 м +
                ' 10 = 30,44 м.
                t.Check(C.LiftSwitch, True)
                t(C.Lift).Text = "10"
                Assert.Equal("", t.Press(C.Losses))
                Assert.Equal(Expected(page)(5), t(C.Inlet).Text)

                ' Unticking the lift and pressing again must bring the inlet head back to the
                ' total without lift.
                t.Check(C.LiftSwitch, False)
                Assert.Equal("", t.Press(C.Losses))
                Assert.Equal(Expected(page)(4), t(C.Inlet).Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ClearOnEveryTabEmptiesTheGradientSoLossesAskForIt()
        For page = 0 To 10
            Using t As New PipeTab(page)
                t.EnterLosses()
                ' Clear empties the three gradient results, and that alone is enough for the next
                ' losses press to ask for the gradient again.
                Assert.Equal("", t.Press(C.Clear))
                Assert.Equal({"", "", ""}, t.GradientResults())
                Assert.Equal("Необходимо вычислить гидравлический уклон", t.Press(C.Losses))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SwitchesOnEveryTabEnableAndDisableTheirInputs()
        For page = 0 To 10
            Using t As New PipeTab(page)
                Dim inputs = {C.Length, C.Factor, C.LiftSwitch}
                ' Before the loss switch is ticked, none of the three inputs may be enabled.
                Assert.False(inputs.Any(Function(r) t(r).Enabled))
                t.EnterLosses()
                Assert.True(inputs.All(Function(r) t(r).Enabled))
                Assert.False(t(C.Lift).Enabled)
                t.Check(C.LiftSwitch, True)
                Assert.True(t(C.Lift).Enabled)
                t.Check(C.LiftSwitch, False)
                Assert.False(t(C.Lift).Enabled)

                t.Check(C.LiftSwitch, True)
                t(C.Lift).Text = "10"
                Assert.Equal("", t.Press(C.Losses))
                Assert.Equal({True, True, True, True}, t.ResultsShown())
                ' Unticking the loss switch must also untick the lift switch, disable its box and
                ' hide all four results.
                t.Check(C.LossSwitch, False)
                Assert.False(inputs.Any(Function(r) t(r).Enabled))
                Assert.False(CType(t(C.LiftSwitch), CheckBox).Checked)
                Assert.False(t(C.Lift).Enabled)
                Assert.Equal({False, False, False, False}, t.ResultsShown())
            End Using
        Next
    End Sub

    <Fact>
    Public Sub HighVelocityWarnsAndStillWritesTheResults()
        Using t As New PipeTab(0)
            ' At 10 l/s the velocity is 5 × 1,018, about 5,09 m/s. The warning appears, yet the
            ' gradient results are still written.
            t.EnterPipe("10", "57", "3,5")
            Assert.Equal("Большая скорость движения жидкости", t.Press(C.Gradient))
            Assert.Equal({"50", "5,092", "851,057"}, t.GradientResults())
        End Using
    End Sub

    <Fact>
    Public Sub TabThreeTakesItsSecondCoefficientsFromOnePointTwoMetresPerSecond()
        Using t As New PipeTab(2)
            ' On tab three, 3 l/s gives 1,528 m/s, above 1,2 m/s, so the other coefficient case is
            ' taken. The message is ignored here.
            t.EnterPipe("3", "57", "3,5")
            t.Press(C.Gradient)
            Assert.Equal({"1,528", "122,724"}, {t(C.Velocity).Text, t(C.Slope).Text})
        End Using
    End Sub

    <Fact>
    Public Sub MissingInputsAreAskedForInTurnWithTheFocusOnTheirBox()
        Using t As New PipeTab(0)
            ' Checks the message text, then uses Assert.Same to check by reference that focus
            ' moved onto the offending box.
            Dim asks As Action(Of C, C, String) =
                Sub(box, button, message)
                    Assert.Equal(message, t.Press(button))
                    Assert.Same(t(box), t.Form.ActiveControl)
                End Sub
            ' Each step fills the box complained about before and breaks the next one, so each
            ' message belongs to the first bad box. The non-number "пять" is refused like an empty
            ' box.
            t.EnterPipe("", "57", "3,5")
            asks(C.Flow, C.Gradient, "Задай расход жидкости")
            t.EnterPipe("2", "пять", "3,5")
            asks(C.Diameter, C.Gradient, "Задай диаметр трубы")
            t.EnterPipe("2", "57", "")
            asks(C.Wall, C.Gradient, "Задай толщину стенки трубы")

            t.EnterLosses()
            t(C.Length).Text = ""
            asks(C.Length, C.Losses, "Укажи длину трубопровода")
            t(C.Length).Text = "500"
            t(C.Factor).Text = ""
            asks(C.Factor, C.Losses, "Укажи коэффициент, учитывающий потери на местные сопротивления")
            t(C.Factor).Text = "1,10"
            t.Check(C.LiftSwitch, True)
            ' The lift box has not been filled on this form, so ticking the lift switch makes it
            ' the missing input.
            asks(C.Lift, C.Losses, "Укажи геометрическую высоту подъема")
        End Using
    End Sub

    <Fact>
    Public Sub HeadLossesAskForTheGradientFirstAndForInputsWhenSwitchedOff()
        Using t As New PipeTab(0)
            ' A fresh tab has no gradient, so losses ask for it first.
            Assert.Equal("Необходимо вычислить гидравлический уклон", t.Press(C.Losses))
            t.EnterPipe("2", "57", "3,5")
            t.Press(C.Gradient)
            ' With the gradient present but the loss switch off, the form asks for input data and
            ' shows no results.
            Assert.Equal("Введите исходные данные", t.Press(C.Losses))
            Assert.Equal({False, False, False, False}, t.ResultsShown())
        End Using
    End Sub

    <Fact>
    Public Sub TabSevenSwitchLeavesTabSixLiftBoxAlone()
        ' Find searches the whole form, so tab seven's controls are reached through tab six's
        ' PipeTab. CheckBox13 is tab seven's loss switch and TextBox37 is tab seven's lift box.
        Using six As New PipeTab(5)
            six.Check(C.LossSwitch, True)
            six.Check(C.LiftSwitch, True)
            Dim seven = six.Find(Of CheckBox)("CheckBox13")
            ' Toggling tab seven's loss switch on and off must not touch tab six's lift box, and
            ' must leave tab seven's own lift box disabled.
            seven.Checked = True
            seven.Checked = False
            Assert.True(six(C.Lift).Enabled)
            Assert.False(six.Find(Of TextBox)("TextBox37").Enabled)
        End Using
    End Sub
End Class
