Imports System.Linq
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the page opened by MenuItemTaKei and the page opened by MenuItemDen through PoECOApp,
''' then checks the result boxes and the step lines in ListBoxTa1. ButtonTa1 works forward from
''' panel amps to watts, and ButtonTa2 works backward from watts to panel amps. A refused input must
''' show one box and leave the earlier result in place.
''' </summary>
Public Class CalculationTests
    ''' <summary>
    ''' Reads the list on the UI thread, since the form's controls belong to that thread.
    ''' </summary>
    Private Shared Function Steps(ByVal app As PoECOApp) As String()
        Return app.Get(Function() app.Form.ListBoxTa1.Items.Cast(Of String)().ToArray())
    End Function

    <Fact>
    Public Sub FromPanelGivesTheWattsAndItsSteps()
        Using app As New PoECOApp()
            Dim f = app.Form
            app.Run(Sub() f.MenuItemTaKei.PerformClick())
            ' With the defaults, 2.63A × 4.28 = 11.2564 gives 11.26Ah, × 0.8 = 9.005 gives 9.01Ah,
            ' × 12V = 108.12Wh/day, and ÷ 12h = 9.01W, with no box shown.
            Assert.Empty(app.Answer(Sub() f.ButtonTa1.PerformClick()))
            Assert.Equal("9.01|11.26|x6 68Ah", app.Get(Function() String.Join("|", f.TextBoxTa7.Text, f.TextBoxTa6.Text, f.LabelTa12.Text)))
            Assert.Equal({"2.63A × 4.28Wh/㎡ = 11.26Ah", "11.26Ah × 0.8補正 = 9.01Ah",
                "9.01Ah × 12V = 108.12Wh/day", "108.12Wh/day ÷ 12h = 9.01W"}, Steps(app))
        End Using
    End Sub

    <Fact>
    Public Sub PanelsInSeriesAddTheSeriesStepOnlyWhileInSeries()
        Using app As New PoECOApp()
            Dim f = app.Form
            app.Run(Sub() f.MenuItemTaKei.PerformClick())
            ' Two panels on a 24V battery give 2.63 × 2 = 5.26A, ÷ (24 ÷ 12) = 2.63A again, so
            ' only the voltage doubles: 9.01Ah × 24V ÷ 12h = 18.02W.
            app.Run(Sub()
                    f.TextBoxTa2.Text = "2"
                    f.TextBoxTa5.Text = "24"
                    f.ButtonTa1.PerformClick()
                End Sub)
            Assert.Equal("18.02", app.Get(Function() f.TextBoxTa7.Text))
            Assert.Equal({"2.63A × 2枚 = 5.26A", "5.26A ÷ （24V ÷ 12V） = 2.63A ←直列"}, Steps(app).Take(2))
            app.Run(Sub()
                    ' Clearing TextBoxTa1 shows that the backward run rewrites it. That run's
                    ' first four lines are the power steps, so the panel steps start at index 4.
                    f.TextBoxTa1.Text = "0"
                    f.ButtonTa2.PerformClick()
                End Sub)
            Assert.Equal("2.63", app.Get(Function() f.TextBoxTa1.Text))
            Assert.Equal({"2.63A ÷ 2枚 = 1.315A", "1.315A × （24V ÷ 12V） = 2.63A ←直列"}, Steps(app).Skip(4))
            ' Back on 12V, no step line carries the series mark.
            app.Run(Sub()
                    f.TextBoxTa5.Text = "12"
                    f.ButtonTa1.PerformClick()
                End Sub)
            Assert.DoesNotContain(Steps(app), Function(line) line.Contains("直列"))
        End Using
    End Sub

    <Fact>
    Public Sub FromPowerGivesThePanelAmpsBack()
        Using app As New PoECOApp()
            Dim f = app.Form
            app.Run(Sub() f.MenuItemTaKei.PerformClick())
            ' 9W × 12h = 108, ÷ 0.8 = 135, ÷ 12V = 11.25Ah, ÷ 4.28 = 2.628, which is shown as
            ' 2.63A.
            app.Run(Sub() f.TextBoxTa1.Text = "0")
            Assert.Empty(app.Answer(Sub() f.ButtonTa2.PerformClick()))
            Assert.Equal("2.63|11.25|x6 68Ah", app.Get(Function() String.Join("|", f.TextBoxTa1.Text, f.TextBoxTa6.Text, f.LabelTa12.Text)))
            Assert.Equal({"9W × 12h = 108Wh/day", "108Wh/day ÷ 0.8補正 = 135Wh/day",
                "135Wh/day ÷ 12V = 11.25Ah", "11.25Ah ÷ 4.28Wh/㎡ = 2.63A"}, Steps(app))
            ' LabelTa12 follows the power, going from x6 68Ah to x6 1500Ah at 200W.
            app.Run(Sub()
                    f.TextBoxTa7.Text = "200"
                    f.ButtonTa2.PerformClick()
                End Sub)
            Assert.Equal("x6 1500Ah", app.Get(Function() f.LabelTa12.Text))
        End Using
    End Sub

    <Fact>
    Public Sub InputCheckRefusesWhatItCannotCalculate()
        ' Each case holds panel volts, battery volts and panel count, with the expected
        ' caption|text. Nothing means only that one box must appear, as for a count that is not a
        ' number.
        Dim cases = {
            ({"12", "24", "3"}, "ソーラーパネルの枚数|２４Ｖのバッテリーは、２の倍数です。"),
            ({"12", "48", "2"}, "ソーラーパネルの枚数|４８Ｖのバッテリーは、４の倍数です。"),
            ({"12", "36", "1"}, "バッテリー？？Ｖ|？？Ｖのバッテリーは、未対応です。"),
            ({"24", "12", "1"}, "未対応エラー|本ソフトはパネル２４Ｖ、バッテリー１２Ｖには未対応です。"),
            ({"24", "48", "3"}, "ソーラーパネルの枚数|４８Ｖのバッテリーは、２の倍数です。"),
            ({"24", "36", "2"}, "バッテリー？？Ｖ|？？Ｖのバッテリーは、未対応です。"),
            ({"36", "12", "1"}, "ソーラーパネル？？Ｖ|？？Ｖのソーラーパネルは、未対応です。"),
            ({"12", "24", "x"}, Nothing)}
        Using app As New PoECOApp()
            Dim f = app.Form
            app.Run(Sub() f.MenuItemTaKei.PerformClick())
            For Each c In cases
                Dim said = app.Answer(Sub()
                        f.TextBoxTa9.Text = c.Item1(0)
                        f.TextBoxTa5.Text = c.Item1(1)
                        f.TextBoxTa2.Text = c.Item1(2)
                        f.ButtonTa1.PerformClick()
                    End Sub, DialogResult.OK)
                If c.Item2 IsNot Nothing Then Assert.Equal(c.Item2, Assert.Single(said)) Else Assert.Single(said)
                ' TextBoxTa7 keeps the default 9 after every refused case, so a refused input
                ' writes no result.
                Assert.Equal("9", app.Get(Function() f.TextBoxTa7.Text))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ElectricityGivesCostAndCo2()
        Using app As New PoECOApp()
            Dim f = app.Form
            app.Run(Sub() f.MenuItemDen.PerformClick())
            Dim results = Function() app.Get(Function() String.Join("|", f.TextBoxDen3.Text, f.TextBoxDen4.Text,
                f.TextBoxDen5.Text, f.TextBoxDen6.Text, f.LabelDen14.Text))
            ' 100W × 5h = 500Wh a day; 0.5kWh × 27 = 13.5 a day and × 30 = 405; 0.5kWh × 0.5 =
            ' 0.25 a day and × 30 = 7.5.
            app.Run(Sub()
                    f.TextBoxDen1.Text = "100"
                    f.TextBoxDen2.Text = "5"
                    f.TextBoxDen7.Text = "27"
                    f.TextBoxDen8.Text = "0.5"
                    f.ButtonDen1.PerformClick()
                End Sub)
            Assert.Equal("13.5|405|0.25|7.5|x1日=500Wh  x30日=15kWh", results())
            ' Text that is not a number gives one box and leaves all five results as they were.
            Dim said = app.Answer(Sub()
                    f.TextBoxDen1.Text = "abc"
                    f.ButtonDen1.PerformClick()
                End Sub, DialogResult.OK)
            Assert.Single(said)
            Assert.Equal("13.5|405|0.25|7.5|x1日=500Wh  x30日=15kWh", results())
        End Using
    End Sub
End Class
