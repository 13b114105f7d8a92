' Switches the form's controls between two fixed layouts whenever the form is resized: a tall one
' when the form is narrower than it is high, and a wide one otherwise. TateYoko records the outer
' width in Disply and the chosen layout in DisplyFg. It then gives the client area, the tab
' control and each group of labels, text boxes, picture boxes, panels and buttons hard-coded
' bounds. Because it sets ClientSize itself, Resize can fire again, but each fixed client size
' keeps the form in the same branch, so the second pass repeats the same layout. A control whose
' size is set in only one branch keeps the last size it was given.
Partial Public Class FormPoECO
    Inherits System.Windows.Forms.Form

#Region "縦横変更"
    Public Sub TateYoko(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The handler is wired to Me.Resize, so sender is this form; the cast to FormPoECO would
        ' throw for any other sender.
        Dim f As FormPoECO = CType(sender, FormPoECO)
        ' Heights below 30 leave the layout, Disply and DisplyFg untouched, so a nearly collapsed
        ' window keeps its previous arrangement.
        If f.Height < 30 Then
            Exit Sub
        End If

        ' Form.Width is the outer width including borders, not the client width.
        Disply = f.Width

        ' Only a form strictly narrower than it is tall takes this branch: 240 by 320 comes here,
        ' while 320 by 240 or a square 300 by 300 goes to Else.
        If Disply < f.Height Then
            DisplyFg = True
            TabControlPoECO.Size = New Size(248, 270) '縦サイズ変更
            TPTaiKou.Size = New Size(240, 244)

            ' Setting ClientSize can raise Resize again; a 248 by 270 client area keeps the form
            ' taller than wide, so the re-entered call lands in this same branch.
            Me.ClientSize = New Size(248, 270)

            ' LabelTaKou is an 18-wide strip at x 218, just right of PictureBoxTaKou, which spans
            ' x 6 to 214.
            LabelTaKou.Location = New Point(218, 6)
            LabelTaKou.Size = New Size(18, 234)

            PictureBoxTaKou.Location = New Point(6, 2)
            PictureBoxTaKou.Size = New Size(208, 240)

            ' All four text boxes get identical bounds with a 2-pixel margin, so they overlap
            ' exactly.
            TextBoxTaKoSet1.Location = New Point(2, 4)
            TextBoxTaKoSet1.Size = New Size(236, 236)
            TextBoxTaKeSet1.Location = New Point(2, 4)
            TextBoxTaKeSet1.Size = New Size(236, 236)
            TextBoxSou.Location = New Point(2, 4)
            TextBoxSou.Size = New Size(236, 236)
            TextBoxTyo.Location = New Point(2, 4)
            TextBoxTyo.Size = New Size(236, 236)

            'Ta1
            LabelTa1.Location = New Point(4, 36)
            ' The Ta rows sit 32 pixels lower than in the wide layout (LabelTa1 at y 36 versus y
            ' 4), leaving the top row for ButtonTa1 and ButtonTa2.
            LabelTa2.Location = New Point(142, 38)
            LabelTa3.Location = New Point(4, 60)
            LabelTa4.Location = New Point(136, 62)
            LabelTa5.Location = New Point(220, 92)
            LabelTa6.Location = New Point(4, 130)
            LabelTa7.Location = New Point(96, 132)
            LabelTa8.Location = New Point(156, 132)
            LabelTa9.Location = New Point(4, 154)
            LabelTa10.Location = New Point(158, 156)
            LabelTa11.Location = New Point(220, 154)
            LabelTa12.Location = New Point(182, 120)
            LabelTa13.Location = New Point(224, 38)
            LabelTa15.Location = New Point(182, 64)
            LabelTa16.Location = New Point(76, 158)
            ' LabelTa17 becomes a wide 168 by 42 block between the upper rows and LabelTa6,
            ' instead of the narrow 80 by 82 right-hand column used in the wide layout.
            LabelTa17.Location = New Point(4, 84)
            LabelTa17.Size = New Size(168, 42)

            TextBoxTa1.Location = New Point(102, 34)
            TextBoxTa2.Location = New Point(172, 34)
            TextBoxTa3.Location = New Point(94, 58)
            TextBoxTa4.Location = New Point(174, 90)
            TextBoxTa5.Location = New Point(68, 128)
            TextBoxTa6.Location = New Point(114, 128)
            TextBoxTa7.Location = New Point(110, 152)
            TextBoxTa8.Location = New Point(188, 152)
            TextBoxTa9.Location = New Point(202, 36)

            ButtonTa1.Location = New Point(6, 4)
            ButtonTa2.Location = New Point(122, 4)
            ' ListBoxTa1 gets 67 pixels of height here versus 28 in the wide layout.
            ListBoxTa1.Location = New Point(4, 176)
            ListBoxTa1.Size = New Size(232, 67)

            'Fuu1
            PictureBoxFuu1.Location = New Point(4, 4)
            ' Fuu1, Sui1 and Cla1 share one split: a 92-high picture on top and the text box from
            ' y 98 down to y 240.
            PictureBoxFuu1.Size = New Size(232, 92)
            TextBoxFuu1.Location = New Point(4, 98)
            TextBoxFuu1.Size = New Size(232, 142)

            'Sui1
            PictureBoxSui1.Location = New Point(4, 4)
            PictureBoxSui1.Size = New Size(232, 92)
            TextBoxSui1.Location = New Point(4, 98)
            TextBoxSui1.Size = New Size(232, 142)

            'Cla1
            PictureBoxCla1.Location = New Point(4, 4)
            PictureBoxCla1.Size = New Size(232, 92)
            TextBoxCla1.Location = New Point(4, 98)
            TextBoxCla1.Size = New Size(232, 142)

            LabelDen1.Location = New Point(4, 34)
            LabelDen2.Location = New Point(86, 34)
            LabelDen3.Location = New Point(154, 34)
            LabelDen4.Location = New Point(52, 54)
            LabelDen5.Location = New Point(118, 54)
            LabelDen6.Location = New Point(216, 54)
            LabelDen7.Location = New Point(112, 80)
            LabelDen8.Location = New Point(216, 78)
            LabelDen9.Location = New Point(4, 122)
            LabelDen10.Location = New Point(76, 122)
            LabelDen11.Location = New Point(214, 122)
            LabelDen12.Location = New Point(112, 148)
            LabelDen13.Location = New Point(214, 146)
            ' LabelDen14 spans the full 232 width as one 16-high line ending at y 118, just above
            ' LabelDen9 at y 122.
            LabelDen14.Location = New Point(4, 102)
            LabelDen14.Size = New Size(232, 16)
            LabelDen15.Location = New Point(4, 76)

            TextBoxDen1.Location = New Point(4, 52)
            TextBoxDen2.Location = New Point(88, 52)
            TextBoxDen3.Location = New Point(152, 52)
            TextBoxDen4.Location = New Point(152, 76)
            TextBoxDen5.Location = New Point(152, 120)
            TextBoxDen6.Location = New Point(152, 144)
            TextBoxDen7.Location = New Point(60, 78)
            TextBoxDen8.Location = New Point(66, 144)
            ' TextBoxDen11 fills the bottom 74 pixels under the Den rows rather than a right-hand
            ' column.
            TextBoxDen11.Location = New Point(4, 168)
            TextBoxDen11.Size = New Size(232, 74)

            ' ButtonDen1 takes the top row, which is why the Den rows start 32 pixels lower than
            ' in the wide layout.
            ButtonDen1.Location = New Point(4, 4)

            LabelSyoki1.Location = New Point(4, 4)
            LabelSyoki2.Location = New Point(64, 4)
            LabelSyoki2.Size = New Size(172, 12)
            LabelSyoki3.Location = New Point(4, 30)
            ' LabelSyoki4 to LabelSyoki6 share one row at y 90, and the panels stack down the left
            ' edge at x 4.
            LabelSyoki4.Location = New Point(4, 90)
            LabelSyoki5.Location = New Point(88, 90)
            LabelSyoki6.Location = New Point(172, 90)
            PanelSyoki1.Location = New Point(4, 46)
            PanelSyoki2.Location = New Point(4, 106)
            PanelSyoki4.Location = New Point(4, 186)
            PanelSyoki3.Location = New Point(4, 128)
            PanelSyoki3.Size = New Size(232, 56)
            ' The four radio buttons form a two-by-two grid at x 4 and 102, y 20 and 38.
            RadioButtonSyoki24.Location = New Point(4, 20)
            RadioButtonSyoki25.Location = New Point(102, 20)
            RadioButtonSyoki26.Location = New Point(4, 38)
            RadioButtonSyoki27.Location = New Point(102, 38)

        Else
            ' Also reached when width equals height; DisplyFg False marks the wide layout.
            DisplyFg = False
            ' A 328 by 188 client area keeps the form wider than tall, so a re-raised Resize
            ' returns to this branch; unlike the tall branch, ClientSize is set before the tab
            ' control.
            Me.ClientSize = New Size(328, 188)
            TabControlPoECO.Size = New Size(328, 188)
            TPTaiKou.Size = New Size(320, 163)

            ' LabelTaKou moves to x 300 and shortens to 160, right of the 292-wide
            ' PictureBoxTaKou, which ends at x 296.
            LabelTaKou.Location = New Point(300, 2)
            LabelTaKou.Size = New Size(18, 160)

            PictureBoxTaKou.Location = New Point(4, 2)
            PictureBoxTaKou.Size = New Size(292, 158)

            TextBoxTaKoSet1.Location = New Point(2, 2)
            TextBoxTaKoSet1.Size = New Size(316, 160)
            TextBoxTaKeSet1.Location = New Point(2, 2)
            TextBoxTaKeSet1.Size = New Size(316, 160)
            TextBoxSou.Location = New Point(2, 2)
            TextBoxSou.Size = New Size(316, 160)
            TextBoxTyo.Location = New Point(2, 2)
            TextBoxTyo.Size = New Size(316, 160)

            'Ta1
            LabelTa1.Location = New Point(4, 4)
            LabelTa2.Location = New Point(142, 6)
            LabelTa3.Location = New Point(4, 28)
            LabelTa4.Location = New Point(136, 30)
            LabelTa5.Location = New Point(300, 26)
            LabelTa6.Location = New Point(4, 52)
            LabelTa7.Location = New Point(96, 54)
            LabelTa8.Location = New Point(156, 54)
            LabelTa9.Location = New Point(4, 76)
            LabelTa10.Location = New Point(158, 78)
            LabelTa11.Location = New Point(220, 76)
            LabelTa12.Location = New Point(182, 46)
            LabelTa13.Location = New Point(224, 6)
            LabelTa15.Location = New Point(182, 30)
            LabelTa16.Location = New Point(76, 80)
            ' LabelTa17 and TextBoxTa4 move into a right-hand column, which lets the other Ta rows
            ' pack upward from y 2.
            LabelTa17.Location = New Point(238, 46)
            LabelTa17.Size = New Size(80, 82)

            TextBoxTa1.Location = New Point(102, 2)
            TextBoxTa2.Location = New Point(172, 2)
            TextBoxTa3.Location = New Point(94, 26)
            TextBoxTa4.Location = New Point(252, 20)
            TextBoxTa5.Location = New Point(68, 50)
            TextBoxTa6.Location = New Point(114, 50)
            TextBoxTa7.Location = New Point(110, 74)
            TextBoxTa8.Location = New Point(188, 74)
            TextBoxTa9.Location = New Point(202, 4)

            ' The buttons drop below the rows to y 102, leaving ListBoxTa1 only the 28-pixel strip
            ' at the bottom.
            ButtonTa1.Location = New Point(6, 102)
            ButtonTa2.Location = New Point(122, 102)
            ListBoxTa1.Location = New Point(4, 132)
            ListBoxTa1.Size = New Size(312, 28)

            'Fuu1
            PictureBoxFuu1.Location = New Point(4, 2)
            ' Only the picture boxes' locations are set here, so they keep their current size, 232
            ' by 92 after a pass through the tall layout; each text box below is 312 by 64, ending
            ' at y 160.
            TextBoxFuu1.Location = New Point(4, 96)
            TextBoxFuu1.Size = New Size(312, 64)

            'Sui1
            PictureBoxSui1.Location = New Point(4, 2)
            TextBoxSui1.Location = New Point(4, 96)
            TextBoxSui1.Size = New Size(312, 64)

            'Cla1
            PictureBoxCla1.Location = New Point(4, 2)
            TextBoxCla1.Location = New Point(4, 96)
            TextBoxCla1.Size = New Size(312, 64)

            LabelDen1.Location = New Point(4, 2)
            LabelDen2.Location = New Point(86, 2)
            LabelDen3.Location = New Point(154, 2)
            LabelDen4.Location = New Point(52, 22)
            LabelDen5.Location = New Point(118, 22)
            LabelDen6.Location = New Point(216, 22)
            LabelDen7.Location = New Point(112, 48)
            LabelDen8.Location = New Point(216, 46)
            LabelDen9.Location = New Point(4, 74)
            LabelDen10.Location = New Point(76, 70)
            LabelDen11.Location = New Point(214, 70)
            LabelDen12.Location = New Point(112, 96)
            LabelDen13.Location = New Point(214, 94)

            ' LabelDen14 and TextBoxDen11 share an 80-wide right-hand column at x 238, running
            ' from y 4 down to y 160.
            LabelDen14.Location = New Point(238, 4)
            LabelDen14.Size = New Size(80, 58)
            LabelDen15.Location = New Point(4, 44)

            TextBoxDen1.Location = New Point(4, 20)
            TextBoxDen2.Location = New Point(88, 20)
            TextBoxDen3.Location = New Point(152, 20)
            TextBoxDen4.Location = New Point(152, 44)
            TextBoxDen5.Location = New Point(152, 68)
            TextBoxDen6.Location = New Point(152, 92)
            TextBoxDen7.Location = New Point(60, 44)
            TextBoxDen8.Location = New Point(66, 92)
            TextBoxDen11.Location = New Point(238, 66)
            TextBoxDen11.Size = New Size(80, 94)

            ' ButtonDen1 moves from the top row to y 126 under the Den rows.
            ButtonDen1.Location = New Point(14, 126)

            LabelSyoki1.Location = New Point(2, 2)
            LabelSyoki2.Location = New Point(2, 40)
            LabelSyoki2.Size = New Size(80, 24)
            LabelSyoki3.Location = New Point(2, 24)
            LabelSyoki4.Location = New Point(4, 108)
            LabelSyoki5.Location = New Point(4, 124)
            LabelSyoki6.Location = New Point(4, 140)
            ' PanelSyoki1, 2 and 4 sit at x 84, right of their labels, while PanelSyoki3 spans
            ' nearly the full width at y 66.
            PanelSyoki1.Location = New Point(84, 2)
            PanelSyoki2.Location = New Point(84, 44)
            PanelSyoki4.Location = New Point(84, 106)
            PanelSyoki3.Location = New Point(2, 66)
            PanelSyoki3.Size = New Size(314, 38)
            ' RadioButtonSyoki24 sits alone on the first row at x 226, and the other three share a
            ' second row at y 20.
            RadioButtonSyoki24.Location = New Point(226, 2)

            RadioButtonSyoki25.Location = New Point(4, 20)
            RadioButtonSyoki26.Location = New Point(136, 20)
            RadioButtonSyoki27.Location = New Point(226, 20)
        End If
    End Sub

#End Region

End Class
