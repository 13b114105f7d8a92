Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks that each menu item selects its page and that MIList moves the list area or refuses on
''' some pages. It also checks that MIEnd closes the form only after Yes and that the form's shape
''' picks the layout. Each click and read runs on the UI thread through PoECOApp.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub MenusSelectTheirPages()
        Using app As New PoECOApp()
            Dim f = app.Form
            Dim pages = {Tuple.Create(f.MenuItemTyo, f.TPTyo), Tuple.Create(f.MenuItemSou, f.TPSou),
                Tuple.Create(f.MenuItemSet1, f.TPSet1), Tuple.Create(f.MenuItemTaKou, f.TPTaiKou),
                Tuple.Create(f.MenuItemTaKouSet, f.TPTaiKouSet), Tuple.Create(f.MenuItemTaKei, f.TPTaiKei),
                Tuple.Create(f.MenuItemTaKeiSet, f.TPTaiKeiSet), Tuple.Create(f.MenuItemFuu, f.TPFuu),
                Tuple.Create(f.MenuItemSui, f.TPSui), Tuple.Create(f.MenuItemDen, f.TPDen),
                Tuple.Create(f.MenuItemCla, f.TPCla)}
            ' The click and the read happen in one call, so the selected tab is seen right after
            ' the click.
            For Each page In pages
                Assert.Same(page.Item2, app.Get(Function()
                        page.Item1.PerformClick()
                        Return f.TabControlPoECO.SelectedTab
                    End Function))
            Next
            Dim said = app.Answer(Sub() f.MIVer.PerformClick(), DialogResult.OK)
            Assert.StartsWith("バージョン情報|ポエコ v1.1.0 cf1f1", Assert.Single(said))
        End Using
    End Sub

    <Fact>
    Public Sub ListTogglesTheAreaInTheFormsLayout()
        Using app As New PoECOApp()
            Dim f = app.Form
            ' Each call toggles, so two calls give the two positions.
            Dim list = Function() app.Get(Function()
                    f.MIList.PerformClick()
                    Return f.ListBoxTa1.Location
                End Function)
            app.Run(Sub() f.TabControlPoECO.SelectedIndex = 2)
            ' On page 2, the first toggle puts ListBoxTa1 at y 122 and the next at y 176.
            Assert.Equal(New Point(4, 122), list())
            Assert.Equal(New Point(4, 176), list())

            ' On a 500 × 300 form, the toggle on page 6 gives TextBoxDen11 316 × 158 at 2, 2.
            app.Run(Sub()
                    f.Size = New Size(500, 300)
                    f.TabControlPoECO.SelectedIndex = 6
                    f.MIList.PerformClick()
                End Sub)
            Assert.Equal(New Rectangle(2, 2, 316, 158), app.Get(Function() f.TextBoxDen11.Bounds))

            app.Run(Sub() f.TabControlPoECO.SelectedIndex = 3)
            ' Page 3 has no list area, so the toggle shows one box instead.
            Dim said = app.Answer(Sub() f.MIList.PerformClick(), DialogResult.OK)
            Assert.Equal("説明|このページでは使用できません", Assert.Single(said))
        End Using
    End Sub

    <Fact>
    Public Sub EndClosesTheFormOnlyAfterYes()
        Using app As New PoECOApp()
            Dim said = app.Answer(Sub() app.Form.MIEnd.PerformClick(), DialogResult.No)
            Assert.Equal("ポエコ|ポエコを終了します", Assert.Single(said))
            ' After No the form stays visible; after Yes it is disposed, so Dispose does not close
            ' it again.
            Assert.True(app.Get(Function() app.Form.Visible))
            app.Answer(Sub() app.Form.MIEnd.PerformClick(), DialogResult.Yes)
            Assert.True(app.Form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ShapeOfTheFormChoosesTheLayout()
        Using app As New PoECOApp()
            Dim f = app.Form
            Dim resized = Function(size As Size) app.Get(Function()
                    f.Size = size
                    Return f.ClientSize
                End Function)
            ' A wide size gives a 328 × 188 client area with the list at y 132; a tall size gives
            ' 248 × 270 with the list at y 176.
            Assert.Equal(New Size(328, 188), resized(New Size(500, 300)))
            Assert.Equal(New Point(4, 132), app.Get(Function() f.ListBoxTa1.Location))
            Assert.Equal(New Size(248, 270), resized(New Size(300, 500)))
            Assert.Equal(New Point(4, 176), app.Get(Function() f.ListBoxTa1.Location))
        End Using
    End Sub
End Class
