' One class, so that xunit runs these form tests one after another: forms are not thread-safe.
Public Class FormTests

    ''' <summary>
    ''' Shows the form, so its controls are live before a test drives them; callers dispose it with
    ''' Using.
    ''' </summary>
    Private Shared Function ShownForm() As frm_Resistors
        Dim form As New frm_Resistors()
        form.Show()
        Return form
    End Function

    ' The resistance, minimum and maximum labels, each checked for its " Ohms" unit, as numbers.
    Private Shared Function Ohms(form As frm_Resistors) As Decimal()
        Return {form.lbl_resistance, form.lbl_Min, form.lbl_max}.Select(
            Function(label)
                Assert.EndsWith(" Ohms", label.Text)
                ' Drops the five characters of " Ohms", so "27000 Ohms" gives 27000.
                Return CDec(label.Text.Substring(0, label.Text.Length - 5))
            End Function).ToArray()
    End Function

    ' Picks the five bands, clicks Calculate, closes each message box it shows and returns their
    ' captions and texts (Mono's message box form keeps its text in msgbox_text).
    Private Shared Function Calculate(form As frm_Resistors, ParamArray bands As String()) As List(Of String)
        Dim combos = {form.combo_band1, form.combo_band2, form.combo_band3, form.combo_band4, form.combo_band5}
        For i = 0 To 4
            combos(i).SelectedItem = bands(i)
        Next
        Dim messages As New List(Of String)
        ' PerformClick below blocks while a message box is open, but the box's modal loop still
        ' dispatches this Windows Forms timer's ticks, so a tick can close the box from inside the
        ' click.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    ' The message box is taken to be the only modal form open during the click;
                    ' when none is open, the tick does nothing.
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If box Is Nothing Then Return
                    messages.Add(box.Text & ": " & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                End Sub
            closer.Start()
            form.cmd_calc.PerformClick()
        End Using
        ' Empty when the click raised no message box.
        Return messages
    End Function

    <Fact>
    Public Sub Start_OpensMainFormWithIconAndZeroLabels()
        Dim app = Global.Resistance_Calculator.My.MyProject.Application
        Dim main As frm_Resistors = Nothing
        ' Run blocks until the main form closes, so this timer closes it after half a second from
        ' within the application's own message loop.
        Using closer As New Timer With {.Interval = 500}
            AddHandler closer.Tick,
                Sub()
                    main = app.OpenForms.OfType(Of frm_Resistors)().Single()
                    main.Close()
                End Sub
            closer.Start()
            app.Run(New String() {})
        End Using
        ' main is set only inside the tick, so it is read here after Run has returned.
        Assert.Equal("Resistance Calculator", main.Text)
        Assert.NotNull(main.Icon)
        Assert.Equal({"0 Ohms", "0 Ohms", "0 Ohms"}, {main.lbl_resistance.Text, main.lbl_Min.Text, main.lbl_max.Text})
    End Sub

    <Fact>
    Public Sub Calculate_ShowsResistanceAndTolerance()
        Using form = ShownForm()
            ' Red 2 and Violet 7 with no third digit make 27, and Orange ×1000 gives 27000; Gold's
            ' 5% gives 25650 to 28350.
            Assert.Empty(Calculate(form, "Red", "Violet", "(None)", "Orange", "Gold"))
            Assert.Equal({27000D, 25650D, 28350D}, Ohms(form))
        End Using
    End Sub

    ''' <summary>
    ''' Brown, Red and Orange make 123, and Red ×100 gives 12300, with no tolerance band read as
    ''' 20%; Yellow Violet 47 ×0.1 for Gold is 4.7 at Brown's 1%, and 47 ×0.01 for Silver is 0.47 at
    ''' Silver's 10%.
    ''' </summary>
    <Theory>
    <InlineData("Brown", "Red", "Orange", "Red", "(None)", "12300", "9840", "14760")>
    <InlineData("Yellow", "Violet", "(None)", "Gold", "Brown", "4.7", "4.653", "4.747")>
    <InlineData("Yellow", "Violet", "(None)", "Silver", "Silver", "0.47", "0.423", "0.517")>
    Public Sub Calculate_BandRules(band1 As String, band2 As String, band3 As String, band4 As String, band5 As String, resistance As String, min As String, max As String)
        Using form = ShownForm()
            Assert.Empty(Calculate(form, band1, band2, band3, band4, band5))
            Assert.Equal({CDec(resistance), CDec(min), CDec(max)}, Ohms(form))
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_BandWithoutColourWarnsAndAddsZero()
        Using form = ShownForm()
            ' The empty first band warns but still counts as a zero digit: 0 and 2 make 2, ×10 for
            ' Brown gives 20, and ±5% gives 19 and 21.
            Assert.Equal({"Processing Error: Please select a colour for the 1st box."}, Calculate(form, "(None)", "Red", "(None)", "Brown", "Gold"))
            Assert.Equal({20D, 19D, 21D}, Ohms(form))
        End Using
    End Sub

    <Fact>
    Public Sub Reset_ClearsBandsAndLabels()
        Using form = ShownForm()
            ' Calculates first so the labels hold nonzero values that the reset must clear.
            Calculate(form, "Red", "Violet", "Red", "Orange", "Gold")
            form.cmd_Reset.PerformClick()
            Assert.All({form.combo_band1, form.combo_band2, form.combo_band3, form.combo_band4, form.combo_band5}, Sub(c) Assert.Equal("(None)", c.SelectedItem))
            Assert.All({form.lbl_resistance, form.lbl_Min, form.lbl_max}, Sub(l) Assert.Equal("0 Ohms", l.Text))
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsAboutWindow()
        Using form = ShownForm()
            form.AboutToolStripMenuItem.PerformClick()
            ' Single also checks that the click opened exactly one about window.
            Dim about = Application.OpenForms.OfType(Of frm_about)().Single()
            Assert.True(about.Visible)
            ' Closed here, since the Using disposes only the main form.
            about.Close()
        End Using
    End Sub
End Class
