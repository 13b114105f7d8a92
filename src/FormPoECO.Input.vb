' Handles tab navigation, saving and restoring the form's input, and the calculations behind its
' buttons. On load, the form centres itself, points FullFileName at PoECO1.xml in the executable's
' directory and calls PoECOYomikomi. That method reads comma-separated text from the root's first
' three child elements and spreads it over SyoSet, radio buttons, text boxes and labels.
' PoECOHozon writes the same fields back in the same element positions and field order, so the two
' methods must change together. Both solar buttons run TaNyuChk first, which sets V12V24V48Fg for
' their arithmetic and explanation lines; the electricity button needs no check.
Imports System.Xml

Partial Public Class FormPoECO
    Inherits System.Windows.Forms.Form

#Region " ポエコの入力フォーム "

    ''' <summary>
    ''' Moves between tabs with the arrow keys; Up and Left share one branch and Down and Right the
    ''' other, so both key pairs behave the same.
    ''' </summary>
    Private Sub FormPoECO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '矢印キーでタブを切り替える
        '--------------------------------------------------------------------
        Select Case e.KeyCode
            ' Marking the key handled stops the arrow from also reaching the focused control, such
            ' as moving a caret or changing a radio button.
            Case Keys.Up, Keys.Left
                TabControlPoECO.SelectedIndex -= 1
                e.Handled = True

            Case Keys.Down, Keys.Right
                TabControlPoECO.SelectedIndex += 1
                e.Handled = True

            ' Enter and every other key fall through with Handled left False, so they keep their
            ' normal behaviour.
            Case Keys.Enter

            Case Else
        End Select
    End Sub

    '***************************************************************************
    '       概要  ：フォームの初期化
    '       引数  ：
    '       戻り値  ：
    '***************************************************************************
    Private Sub FormPoECO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画面の中央に配置する
        Me.Location = New Point( _
           (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2, _
           (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)

        ' フルパスは実行ファイルが存在するディレクトリを指定している
        Dim strFilePath As String
        ' Takes the directory of the assembly's first module file, so the settings file sits next
        ' to the executable and not in the current working directory.
        strFilePath = System.IO.Path.GetDirectoryName( _
           System.Reflection.Assembly.GetExecutingAssembly().GetModules()(0).FullyQualifiedName)
        FullFileName = System.IO.Path.Combine(strFilePath, "PoECO1.xml")  ' 設定格納ファイル名

        ' Runs after FullFileName is set, because PoECOYomikomi loads that path and may save
        ' defaults to it.
        PoECOYomikomi()     ' 入力エリア の復元
    End Sub

    '***************************************************************************
    '       概要  ：外部ファイル「PoECO1.xml」の読み込み
    '       引数  ：
    '       戻り値  ：
    '***************************************************************************
    Private Sub PoECOYomikomi()
        ' Slots 0 to 2 hold the text of the first, second and third child elements, in that order.
        Dim strInput(2) As String

        Dim objXmlDocument As New XmlDocument
        Try
            ' Elements are found by position, not by name. A missing file, malformed XML, or fewer
            ' than three children, which makes a NextSibling lookup null, all land in the Catch.
            objXmlDocument.Load(FullFileName)
            ' 設定
            strInput(0) = objXmlDocument.DocumentElement.FirstChild.InnerText
            ' 太陽計算
            strInput(1) = objXmlDocument.DocumentElement.FirstChild.NextSibling.InnerText
            ' 電気料二酸化炭素
            strInput(2) = objXmlDocument.DocumentElement.FirstChild.NextSibling.NextSibling.InnerText

        Catch ex As Exception
            ' Builds a default document with the same three-element layout, so the parsing below
            ' runs the same way whether or not the file was readable.
            Dim str As String
            str = "<?xml version='1.0' encoding='Shift_JIS'?><ポエコ>" & _
                "<設定>0,0,0,0</設定><太陽計算>2.63,1,12,4.28,80,12,11.25,x6 68Ah,9,12</太陽計算>" & _
                "<電気料二酸化炭素>9,12,2.38,71.28,0.037,1.1,22,0.339,x1日=108Wh x30日=3.24kWh</電気料二酸化炭素></ポエコ>"
            ' LoadXml replaces whatever Load may have partly read, so defaults never mix with file
            ' content.
            objXmlDocument.LoadXml(str)
            ' 設定
            strInput(0) = objXmlDocument.DocumentElement.FirstChild.InnerText
            ' 太陽計算
            strInput(1) = objXmlDocument.DocumentElement.FirstChild.NextSibling.InnerText
            ' 電気料二酸化炭素
            strInput(2) = objXmlDocument.DocumentElement.FirstChild.NextSibling.NextSibling.InnerText

            ' Writing the defaults back is best effort; if the save fails, the defaults are still
            ' used for this session and the failure is ignored.
            Try
                objXmlDocument.Save(FullFileName)
            Catch ex2 As Exception
            End Try
        End Try
        '---------------------------------------------------------------------
        '設定
        Dim words As String() = Split(strInput(0), ",")    ' カンマで切り分け
        ' Each field is converted with CType, so the text must be an integer; the defaults give
        ' four fields of 0.
        SyoSet(0) = CType(words(0), Integer)
        ' The first setting also picks the opening tab, so the restored index both selects a tab
        ' and chooses a radio button below.
        TabControlPoECO.SelectedIndex = SyoSet(0)

        SyoSet(1) = CType(words(1), Integer)
        SyoSet(2) = CType(words(2), Integer)
        SyoSet(3) = CType(words(3), Integer)
        ' Only the listed values check a specific button; any other value, including 0, checks the
        ' Case Else button. For example, 3 is not listed and checks RadioButtonSyoki1.
        Select Case SyoSet(0)
            Case 2  ' W 2
                RadioButtonSyoki2.Checked = True
            Case 4  ' W 3
                RadioButtonSyoki3.Checked = True
            Case 5  ' W 4
                RadioButtonSyoki4.Checked = True
            Case 6  ' W 5
                RadioButtonSyoki5.Checked = True
            Case 7  ' W 6
                RadioButtonSyoki6.Checked = True
            Case Else   ' W 1
                RadioButtonSyoki1.Checked = True
        End Select
        ' Only 3 and 6 have their own buttons; for example, a stored 0 checks RadioButtonSyoki11.
        Select Case SyoSet(1)
            Case 3  ' Y2
                RadioButtonSyoki12.Checked = True
            Case 6  ' Y4
                RadioButtonSyoki13.Checked = True
            Case Else   ' Y3
                RadioButtonSyoki11.Checked = True
        End Select
        ' The values skip 3 and 6, which fall to Case Else together with 0 and check
        ' RadioButtonSyoki21.
        Select Case SyoSet(2)
            Case 1  ' m4 2
                RadioButtonSyoki22.Checked = True
            Case 2  ' m5 3
                RadioButtonSyoki23.Checked = True
            Case 4  ' m8 4
                RadioButtonSyoki24.Checked = True
            Case 5  ' m9 5
                RadioButtonSyoki25.Checked = True
            Case 7  ' m12 7
                RadioButtonSyoki26.Checked = True
            Case 8  ' m1 8
                RadioButtonSyoki27.Checked = True
            Case Else ' m3 1
                RadioButtonSyoki21.Checked = True
        End Select
        ' Values 1 to 8 each map to one button; 0 and anything above 8 check RadioButtonSyoki31.
        Select Case SyoSet(3)
            Case 1  ' 13.8V 2
                RadioButtonSyoki32.Checked = True
            Case 2  ' 26.2V 3
                RadioButtonSyoki33.Checked = True
            Case 3  ' 25.2V 4
                RadioButtonSyoki34.Checked = True
            Case 4  ' 24.0V 5
                RadioButtonSyoki35.Checked = True
            Case 5  ' 22.7V 6
                RadioButtonSyoki36.Checked = True
            Case 6  ' 22.4V 7
                RadioButtonSyoki37.Checked = True
            Case 7  ' 22.2V 8
                RadioButtonSyoki38.Checked = True
            Case 8  ' 21.7V 9
                RadioButtonSyoki39.Checked = True
            Case Else ' 27.6V 1
                RadioButtonSyoki31.Checked = True
        End Select
        '-----------------------------------------------------------------------
        '太陽計算
        words = Split(strInput(1), ",")    ' カンマで切り分け
        ' The field order is not the control-number order: field 2 goes to TextBoxTa9, field 7 to
        ' a label, and fields 8 and 9 to TextBoxTa7 and TextBoxTa8. PoECOHozon must join them in
        ' exactly this order.
        TextBoxTa1.Text = words(0)
        TextBoxTa2.Text = words(1)
        TextBoxTa9.Text = words(2)
        TextBoxTa3.Text = words(3)
        TextBoxTa4.Text = words(4)
        TextBoxTa5.Text = words(5)
        TextBoxTa6.Text = words(6)
        LabelTa12.Text = words(7)
        TextBoxTa7.Text = words(8)
        TextBoxTa8.Text = words(9)
        '-----------------------------------------------------------------------
        '電気料二酸化炭素
        words = Split(strInput(2), ",")    ' カンマで切り分け
        ' Nine fields are expected; the last is display text for LabelDen14 that ButtonDen1_Click
        ' builds.
        TextBoxDen1.Text = words(0)
        TextBoxDen2.Text = words(1)
        TextBoxDen3.Text = words(2)
        TextBoxDen4.Text = words(3)
        TextBoxDen5.Text = words(4)
        TextBoxDen6.Text = words(5)
        TextBoxDen7.Text = words(6)
        TextBoxDen8.Text = words(7)
        LabelDen14.Text = words(8)
    End Sub

    '***************************************************************************
    '       概要  ：外部ファイル「PoECO1.xml」書き込み
    '       引数  ：
    '       戻り値  ：
    '***************************************************************************
    Private Sub PoECOHozon()
        ' Loads the existing file and replaces only the text of the first three children, so any
        ' other content in the document is kept.
        Dim objXmlDocument As New XmlDocument
        Try
            ' If the file is missing or unreadable, the Catch shows a message and nothing is
            ' written.
            objXmlDocument.Load(FullFileName)
            ' 設定
            Dim objXmlNode As XmlNode = objXmlDocument.DocumentElement.FirstChild
            ' Writes six SyoSet values, while PoECOYomikomi reads only the first four back into
            ' SyoSet.
            objXmlNode.InnerText = SyoSet(0) & "," & SyoSet(1) & "," & SyoSet(2) & "," & SyoSet(3) & "," & _
                SyoSet(4) & "," & SyoSet(5)
            ' 太陽計算
            objXmlNode = objXmlDocument.DocumentElement.FirstChild.NextSibling
            ' The text is joined with commas and split on commas when read, so a comma typed into
            ' any box would shift every later field on the next load.
            objXmlNode.InnerText = TextBoxTa1.Text & "," & _
                TextBoxTa2.Text & "," & _
                TextBoxTa9.Text & "," & _
                TextBoxTa3.Text & "," & _
                TextBoxTa4.Text & "," & _
                TextBoxTa5.Text & "," & _
                TextBoxTa6.Text & "," & _
                LabelTa12.Text & "," & _
                TextBoxTa7.Text & "," & _
                TextBoxTa8.Text
            ' 電気料二酸化炭素
            objXmlNode = objXmlDocument.DocumentElement.FirstChild.NextSibling.NextSibling
            objXmlNode.InnerText = TextBoxDen1.Text & "," & _
                TextBoxDen2.Text & "," & _
                TextBoxDen3.Text & "," & _
                TextBoxDen4.Text & "," & _
                TextBoxDen5.Text & "," & _
                TextBoxDen6.Text & "," & _
                TextBoxDen7.Text & "," & _
                TextBoxDen8.Text & "," & _
                LabelDen14.Text

            '----------------------------------------------------------------------------------------
            objXmlDocument.Save(FullFileName)
        Catch ex As Exception
            MsgBox("ポエコの保存(PoECO1.xml)に失敗しました", MsgBoxStyle.OkOnly, "ポエコ")
        End Try
    End Sub

    '***************************************************************************
    '       概要  ：設定数値のチェック
    '       引数  :
    '     戻り値    True= OK  False= No
    '***************************************************************************
    Function TaNyuChk() As Boolean
        ' Returns True only for a panel voltage (TextBoxTa9) and battery voltage (TextBoxTa5) pair
        ' this code supports. The values are compared as exact strings, so text such as "12.0" is
        ' rejected.
        Try
            ' Cleared first so that a flag from an earlier check cannot leak into this
            ' calculation; it is set only when the battery voltage is higher than the panel
            ' voltage.
            V12V24V48Fg = False
            Select Case TextBoxTa9.Text
                Case "12"
                    Select Case TextBoxTa5.Text
                        Case "12"
                        Case "24"
                            ' The panel count in TextBoxTa2 must divide by the voltage ratio; for
                            ' example, a 12 V panel and a 48 V battery with 6 panels gives 6 Mod 4
                            ' = 2 and is rejected.
                            If (CType(TextBoxTa2.Text, Double) Mod 2) <> 0 Then
                                MsgBox("２４Ｖのバッテリーは、２の倍数です。", MsgBoxStyle.OkOnly, "ソーラーパネルの枚数")
                                Return False
                            End If
                            V12V24V48Fg = True

                        Case "48"
                            If (CType(TextBoxTa2.Text, Double) Mod 4) <> 0 Then
                                MsgBox("４８Ｖのバッテリーは、４の倍数です。", MsgBoxStyle.OkOnly, "ソーラーパネルの枚数")
                                Return False
                            End If
                            V12V24V48Fg = True

                        Case Else
                            MsgBox("？？Ｖのバッテリーは、未対応です。", MsgBoxStyle.OkOnly, "バッテリー？？Ｖ")
                            Return False
                    End Select
                Case "24"
                    Select Case TextBoxTa5.Text
                        Case "12"
                            MsgBox("本ソフトはパネル２４Ｖ、バッテリー１２Ｖには未対応です。", MsgBoxStyle.OkOnly, "未対応エラー")
                            Return False
                        Case "24"
                        Case "48"
                            If (CType(TextBoxTa2.Text, Double) Mod 2) <> 0 Then
                                MsgBox("４８Ｖのバッテリーは、２の倍数です。", MsgBoxStyle.OkOnly, "ソーラーパネルの枚数")
                                Return False
                            End If
                            V12V24V48Fg = True

                        Case Else
                            MsgBox("？？Ｖのバッテリーは、未対応です。", MsgBoxStyle.OkOnly, "バッテリー？？Ｖ")
                            Return False
                    End Select

                ' Equal voltages (12/12 and 24/24) pass with the flag still False, and a 24 V
                ' panel with a 12 V battery is refused.
                Case Else
                    MsgBox("？？Ｖのソーラーパネルは、未対応です。", MsgBoxStyle.OkOnly, "ソーラーパネル？？Ｖ")
                    Return False
            End Select
            Return True
        Catch ex As Exception
            ' A TextBoxTa2 that is not a number fails inside CType and ends up here, which reports
            ' the failure and returns False.
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    '***************************************************************************
    '       概要  ：太陽熱
    '       引数  ：
    '       戻り値  ：
    '***************************************************************************
    Private Sub ButtonTa1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTa1.Click
        ' Works forward from per-panel current and panel count to a wattage, keeping each stage in
        ' DoubleX so the list below can show every step.
        Dim DoubleX(6) As Double
        Try
            ' Must run first: it validates the voltages and sets V12V24V48Fg, which the list
            ' output depends on.
            If TaNyuChk() = False Then Exit Sub
            DoubleX(0) = CType(TextBoxTa1.Text, Double) * CType(TextBoxTa2.Text, Double)
            ' The two Long values divide as Double, so a 48 V battery with 12 V panels divides the
            ' total current by 4.
            DoubleX(1) = DoubleX(0) / (CType(TextBoxTa5.Text, Long) / CType(TextBoxTa9.Text, Long))
            ' Each stage is rounded to two places before the next one uses it, so the numbers in
            ' the explanation list chain exactly from line to line.
            DoubleX(1) = Math.Round(DoubleX(1), 2)
            DoubleX(2) = DoubleX(1) * CType(TextBoxTa3.Text, Double)
            DoubleX(2) = Math.Round(DoubleX(2), 2)
            DoubleX(3) = CType(TextBoxTa4.Text, Double) / 100
            DoubleX(4) = DoubleX(2) * DoubleX(3)
            DoubleX(4) = Math.Round(DoubleX(4), 2)
            DoubleX(5) = DoubleX(4) * CType(TextBoxTa5.Text, Double)
            DoubleX(5) = Math.Round(DoubleX(5), 2)
            ' Dividing a Double by zero does not throw, so a zero in TextBoxTa8 gives an infinite
            ' result instead of reaching the Catch.
            DoubleX(6) = DoubleX(5) / CType(TextBoxTa8.Text, Double)
            DoubleX(6) = Math.Round(DoubleX(6), 2)
            '
            TextBoxTa7.Text = CType(DoubleX(6), String)
            TextBoxTa6.Text = CType(DoubleX(2), String)
            ' "x6 " and "Ah" are literal text, and the amount is rounded to a whole number with no
            ' group separator, as PoECOHozon saves it between commas: 11.26 × 6 = 67.56 gives
            ' "x6 68Ah".
            LabelTa12.Text = Format(DoubleX(2) * 6, "x6 ####Ah")
            ListBoxTa1.Items.Clear()
            ' The multiplication line is listed only for more than one panel.
            If 1.0 < CType(TextBoxTa2.Text, Double) Then
                ListBoxTa1.Items.Add(TextBoxTa1.Text & "A × " & TextBoxTa2.Text & "枚 = " & CType(DoubleX(0), String) & "A")
            End If
            ' The series line appears only when TaNyuChk found a battery voltage higher than the
            ' panel voltage.
            If V12V24V48Fg = True Then
                ListBoxTa1.Items.Add(CType(DoubleX(0), String) & "A ÷ （" & TextBoxTa5.Text & _
                    "V ÷ " & TextBoxTa9.Text & "V） = " & CType(DoubleX(1), String) & "A ←直列")
            End If
            ListBoxTa1.Items.Add(CType(DoubleX(1), String) & "A × " & TextBoxTa3.Text & "Wh/㎡ = " & CType(DoubleX(2), String) & "Ah")
            ListBoxTa1.Items.Add(CType(DoubleX(2), String) & "Ah × " & CType(DoubleX(3), String) & "補正 = " & CType(DoubleX(4), String) & "Ah")
            ListBoxTa1.Items.Add(CType(DoubleX(4), String) & "Ah × " & TextBoxTa5.Text & "V = " & CType(DoubleX(5), String) & "Wh/day")
            ListBoxTa1.Items.Add(CType(DoubleX(5), String) & "Wh/day ÷ " & TextBoxTa8.Text & "h = " & CType(DoubleX(6), String) & "W")
            ListBoxTa1.TopIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    '***************************************************************************
    '       概要  ：太陽光
    '       引数  ：
    '       戻り値  ：
    '***************************************************************************
    Private Sub ButtonTa2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTa2.Click
        ' Reverses ButtonTa1_Click: from the wattage and hours it works back to per-panel current.
        ' For example, 9 W for 12 h gives 108, then 135 at 80 %, then 11.25 at 12 V, then 11.25 /
        ' 4.28 = 2.63, and with 1 panel and equal voltages that gives 2.63.
        Dim DoubleX(6) As Double
        Try
            If TaNyuChk() = False Then Exit Sub
            DoubleX(0) = CType(TextBoxTa7.Text, Double) * CType(TextBoxTa8.Text, Double)
            DoubleX(1) = CType(TextBoxTa4.Text, Double) / 100
            ' A TextBoxTa4 value of 0 makes this an infinite value rather than an exception.
            DoubleX(2) = DoubleX(0) / DoubleX(1)
            DoubleX(2) = Math.Round(DoubleX(2), 2)
            DoubleX(3) = DoubleX(2) / CType(TextBoxTa5.Text, Double)
            DoubleX(3) = Math.Round(DoubleX(3), 2)
            DoubleX(4) = DoubleX(3) / CType(TextBoxTa3.Text, Double)
            DoubleX(4) = Math.Round(DoubleX(4), 2)
            ' Unlike the other stages, this quotient is not rounded, and only the product below
            ' is.
            DoubleX(5) = DoubleX(4) / CType(TextBoxTa2.Text, Double)
            ' Multiplies by the voltage ratio where ButtonTa1_Click divided by it, so the two
            ' buttons undo each other apart from rounding.
            DoubleX(6) = DoubleX(5) * (CType(TextBoxTa5.Text, Long) / CType(TextBoxTa9.Text, Long))
            DoubleX(6) = Math.Round(DoubleX(6), 2)
            '
            TextBoxTa1.Text = CType(DoubleX(6), String)
            TextBoxTa6.Text = CType(DoubleX(3), String)
            ' Builds the same saved form as in ButtonTa1_Click, from this method's amp-hour stage.
            LabelTa12.Text = Format(DoubleX(3) * 6, "x6 ####Ah")
            '
            ListBoxTa1.Items.Clear()
            ListBoxTa1.Items.Add(TextBoxTa7.Text & "W × " & TextBoxTa8.Text & "h = " & CType(DoubleX(0), String) & "Wh/day")
            ListBoxTa1.Items.Add(CType(DoubleX(0), String) & "Wh/day ÷ " & CType(DoubleX(1), String) & "補正 = " & CType(DoubleX(2), String) & "Wh/day")
            ListBoxTa1.Items.Add(CType(DoubleX(2), String) & "Wh/day ÷ " & TextBoxTa5.Text & "V = " & CType(DoubleX(3), String) & "Ah")
            ListBoxTa1.Items.Add(CType(DoubleX(3), String) & "Ah ÷ " & TextBoxTa3.Text & "Wh/㎡ = " & CType(DoubleX(4), String) & "A")
            If 1.0 < CType(TextBoxTa2.Text, Double) Then
                ListBoxTa1.Items.Add(CType(DoubleX(4), String) & "A ÷ " & TextBoxTa2.Text & "枚 = " & CType(DoubleX(5), String) & "A")
            End If

            If V12V24V48Fg = True Then
                ListBoxTa1.Items.Add(CType(DoubleX(5), String) & "A × （" & TextBoxTa5.Text & _
                    "V ÷ " & TextBoxTa9.Text & "V） = " & CType(DoubleX(6), String) & "A ←直列")
            End If

            ListBoxTa1.TopIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    '***************************************************************************
    '       概要  ：電気代
    '       引数  ：
    '       戻り値  ：
    '***************************************************************************
    Private Sub ButtonDen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDen1.Click
        ' All conversions happen before any text box is written, so if one input is not a number,
        ' the Catch runs and every output keeps its previous value.
        Dim DoubleX(5) As Double
        Try
            'Ｗ x 個数
            DoubleX(0) = CType(TextBoxDen1.Text, Double) * CType(TextBoxDen2.Text, Double)
            'Wh   xW/1000  1日
            DoubleX(1) = DoubleX(0) * (CType(TextBoxDen7.Text, Double) / 1000)
            '1日1ヶ月30日計算
            DoubleX(2) = DoubleX(1) * 30
            '二酸化炭素  W/1000 x 係数
            DoubleX(3) = (DoubleX(0) / 1000) * CType(TextBoxDen8.Text, Double)
            '1日1ヶ月30日計算
            DoubleX(4) = DoubleX(3) * 30

            ' Rounding is applied only for display; the monthly figures come from the unrounded
            ' daily ones. For example, 9 × 12 = 108 Wh, and 108 × 22 / 1000 gives 2.38 and 71.28;
            ' 0.108 × 0.339 gives 0.037 and 1.1.
            TextBoxDen3.Text = CType(Math.Round(DoubleX(1), 2), String)
            TextBoxDen4.Text = CType(Math.Round(DoubleX(2), 2), String)
            TextBoxDen5.Text = CType(Math.Round(DoubleX(3), 3), String)
            TextBoxDen6.Text = CType(Math.Round(DoubleX(4), 2), String)
            ' Builds the text that PoECOHozon saves as the ninth field. It is recomputed from
            ' DoubleX(0) rather than from the rounded boxes, giving "x1日=108Wh  x30日=3.24kWh" for
            ' 108 Wh.
            LabelDen14.Text = "x1日=" & CType(Math.Round(DoubleX(0), 2), String) & _
                "Wh  x30日=" & CType(Math.Round((DoubleX(0) * 30 / 1000), 2), String) & "kWh"

        Catch ex As Exception
            ' Shows the conversion error; the results from the previous calculation stay on
            ' screen.
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub
#End Region

End Class
