Imports Xunit

''' <summary>
''' Starts with no PoECO1.xml and checks the defaults shown. The file is read after the form closes,
''' when it holds those defaults, including settings 0,0,0,0 with TPTaiKou opened.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FirstStartWritesAndShowsTheDefaults()
        Using app As New PoECOApp()
            Assert.Equal("2.63", app.Get(Function() app.Form.TextBoxTa1.Text))
            Assert.Equal("9", app.Get(Function() app.Form.TextBoxDen1.Text))
            Assert.Same(app.Form.TPTaiKou, app.Get(Function() app.Form.TabControlPoECO.SelectedTab))
            Assert.True(app.Get(Function() app.Form.RadioButtonSyoki1.Checked))
        End Using
        Dim xml As String = PoECOApp.SavedXml()
        Assert.Contains("<設定>0,0,0,0</設定>", xml)
        Assert.Contains("<太陽計算>2.63,1,12,4.28,80,12,11.25,x6 68Ah,9,12</太陽計算>", xml)
    End Sub
End Class
