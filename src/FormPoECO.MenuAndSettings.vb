' Routes the form's menu clicks and settings radio-button focus events, and picks each action by
' the sender's caption text rather than by which control raised the event. Menu items can switch
' TabControlPoECO to a page or toggle the layout of the current page's main list or text box.
' Other menu items ask for confirmation before calling PoECOYomikomi, PoECOHozon or Me.Close, or
' show a fixed message box. The radio buttons write numeric codes into slots 0 to 3 of SyoSet.
' Because the captions are the keys, any caption changed in the designer must also be changed
' here, or that control silently stops working.
Imports System.Runtime.InteropServices

Partial Public Class FormPoECO
    Inherits System.Windows.Forms.Form

    '
    Private Sub MenuItem_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles _
            MenuItemTaKou.Click, MenuItemTaKei.Click, _
            MenuItemSet1.Click, _
            MenuItemTaKeiSet.Click, MenuItemTaKouSet.Click, _
            MenuItemDen.Click, MenuItemFuu.Click, _
            MenuItemSui.Click, MenuItemCla.Click, _
            MenuItemSou.Click, MenuItemTyo.Click, _
            MIVer.Click, _
            MIPoEYom.Click, MIPoEHoz.Click, MIEnd.Click, MIList.Click

        ' The CType assumes every handled sender is a MenuItem. There is no outer Case Else, so a
        ' caption that matches no Case is ignored without any message.
        Select Case CType(sender, System.Windows.Forms.MenuItem).Text
            ' Indices 0 to 10 follow the page order of TabControlPoECO. The リスト branch below tests
            ' these same indices, and SyoSet(0) stores the matching values. Reordering the tabs
            ' therefore means changing all three places.
            Case "太陽・構成"
                Me.TabControlPoECO.SelectedIndex = 0
            Case "太陽・構成・説明"
                Me.TabControlPoECO.SelectedIndex = 1
            Case "太陽・計算"
                Me.TabControlPoECO.SelectedIndex = 2
            Case "太陽・計算・説明"
                Me.TabControlPoECO.SelectedIndex = 3
            Case "風力発電"
                Me.TabControlPoECO.SelectedIndex = 4
            Case "水力発電"
                Me.TabControlPoECO.SelectedIndex = 5
            Case "電気料・Ｃｏ２"
                Me.TabControlPoECO.SelectedIndex = 6
            Case "クランプ"
                Me.TabControlPoECO.SelectedIndex = 7
            Case "設定"
                Me.TabControlPoECO.SelectedIndex = 8
            Case "操作と注意事項"
                Me.TabControlPoECO.SelectedIndex = 9
            Case "著作権"
                Me.TabControlPoECO.SelectedIndex = 10
            ' Toggles the active page's control between a collapsed and an expanded layout.
            ' DisplyFg chooses which coordinate set to use: the 232-wide one or the 312-wide one.
            ' The toggle state is not stored; it is read back from Location.Y. Each threshold must
            ' therefore equal that control's collapsed Y value, or the toggle sticks in one state.
            Case "リスト"
                If DisplyFg Then
                    Select Case Me.TabControlPoECO.SelectedIndex
                        Case 2
                            ' Example: the list box sits at Y=176 with height 67. The click moves
                            ' it to Y=122 with height 119, growing it upward, while its bottom
                            ' edge stays near 241. On the next click Y=122 is below 176, so it
                            ' returns to the collapsed layout.
                            If Me.ListBoxTa1.Location.Y >= 176 Then
                                Me.ListBoxTa1.Location = New System.Drawing.Point(4, 122)
                                Me.ListBoxTa1.Size = New System.Drawing.Size(232, 119)
                            Else
                                Me.ListBoxTa1.Location = New System.Drawing.Point(4, 176)
                                Me.ListBoxTa1.Size = New System.Drawing.Size(232, 67)
                            End If
                        Case 4
                            ' Tabs 4, 5 and 7 use identical geometry. The expanded box fills the
                            ' page from Y=4 with height 236. The collapsed box starts at Y=98 with
                            ' height 142, so both end at Y=240.
                            If Me.TextBoxFuu1.Location.Y >= 98 Then
                                Me.TextBoxFuu1.Location = New System.Drawing.Point(4, 4)
                                Me.TextBoxFuu1.Size = New System.Drawing.Size(232, 236)
                            Else
                                Me.TextBoxFuu1.Location = New System.Drawing.Point(4, 98)
                                Me.TextBoxFuu1.Size = New System.Drawing.Size(232, 142)
                            End If
                        Case 5
                            If Me.TextBoxSui1.Location.Y >= 98 Then
                                Me.TextBoxSui1.Location = New System.Drawing.Point(4, 4)
                                Me.TextBoxSui1.Size = New System.Drawing.Size(232, 236)
                            Else
                                Me.TextBoxSui1.Location = New System.Drawing.Point(4, 98)
                                Me.TextBoxSui1.Size = New System.Drawing.Size(232, 142)
                            End If
                        Case 6
                            ' TabControlPoECO page 6 collapses to a shorter strip (Y=168, height
                            ' 74) than the other pages do. The threshold is therefore 168 rather
                            ' than 98.
                            If Me.TextBoxDen11.Location.Y >= 168 Then
                                Me.TextBoxDen11.Location = New System.Drawing.Point(4, 4)
                                Me.TextBoxDen11.Size = New System.Drawing.Size(232, 238)
                            Else
                                Me.TextBoxDen11.Location = New System.Drawing.Point(4, 168)
                                Me.TextBoxDen11.Size = New System.Drawing.Size(232, 74)
                            End If
                        Case 7
                            If Me.TextBoxCla1.Location.Y >= 98 Then
                                Me.TextBoxCla1.Location = New System.Drawing.Point(4, 4)
                                Me.TextBoxCla1.Size = New System.Drawing.Size(232, 236)
                            Else
                                Me.TextBoxCla1.Location = New System.Drawing.Point(4, 98)
                                Me.TextBoxCla1.Size = New System.Drawing.Size(232, 142)
                            End If
                        ' Only pages 2, 4, 5, 6 and 7 have a toggleable control. On any other page
                        ' a notice appears and no layout changes.
                        Case Else
                            MsgBox("このページでは使用できません", _
                                MsgBoxStyle.OKOnly, "説明")
                    End Select
                Else
                    Select Case Me.TabControlPoECO.SelectedIndex
                        Case 2
                            ' In the 312-wide set, the list box collapses to a height of only 28
                            ' at Y=132. The expanded layout starts at Y=66, so both layouts end
                            ' near Y=160.
                            If Me.ListBoxTa1.Location.Y >= 132 Then
                                Me.ListBoxTa1.Location = New System.Drawing.Point(4, 66)
                                Me.ListBoxTa1.Size = New System.Drawing.Size(312, 93)
                            Else
                                Me.ListBoxTa1.Location = New System.Drawing.Point(4, 132)
                                Me.ListBoxTa1.Size = New System.Drawing.Size(312, 28)
                            End If
                        Case 4
                            If Me.TextBoxFuu1.Location.Y >= 96 Then
                                Me.TextBoxFuu1.Location = New System.Drawing.Point(4, 2)
                                Me.TextBoxFuu1.Size = New System.Drawing.Size(312, 158)
                            Else
                                Me.TextBoxFuu1.Location = New System.Drawing.Point(4, 96)
                                Me.TextBoxFuu1.Size = New System.Drawing.Size(312, 64)
                            End If
                        Case 5
                            If Me.TextBoxSui1.Location.Y >= 96 Then
                                Me.TextBoxSui1.Location = New System.Drawing.Point(4, 2)
                                Me.TextBoxSui1.Size = New System.Drawing.Size(312, 158)
                            Else
                                Me.TextBoxSui1.Location = New System.Drawing.Point(4, 96)
                                Me.TextBoxSui1.Size = New System.Drawing.Size(312, 64)
                            End If
                        Case 6
                            ' This layout also moves TextBoxDen11 sideways. Collapsed, it is a
                            ' narrow 80x94 box at X=238, Y=66. Expanded, it is a 316x158 box from
                            ' (2,2). The threshold of 66 equals the collapsed Y, so any Y of 66 or
                            ' more counts as collapsed.
                            If Me.TextBoxDen11.Location.Y >= 66 Then
                                Me.TextBoxDen11.Location = New System.Drawing.Point(2, 2)
                                Me.TextBoxDen11.Size = New System.Drawing.Size(316, 158)
                            Else
                                Me.TextBoxDen11.Location = New System.Drawing.Point(238, 66)
                                Me.TextBoxDen11.Size = New System.Drawing.Size(80, 94)
                            End If
                        Case 7
                            If Me.TextBoxCla1.Location.Y >= 96 Then
                                Me.TextBoxCla1.Location = New System.Drawing.Point(4, 2)
                                Me.TextBoxCla1.Size = New System.Drawing.Size(312, 158)
                            Else
                                Me.TextBoxCla1.Location = New System.Drawing.Point(4, 96)
                                Me.TextBoxCla1.Size = New System.Drawing.Size(312, 64)
                            End If
                        Case Else
                            MsgBox("このページでは使用できません", _
                            MsgBoxStyle.OKOnly, "説明")
                    End Select
                End If

            Case "ポエコの読込(PoECO1.xml)"
                ' Each confirmation Case declares its own ResultMsgBox. This compiles because each
                ' Case body is a separate block scope.
                Dim ResultMsgBox As MsgBoxResult

                ResultMsgBox = MsgBox("PoECO1.xmlを読込みます", _
                            MsgBoxStyle.YesNo, "ポエコ")

                ' Only a Yes answer loads the file. On No, no state changes.
                If ResultMsgBox = MsgBoxResult.Yes Then
                    PoECOYomikomi()
                End If
            Case "ポエコの保存(PoECO1.xml)"

                Dim ResultMsgBox As MsgBoxResult

                ResultMsgBox = MsgBox("PoECO1.xmlを保存します", _
                            MsgBoxStyle.YesNo, "ポエコ")

                ' Saving happens only after a Yes answer, the same way loading does above.
                If ResultMsgBox = MsgBoxResult.Yes Then
                    PoECOHozon()
                End If

            Case "終了"
                Dim ResultMsgBox As MsgBoxResult

                ResultMsgBox = MsgBox("ポエコを終了します", _
                            MsgBoxStyle.YesNo, "ポエコ")

                If ResultMsgBox = MsgBoxResult.Yes Then
                    ' Closing through Me.Close runs the form's normal closing sequence instead of
                    ' ending the process directly.
                    Me.Close()
                End If

            Case "バージョン情報"
                ' The text is fixed and assembled with CrLf line breaks. No runtime values are
                ' read.
                MsgBox( _
                    "ポエコ v1.1.0 cf1f1" & ControlChars.CrLf & _
                    "作成 2009年04月06日" & ControlChars.CrLf & _
                    ".NET Compact Framework 1.*版" & ControlChars.CrLf & _
                    ".NET Framework 1.*版" _
                                            , _
                            MsgBoxStyle.OKOnly, "バージョン情報")
        End Select

    End Sub
    '
    Private Sub RadioButtonSyoki_GotFocus( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles _
        RadioButtonSyoki1.GotFocus, RadioButtonSyoki2.GotFocus, _
        RadioButtonSyoki3.GotFocus, RadioButtonSyoki4.GotFocus, _
        RadioButtonSyoki5.GotFocus, RadioButtonSyoki6.GotFocus, _
        RadioButtonSyoki12.GotFocus, RadioButtonSyoki13.GotFocus, _
        RadioButtonSyoki11.GotFocus, RadioButtonSyoki22.GotFocus, _
        RadioButtonSyoki23.GotFocus, RadioButtonSyoki21.GotFocus, _
        RadioButtonSyoki24.GotFocus, RadioButtonSyoki26.GotFocus, _
        RadioButtonSyoki25.GotFocus, RadioButtonSyoki27.GotFocus, _
        RadioButtonSyoki32.GotFocus, RadioButtonSyoki33.GotFocus, _
        RadioButtonSyoki31.GotFocus, RadioButtonSyoki35.GotFocus, _
        RadioButtonSyoki36.GotFocus, RadioButtonSyoki38.GotFocus, _
        RadioButtonSyoki39.GotFocus, RadioButtonSyoki37.GotFocus, _
        RadioButtonSyoki34.GotFocus

        ' The values are recorded when a radio button gains focus, not when its Checked state
        ' changes. SyoSet must have at least four slots, and each group of captions below writes
        ' exactly one slot. The CType assumes every sender is a RadioButton.
        Select Case CType(sender, System.Windows.Forms.RadioButton).Text
            Case "太陽・構成"
                ' Slot 0 stores the TabControlPoECO index of the page with the same caption in
                ' MenuItem_Click, for example 4 for 風力発電. Only six of the eleven pages can be
                ' chosen.
                Me.SyoSet(0) = 0
            Case "太陽・計算"
                Me.SyoSet(0) = 2
            Case "風力発電"
                Me.SyoSet(0) = 4
            Case "水力発電"
                Me.SyoSet(0) = 5
            Case "電気料・Ｃｏ２"
                Me.SyoSet(0) = 6
            Case "クランプ"
                Me.SyoSet(0) = 7

            ' Slots 1 to 3 share one numbering scheme, and slot 3 uses the full range 0 to 8. For
            ' example, かな記号 stores 3 in slot 1, and かな記 stores 3 in slot 3. Slot 1 only ever takes
            ' 0, 3 or 6.
            Case "数なし"
                Me.SyoSet(1) = 0
            Case "かな記号"
                Me.SyoSet(1) = 3
            Case "ローマ字記号"
                Me.SyoSet(1) = 6

            ' Slot 2 takes every code from 0 to 8 except 3 and 6, which are exactly the two
            ' non-zero codes that slot 1 uses.
            Case "日なし"
                Me.SyoSet(2) = 0
            Case "かな変換"
                Me.SyoSet(2) = 1
            Case "かな無変換"
                Me.SyoSet(2) = 2
            Case "ローマ字変換"
                Me.SyoSet(2) = 4
            Case "ローマ字無変換"
                Me.SyoSet(2) = 5
            Case "手書き検索"
                Me.SyoSet(2) = 7
            Case "手書き入力"
                Me.SyoSet(2) = 8

            ' Focusing the button captioned ローマ記 sets SyoSet(3) to 6. Any caption not listed
            ' anywhere in this Select leaves every slot unchanged.
            Case "終なし"
                Me.SyoSet(3) = 0
            Case "かな変"
                Me.SyoSet(3) = 1
            Case "かな無変"
                Me.SyoSet(3) = 2
            Case "かな記"
                Me.SyoSet(3) = 3
            Case "ローマ変"
                Me.SyoSet(3) = 4
            Case "ローマ無変"
                Me.SyoSet(3) = 5
            Case "ローマ記"
                Me.SyoSet(3) = 6
            Case "手書検索"
                Me.SyoSet(3) = 7
            Case "手書入力"
                Me.SyoSet(3) = 8

        End Select

    End Sub

End Class
