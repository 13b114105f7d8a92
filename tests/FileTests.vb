Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks that PoECO1.xml sets the start page and the input boxes, and that reading and saving
''' happen only after Yes in their confirm boxes. It also checks that a saved file is read back at
''' the next start. Two tests close the first PoECOApp and start a second one from SavedXml, which
''' is how a saved value reaches a fresh form.
''' </summary>
Public Class FileTests
    <Fact>
    Public Sub ReadBringsBackTheInputsOnlyAfterYes()
        ' With the first 設定 value 2, the form opens on TPTaiKei rather than TPTaiKou.
        Using app As New PoECOApp("<?xml version='1.0' encoding='Shift_JIS'?><ポエコ><設定>2,0,0,0</設定>" &
                "<太陽計算>3.1,2,24,4.5,75,48,0,x6,20,5</太陽計算><電気料二酸化炭素>100,5,0,0,0,0,27,0.5,x</電気料二酸化炭素></ポエコ>")
            Dim f = app.Form
            Assert.Same(f.TPTaiKei, app.Get(Function() f.TabControlPoECO.SelectedTab))
            ' Typed before reading, so the No answer can be seen to leave it.
            app.Run(Sub() f.TextBoxTa1.Text = "9")
            Dim said = app.Answer(Sub() f.MIPoEYom.PerformClick(), DialogResult.No)
            Assert.Equal("ポエコ|PoECO1.xmlを読込みます", Assert.Single(said))
            Assert.Equal("9", app.Get(Function() f.TextBoxTa1.Text))
            app.Answer(Sub() f.MIPoEYom.PerformClick(), DialogResult.Yes)
            ' 太陽計算 fields land in TextBoxTa1, Ta2, Ta9, Ta3, Ta4, Ta5, Ta6, LabelTa12, Ta7 and
            ' Ta8, in that order.
            Assert.Equal("3.1|2|24|4.5|75|48|0|x6|20|5", app.Get(Function() String.Join("|", f.TextBoxTa1.Text,
                f.TextBoxTa2.Text, f.TextBoxTa9.Text, f.TextBoxTa3.Text, f.TextBoxTa4.Text, f.TextBoxTa5.Text,
                f.TextBoxTa6.Text, f.LabelTa12.Text, f.TextBoxTa7.Text, f.TextBoxTa8.Text)))
            ' 電気料二酸化炭素 fields 1, 2, 7, 8 and 9 land in TextBoxDen1, Den2, Den7, Den8 and
            ' LabelDen14.
            Assert.Equal("100|5|27|0.5|x", app.Get(Function() String.Join("|", f.TextBoxDen1.Text,
                f.TextBoxDen2.Text, f.TextBoxDen7.Text, f.TextBoxDen8.Text, f.LabelDen14.Text)))
        End Using
    End Sub

    <Fact>
    Public Sub SaveKeepsTheInputsForTheNextStartOnlyAfterYes()
        Using app As New PoECOApp()
            Dim f = app.Form
            app.Run(Sub()
                    f.TextBoxTa8.Text = "7"
                    f.TextBoxDen7.Text = "31"
                    f.MenuItemTaKei.PerformClick()
                    f.TextBoxTa1.Text = "40"
                    f.ButtonTa1.PerformClick()
                End Sub)
            ' The file is read before No, so No can be shown to leave it unchanged.
            Dim before As String = PoECOApp.SavedXml()
            Dim said = app.Answer(Sub() f.MIPoEHoz.PerformClick(), DialogResult.No)
            Assert.Equal("ポエコ|PoECO1.xmlを保存します", Assert.Single(said))
            Assert.Equal(before, PoECOApp.SavedXml())
            Assert.Single(app.Answer(Sub() f.MIPoEHoz.PerformClick(), DialogResult.Yes))
        End Using
        ' 40 × 4.28 × 0.8 = 136.96Ah, × 12V = 1643.52Wh, ÷ 7h = 234.79W, so the hours in
        ' TextBoxTa8 fed the result that was saved.
        Using app As New PoECOApp(PoECOApp.SavedXml())
            Assert.Equal("7", app.Get(Function() app.Form.TextBoxTa8.Text))
            Assert.Equal("x6 1027Ah|234.79", app.Get(Function() app.Form.LabelTa12.Text & "|" & app.Form.TextBoxTa7.Text))
            Assert.Equal("31", app.Get(Function() app.Form.TextBoxDen7.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SaveIntoAFileWithoutItsSectionsFails()
        Using app As New PoECOApp()
            ' With only a root element, the second box after Yes reports the failure and is
            ' answered OK.
            File.WriteAllText(PoECOApp.XmlPath, "<ポエコ/>")
            Dim said = app.Answer(Sub() app.Form.MIPoEHoz.PerformClick(), DialogResult.Yes, DialogResult.OK)
            Assert.Equal("ポエコ|ポエコの保存(PoECO1.xml)に失敗しました", said(1))
        End Using
    End Sub

    <Fact>
    Public Sub ChosenStartPageOpensOnTheNextStart()
        Using app As New PoECOApp()
            Dim f = app.Form
            app.Run(Sub()
                    ' Page 8 holds RadioButtonSyoki5; choosing it and saving makes TPDen the start
                    ' page.
                    f.TabControlPoECO.SelectedIndex = 8
                    f.RadioButtonSyoki5.Focus()
                    f.RadioButtonSyoki5.PerformClick()
                End Sub)
            app.Answer(Sub() f.MIPoEHoz.PerformClick(), DialogResult.Yes)
        End Using
        Using app As New PoECOApp(PoECOApp.SavedXml())
            Assert.Same(app.Form.TPDen, app.Get(Function() app.Form.TabControlPoECO.SelectedTab))
            Assert.True(app.Get(Function() app.Form.RadioButtonSyoki5.Checked))
        End Using
    End Sub
End Class
