Partial Class FormPoECO
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormPoECO))
        Me.MainMenu = New System.Windows.Forms.MainMenu()
        Me.MIFile = New System.Windows.Forms.MenuItem()
        Me.MIPoEYom = New System.Windows.Forms.MenuItem()
        Me.MIPoEHoz = New System.Windows.Forms.MenuItem()
        Me.MI1 = New System.Windows.Forms.MenuItem()
        Me.MIEnd = New System.Windows.Forms.MenuItem()
        Me.MenuItemIdo = New System.Windows.Forms.MenuItem()
        Me.MenuItemTaKou = New System.Windows.Forms.MenuItem()
        Me.MenuItemTaKouSet = New System.Windows.Forms.MenuItem()
        Me.MenuItemTaKei = New System.Windows.Forms.MenuItem()
        Me.MenuItemTaKeiSet = New System.Windows.Forms.MenuItem()
        Me.MI11 = New System.Windows.Forms.MenuItem()
        Me.MenuItemFuu = New System.Windows.Forms.MenuItem()
        Me.MenuItemSui = New System.Windows.Forms.MenuItem()
        Me.MI12 = New System.Windows.Forms.MenuItem()
        Me.MenuItemDen = New System.Windows.Forms.MenuItem()
        Me.MI13 = New System.Windows.Forms.MenuItem()
        Me.MenuItemCla = New System.Windows.Forms.MenuItem()
        Me.MIList = New System.Windows.Forms.MenuItem()
        Me.MenuItemSet1 = New System.Windows.Forms.MenuItem()
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem()
        Me.MenuItemSou = New System.Windows.Forms.MenuItem()
        Me.MI41 = New System.Windows.Forms.MenuItem()
        Me.MenuItemTyo = New System.Windows.Forms.MenuItem()
        Me.MI42 = New System.Windows.Forms.MenuItem()
        Me.MIVer = New System.Windows.Forms.MenuItem()
        Me.TabControlPoECO = New System.Windows.Forms.TabControl()
        Me.TPTaiKou = New System.Windows.Forms.TabPage()
        Me.LabelTaKou = New System.Windows.Forms.Label()
        Me.PictureBoxTaKou = New System.Windows.Forms.PictureBox()
        Me.TPTaiKouSet = New System.Windows.Forms.TabPage()
        Me.TextBoxTaKoSet1 = New System.Windows.Forms.TextBox()
        Me.TPTaiKei = New System.Windows.Forms.TabPage()
        Me.ListBoxTa1 = New System.Windows.Forms.ListBox()
        Me.LabelTa16 = New System.Windows.Forms.Label()
        Me.LabelTa15 = New System.Windows.Forms.Label()
        Me.TextBoxTa4 = New System.Windows.Forms.TextBox()
        Me.LabelTa4 = New System.Windows.Forms.Label()
        Me.LabelTa13 = New System.Windows.Forms.Label()
        Me.TextBoxTa9 = New System.Windows.Forms.TextBox()
        Me.LabelTa12 = New System.Windows.Forms.Label()
        Me.ButtonTa2 = New System.Windows.Forms.Button()
        Me.LabelTa8 = New System.Windows.Forms.Label()
        Me.TextBoxTa6 = New System.Windows.Forms.TextBox()
        Me.LabelTa7 = New System.Windows.Forms.Label()
        Me.TextBoxTa5 = New System.Windows.Forms.TextBox()
        Me.LabelTa6 = New System.Windows.Forms.Label()
        Me.LabelTa5 = New System.Windows.Forms.Label()
        Me.LabelTa17 = New System.Windows.Forms.Label()
        Me.TextBoxTa8 = New System.Windows.Forms.TextBox()
        Me.TextBoxTa7 = New System.Windows.Forms.TextBox()
        Me.TextBoxTa3 = New System.Windows.Forms.TextBox()
        Me.LabelTa11 = New System.Windows.Forms.Label()
        Me.TextBoxTa2 = New System.Windows.Forms.TextBox()
        Me.LabelTa10 = New System.Windows.Forms.Label()
        Me.LabelTa3 = New System.Windows.Forms.Label()
        Me.ButtonTa1 = New System.Windows.Forms.Button()
        Me.LabelTa2 = New System.Windows.Forms.Label()
        Me.LabelTa9 = New System.Windows.Forms.Label()
        Me.LabelTa1 = New System.Windows.Forms.Label()
        Me.TextBoxTa1 = New System.Windows.Forms.TextBox()
        Me.TPTaiKeiSet = New System.Windows.Forms.TabPage()
        Me.TextBoxTaKeSet1 = New System.Windows.Forms.TextBox()
        Me.TPFuu = New System.Windows.Forms.TabPage()
        Me.TextBoxFuu1 = New System.Windows.Forms.TextBox()
        Me.PictureBoxFuu1 = New System.Windows.Forms.PictureBox()
        Me.TPSui = New System.Windows.Forms.TabPage()
        Me.TextBoxSui1 = New System.Windows.Forms.TextBox()
        Me.PictureBoxSui1 = New System.Windows.Forms.PictureBox()
        Me.TPDen = New System.Windows.Forms.TabPage()
        Me.TextBoxDen11 = New System.Windows.Forms.TextBox()
        Me.TextBoxDen7 = New System.Windows.Forms.TextBox()
        Me.LabelDen15 = New System.Windows.Forms.Label()
        Me.LabelDen11 = New System.Windows.Forms.Label()
        Me.TextBoxDen6 = New System.Windows.Forms.TextBox()
        Me.LabelDen8 = New System.Windows.Forms.Label()
        Me.TextBoxDen4 = New System.Windows.Forms.TextBox()
        Me.TextBoxDen5 = New System.Windows.Forms.TextBox()
        Me.LabelDen6 = New System.Windows.Forms.Label()
        Me.LabelDen3 = New System.Windows.Forms.Label()
        Me.LabelDen2 = New System.Windows.Forms.Label()
        Me.LabelDen5 = New System.Windows.Forms.Label()
        Me.LabelDen4 = New System.Windows.Forms.Label()
        Me.LabelDen1 = New System.Windows.Forms.Label()
        Me.LabelDen7 = New System.Windows.Forms.Label()
        Me.TextBoxDen1 = New System.Windows.Forms.TextBox()
        Me.LabelDen13 = New System.Windows.Forms.Label()
        Me.TextBoxDen8 = New System.Windows.Forms.TextBox()
        Me.LabelDen12 = New System.Windows.Forms.Label()
        Me.TextBoxDen3 = New System.Windows.Forms.TextBox()
        Me.TextBoxDen2 = New System.Windows.Forms.TextBox()
        Me.LabelDen10 = New System.Windows.Forms.Label()
        Me.LabelDen9 = New System.Windows.Forms.Label()
        Me.ButtonDen1 = New System.Windows.Forms.Button()
        Me.LabelDen14 = New System.Windows.Forms.Label()
        Me.TPCla = New System.Windows.Forms.TabPage()
        Me.TextBoxCla1 = New System.Windows.Forms.TextBox()
        Me.PictureBoxCla1 = New System.Windows.Forms.PictureBox()
        Me.TPSet1 = New System.Windows.Forms.TabPage()
        Me.LabelSyoki6 = New System.Windows.Forms.Label()
        Me.LabelSyoki5 = New System.Windows.Forms.Label()
        Me.PanelSyoki4 = New System.Windows.Forms.Panel()
        Me.RadioButtonSyoki34 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki37 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki39 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki38 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki36 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki35 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki31 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki33 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki32 = New System.Windows.Forms.RadioButton()
        Me.PanelSyoki3 = New System.Windows.Forms.Panel()
        Me.RadioButtonSyoki27 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki25 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki26 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki24 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki21 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki23 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki22 = New System.Windows.Forms.RadioButton()
        Me.PanelSyoki2 = New System.Windows.Forms.Panel()
        Me.RadioButtonSyoki11 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki13 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki12 = New System.Windows.Forms.RadioButton()
        Me.LabelSyoki4 = New System.Windows.Forms.Label()
        Me.LabelSyoki3 = New System.Windows.Forms.Label()
        Me.PanelSyoki1 = New System.Windows.Forms.Panel()
        Me.RadioButtonSyoki6 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSyoki1 = New System.Windows.Forms.RadioButton()
        Me.LabelSyoki2 = New System.Windows.Forms.Label()
        Me.LabelSyoki1 = New System.Windows.Forms.Label()
        Me.TPSou = New System.Windows.Forms.TabPage()
        Me.TextBoxSou = New System.Windows.Forms.TextBox()
        Me.TPTyo = New System.Windows.Forms.TabPage()
        Me.TextBoxTyo = New System.Windows.Forms.TextBox()
        Me.MainMenu.MenuItems.Add(Me.MIFile)
        Me.MainMenu.MenuItems.Add(Me.MenuItemIdo)
        Me.MainMenu.MenuItems.Add(Me.MIList)
        Me.MainMenu.MenuItems.Add(Me.MenuItemSet1)
        Me.MainMenu.MenuItems.Add(Me.MenuItemHelp)
        Me.MIFile.MenuItems.Add(Me.MIPoEYom)
        Me.MIFile.MenuItems.Add(Me.MIPoEHoz)
        Me.MIFile.MenuItems.Add(Me.MI1)
        Me.MIFile.MenuItems.Add(Me.MIEnd)
        Me.MIFile.Text = "ファイル"
        Me.MIPoEYom.Text = "ポエコの読込(PoECO1.xml)"
        Me.MIPoEHoz.Text = "ポエコの保存(PoECO1.xml)"
        Me.MI1.Text = "-"
        Me.MIEnd.Text = "終了"
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemTaKou)
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemTaKouSet)
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemTaKei)
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemTaKeiSet)
        Me.MenuItemIdo.MenuItems.Add(Me.MI11)
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemFuu)
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemSui)
        Me.MenuItemIdo.MenuItems.Add(Me.MI12)
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemDen)
        Me.MenuItemIdo.MenuItems.Add(Me.MI13)
        Me.MenuItemIdo.MenuItems.Add(Me.MenuItemCla)
        Me.MenuItemIdo.Text = "移動"
        Me.MenuItemTaKou.Text = "太陽・構成"
        Me.MenuItemTaKouSet.Text = "太陽・構成・説明"
        Me.MenuItemTaKei.Text = "太陽・計算"
        Me.MenuItemTaKeiSet.Text = "太陽・計算・説明"
        Me.MI11.Text = "-"
        Me.MenuItemFuu.Text = "風力発電"
        Me.MenuItemSui.Text = "水力発電"
        Me.MI12.Text = "-"
        Me.MenuItemDen.Text = "電気料・Ｃｏ２"
        Me.MI13.Text = "-"
        Me.MenuItemCla.Text = "クランプ"
        Me.MIList.Text = "リスト"
        Me.MenuItemSet1.Text = "設定"
        Me.MenuItemHelp.MenuItems.Add(Me.MenuItemSou)
        Me.MenuItemHelp.MenuItems.Add(Me.MI41)
        Me.MenuItemHelp.MenuItems.Add(Me.MenuItemTyo)
        Me.MenuItemHelp.MenuItems.Add(Me.MI42)
        Me.MenuItemHelp.MenuItems.Add(Me.MIVer)
        Me.MenuItemHelp.Text = "ヘルプ"
        Me.MenuItemSou.Text = "操作と注意事項"
        Me.MI41.Text = "-"
        Me.MenuItemTyo.Text = "著作権"
        Me.MI42.Text = "-"
        Me.MIVer.Text = "バージョン情報"
        Me.TabControlPoECO.Controls.Add(Me.TPTaiKou)
        Me.TabControlPoECO.Controls.Add(Me.TPTaiKouSet)
        Me.TabControlPoECO.Controls.Add(Me.TPTaiKei)
        Me.TabControlPoECO.Controls.Add(Me.TPTaiKeiSet)
        Me.TabControlPoECO.Controls.Add(Me.TPFuu)
        Me.TabControlPoECO.Controls.Add(Me.TPSui)
        Me.TabControlPoECO.Controls.Add(Me.TPDen)
        Me.TabControlPoECO.Controls.Add(Me.TPCla)
        Me.TabControlPoECO.Controls.Add(Me.TPSet1)
        Me.TabControlPoECO.Controls.Add(Me.TPSou)
        Me.TabControlPoECO.Controls.Add(Me.TPTyo)
        Me.TabControlPoECO.SelectedIndex = 0
        Me.TabControlPoECO.Size = New System.Drawing.Size(248, 270)
        Me.TPTaiKou.Controls.Add(Me.LabelTaKou)
        Me.TPTaiKou.Controls.Add(Me.PictureBoxTaKou)
        Me.TPTaiKou.Location = New System.Drawing.Point(4, 4)
        Me.TPTaiKou.Size = New System.Drawing.Size(240, 245)
        Me.TPTaiKou.Text = "太陽・構成"
        Me.LabelTaKou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTaKou.ForeColor = System.Drawing.Color.Red
        Me.LabelTaKou.Location = New System.Drawing.Point(218, 6)
        Me.LabelTaKou.Size = New System.Drawing.Size(18, 234)
        Me.LabelTaKou.Text = "※各部品の大きさは適当です"
        Me.PictureBoxTaKou.Image = CType(resources.GetObject("PictureBoxTaKou.Image"), System.Drawing.Image)
        Me.PictureBoxTaKou.Location = New System.Drawing.Point(6, 2)
        Me.PictureBoxTaKou.Size = New System.Drawing.Size(208, 240)
        Me.PictureBoxTaKou.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TPTaiKouSet.Controls.Add(Me.TextBoxTaKoSet1)
        Me.TPTaiKouSet.Location = New System.Drawing.Point(4, 4)
        Me.TPTaiKouSet.Size = New System.Drawing.Size(240, 245)
        Me.TPTaiKouSet.Text = "太・構・説明"
        Me.TextBoxTaKoSet1.Location = New System.Drawing.Point(2, 4)
        Me.TextBoxTaKoSet1.Multiline = True
        Me.TextBoxTaKoSet1.ReadOnly = True
        Me.TextBoxTaKoSet1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTaKoSet1.Size = New System.Drawing.Size(236, 236)
        Me.TextBoxTaKoSet1.Text = "私自身、電気関係は素人ですので、正確にはインターネットや専門書籍を参照してください。" & _
        ControlChars.CrLf & ControlChars.CrLf & "太陽・構成について" & ControlChars.CrLf & "①ソーラーパネル" & ControlChars.CrLf & "単結晶と多結晶とアモルファスがあります。" & ControlChars.CrLf & "主流は多結晶で、アモル" & _
        "ファスは低性能で安価。" & ControlChars.CrLf & "最近は、オークションなどに中古パネルが販売されており、初心者が実験用に購入できそうです。" & ControlChars.CrLf & ControlChars.CrLf & "②充放電コントローラー" & ControlChars.CrLf & "バッテリー" & _
        "を保護するため、充電や放電をコントロールします。" & ControlChars.CrLf & "また、低照光カットオフ機能付きで逆流防止ダイオードが不要なものもあり。" & ControlChars.CrLf & "注意)価格により充電コントロールだけのもの、１２Ｖや２４Ｖなど複数に対応" & _
        "もの、などがあり非常に大切な部品です。" & ControlChars.CrLf & "※構成図で、充放電コントローラーからインバーターへの接続が点線になっていますが、コントローラーによっては、インバーターへの接続部分が無い物もあります" & _
        "。" & ControlChars.CrLf & "また、コントローラーからインバータに接続している場合は、バッテリーからインバータへの接続はいらないと思います。" & ControlChars.CrLf & ControlChars.CrLf & "③バッテリー" & ControlChars.CrLf & "普通" & _
        "は、太陽・風・水の発電用のバッテリーを使うそうです。" & ControlChars.CrLf & "初心者の実験用には、バイクや自動車のバッテリーが安価だと思いまが、充放電（放電し過ぎ）を繰り返す用途には不向で、バッテリーの寿命は短" & _
        "いようです。" & ControlChars.CrLf & "また、？？Ａｈが大切で、雨などに備えて何日分を蓄えるか、放電率をどれくらい考慮するかでバッテリーを選ぶ必要があります。" & ControlChars.CrLf & ControlChars.CrLf & "④インバーター" & ControlChars.CrLf & "例．１２Ｖを１００Ｖに" & _
        "変換して、普段使用している家電を使うためのものです。" & ControlChars.CrLf & "何ワットを使うかによりますが、初心者の実験程度でしたら、かなり安価だと思います。" & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "追記" & _
        ControlChars.CrLf & "私が断念した理由" & ControlChars.CrLf & "今回、ベランダ太陽光発電に挑戦しようと計画を立て、いろいろ調べたりしましたが、結局断念しました。" & ControlChars.CrLf & "理由は、バッテリーのマイナス（－）から取るアース（落雷用）です。" & _
        ControlChars.CrLf & "調べるとアースは、地中にアース棒を打ち込むか、アース端子付コンセントに取るそうですが、無理でした^_^;" & ControlChars.CrLf & "私が読んだ太陽光発電の本には、アースについて記入がないもの" & _
        "もあり、必要ないのかとも思いますが、やっぱり必要ですよね。" & ControlChars.CrLf & "将来ベランダか車の天井で太陽光発電に挑戦したいです。"
        Me.TPTaiKei.Controls.Add(Me.ListBoxTa1)
        Me.TPTaiKei.Controls.Add(Me.LabelTa16)
        Me.TPTaiKei.Controls.Add(Me.LabelTa15)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa4)
        Me.TPTaiKei.Controls.Add(Me.LabelTa4)
        Me.TPTaiKei.Controls.Add(Me.LabelTa13)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa9)
        Me.TPTaiKei.Controls.Add(Me.LabelTa12)
        Me.TPTaiKei.Controls.Add(Me.ButtonTa2)
        Me.TPTaiKei.Controls.Add(Me.LabelTa8)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa6)
        Me.TPTaiKei.Controls.Add(Me.LabelTa7)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa5)
        Me.TPTaiKei.Controls.Add(Me.LabelTa6)
        Me.TPTaiKei.Controls.Add(Me.LabelTa5)
        Me.TPTaiKei.Controls.Add(Me.LabelTa17)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa8)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa7)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa3)
        Me.TPTaiKei.Controls.Add(Me.LabelTa11)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa2)
        Me.TPTaiKei.Controls.Add(Me.LabelTa10)
        Me.TPTaiKei.Controls.Add(Me.LabelTa3)
        Me.TPTaiKei.Controls.Add(Me.ButtonTa1)
        Me.TPTaiKei.Controls.Add(Me.LabelTa2)
        Me.TPTaiKei.Controls.Add(Me.LabelTa9)
        Me.TPTaiKei.Controls.Add(Me.LabelTa1)
        Me.TPTaiKei.Controls.Add(Me.TextBoxTa1)
        Me.TPTaiKei.Location = New System.Drawing.Point(4, 4)
        Me.TPTaiKei.Size = New System.Drawing.Size(240, 245)
        Me.TPTaiKei.Text = "太陽・計算"
        Me.ListBoxTa1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ListBoxTa1.Location = New System.Drawing.Point(4, 176)
        Me.ListBoxTa1.Size = New System.Drawing.Size(232, 67)
        Me.LabelTa16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LabelTa16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTa16.Location = New System.Drawing.Point(76, 158)
        Me.LabelTa16.Size = New System.Drawing.Size(32, 14)
        Me.LabelTa16.Text = "100V"
        Me.LabelTa15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LabelTa15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.LabelTa15.Location = New System.Drawing.Point(182, 64)
        Me.LabelTa15.Size = New System.Drawing.Size(54, 14)
        Me.LabelTa15.Text = "日照時間"
        Me.TextBoxTa4.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxTa4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa4.Location = New System.Drawing.Point(174, 90)
        Me.TextBoxTa4.Size = New System.Drawing.Size(44, 22)
        Me.TextBoxTa4.Text = "80.75"
        Me.LabelTa4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LabelTa4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTa4.Location = New System.Drawing.Point(136, 62)
        Me.LabelTa4.Size = New System.Drawing.Size(42, 16)
        Me.LabelTa4.Text = "Wh/㎡"
        Me.LabelTa13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelTa13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTa13.Location = New System.Drawing.Point(224, 38)
        Me.LabelTa13.Size = New System.Drawing.Size(12, 16)
        Me.LabelTa13.Text = "V"
        Me.TextBoxTa9.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxTa9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBoxTa9.Location = New System.Drawing.Point(202, 36)
        Me.TextBoxTa9.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxTa9.Text = "24"
        Me.LabelTa12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LabelTa12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTa12.Location = New System.Drawing.Point(182, 120)
        Me.LabelTa12.Size = New System.Drawing.Size(54, 28)
        Me.LabelTa12.Text = "x6"
        Me.LabelTa12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ButtonTa2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonTa2.Location = New System.Drawing.Point(122, 4)
        Me.ButtonTa2.Size = New System.Drawing.Size(110, 26)
        Me.ButtonTa2.Text = "電力から計算"
        Me.LabelTa8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTa8.Location = New System.Drawing.Point(156, 132)
        Me.LabelTa8.Size = New System.Drawing.Size(24, 16)
        Me.LabelTa8.Text = "Ah"
        Me.TextBoxTa6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa6.Location = New System.Drawing.Point(114, 128)
        Me.TextBoxTa6.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxTa6.Text = ""
        Me.LabelTa7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTa7.Location = New System.Drawing.Point(96, 132)
        Me.LabelTa7.Size = New System.Drawing.Size(16, 16)
        Me.LabelTa7.Text = "V"
        Me.TextBoxTa5.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxTa5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa5.Location = New System.Drawing.Point(68, 128)
        Me.TextBoxTa5.Size = New System.Drawing.Size(26, 22)
        Me.TextBoxTa5.Text = "12"
        Me.LabelTa6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTa6.Location = New System.Drawing.Point(4, 130)
        Me.LabelTa6.Size = New System.Drawing.Size(62, 18)
        Me.LabelTa6.Text = "バッテリー"
        Me.LabelTa5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTa5.Location = New System.Drawing.Point(220, 92)
        Me.LabelTa5.Size = New System.Drawing.Size(16, 16)
        Me.LabelTa5.Text = "％"
        Me.LabelTa17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelTa17.ForeColor = System.Drawing.Color.Red
        Me.LabelTa17.Location = New System.Drawing.Point(4, 84)
        Me.LabelTa17.Size = New System.Drawing.Size(168, 42)
        Me.LabelTa17.Text = "ロスによる計算の補正" & ControlChars.CrLf & "パネルの汚れ、配線の抵抗、各装置の変換効率など"
        Me.TextBoxTa8.BackColor = System.Drawing.Color.Bisque
        Me.TextBoxTa8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa8.Location = New System.Drawing.Point(188, 152)
        Me.TextBoxTa8.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxTa8.Text = "10"
        Me.TextBoxTa7.BackColor = System.Drawing.Color.Bisque
        Me.TextBoxTa7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa7.Location = New System.Drawing.Point(110, 152)
        Me.TextBoxTa7.Size = New System.Drawing.Size(46, 22)
        Me.TextBoxTa7.Text = "9999"
        Me.TextBoxTa3.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxTa3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa3.Location = New System.Drawing.Point(94, 58)
        Me.TextBoxTa3.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxTa3.Text = "2.89"
        Me.LabelTa11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTa11.Location = New System.Drawing.Point(220, 154)
        Me.LabelTa11.Size = New System.Drawing.Size(14, 16)
        Me.LabelTa11.Text = "h"
        Me.TextBoxTa2.BackColor = System.Drawing.Color.LightCyan
        Me.TextBoxTa2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa2.Location = New System.Drawing.Point(172, 34)
        Me.TextBoxTa2.Size = New System.Drawing.Size(26, 22)
        Me.TextBoxTa2.Text = "99"
        Me.LabelTa10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelTa10.Location = New System.Drawing.Point(158, 156)
        Me.LabelTa10.Size = New System.Drawing.Size(26, 16)
        Me.LabelTa10.Text = "W x"
        Me.LabelTa3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTa3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTa3.Location = New System.Drawing.Point(4, 60)
        Me.LabelTa3.Size = New System.Drawing.Size(88, 18)
        Me.LabelTa3.Text = "日射量データ"
        Me.ButtonTa1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonTa1.Location = New System.Drawing.Point(6, 4)
        Me.ButtonTa1.Size = New System.Drawing.Size(110, 26)
        Me.ButtonTa1.Text = "パネルから計算"
        Me.LabelTa2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTa2.Location = New System.Drawing.Point(142, 38)
        Me.LabelTa2.Size = New System.Drawing.Size(28, 16)
        Me.LabelTa2.Text = "A x"
        Me.LabelTa9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTa9.ForeColor = System.Drawing.Color.Brown
        Me.LabelTa9.Location = New System.Drawing.Point(4, 154)
        Me.LabelTa9.Size = New System.Drawing.Size(70, 18)
        Me.LabelTa9.Text = "使用電力"
        Me.LabelTa1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelTa1.ForeColor = System.Drawing.Color.Blue
        Me.LabelTa1.Location = New System.Drawing.Point(4, 36)
        Me.LabelTa1.Size = New System.Drawing.Size(96, 18)
        Me.LabelTa1.Text = "ソーラーパネル"
        Me.TextBoxTa1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBoxTa1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTa1.Location = New System.Drawing.Point(102, 34)
        Me.TextBoxTa1.Size = New System.Drawing.Size(38, 22)
        Me.TextBoxTa1.Text = "7.54"
        Me.TPTaiKeiSet.Controls.Add(Me.TextBoxTaKeSet1)
        Me.TPTaiKeiSet.Location = New System.Drawing.Point(4, 4)
        Me.TPTaiKeiSet.Size = New System.Drawing.Size(240, 245)
        Me.TPTaiKeiSet.Text = "太・計・説明"
        Me.TextBoxTaKeSet1.Location = New System.Drawing.Point(2, 4)
        Me.TextBoxTaKeSet1.Multiline = True
        Me.TextBoxTaKeSet1.ReadOnly = True
        Me.TextBoxTaKeSet1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTaKeSet1.Size = New System.Drawing.Size(236, 236)
        Me.TextBoxTaKeSet1.Text = "私自身、電気関係は素人ですので、備忘記録のつもりでプログラムを作成しました。" & ControlChars.CrLf & "実際に太陽光発電を行うには、ソーラーパネルの出力動作電圧など、この他にも" & _
        "考慮しなければいけないことがあると思います。" & ControlChars.CrLf & "実際に行う場合は、専門書籍を参照してください。" & ControlChars.CrLf & "以上、そのつもりで当ソフトを活用（計算）してください。" & ControlChars.CrLf & _
        ControlChars.CrLf & "操作の説明" & ControlChars.CrLf & "事前に入力する項目は、" & ControlChars.CrLf & "①日射量データ（下に[項目の説明]あり）" & ControlChars.CrLf & "②ロスによる計算の補正。" & ControlChars.CrLf & ControlChars.CrLf & "［パネルか" & _
        "ら計算］は、" & ControlChars.CrLf & "①ソーラーパネルのＡ、枚数、Ｖ。" & ControlChars.CrLf & "②バッテリーのＶ。" & ControlChars.CrLf & "③使用電力のｈ。" & ControlChars.CrLf & "を入力し［パネルから計算］をクリック" & _
        "すると、使用電力のＷを表示。" & ControlChars.CrLf & ControlChars.CrLf & "［電力から計算］は、" & ControlChars.CrLf & "①使用電力のＷ、ｈ。" & ControlChars.CrLf & "②バッテリーの" & _
        "Ｖ。" & ControlChars.CrLf & "①ソーラーパネルの枚数、Ｖ。" & ControlChars.CrLf & "を入力し［電力から計算］をクリックすると、ソーラーパネルのＡを表示。" & ControlChars.CrLf & ControlChars.CrLf & "私の活用方法は、" & _
        ControlChars.CrLf & "①オークションで販売されている中古パネルのＡを入力し、どれくらいの使用電力が得られるか計算します。" & ControlChars.CrLf & "②ラジオ（１００Ｖ・５Ｗ、９Ｗ）をよく聞くので、" & _
        "それを太陽光発電で賄うとすると、どれくらいのパネル構成になるかを計算します。" & ControlChars.CrLf & "そして、ソーラーパネル、充放電コントローラー、バッテリー、インバーター" & _
        "の構成を自分の頭の中でシュミレーションしています。" & ControlChars.CrLf & "２００８年６月１４日現在。中古ソーラーパネルでよければ某オークションで、シャープ、京セラ、ＨＯＸＡＮ。車に乗せるなら昭和シェ" & _
        "ルなどがありました。" & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "項目の説明" & ControlChars.CrLf & "①ソーラーパネルは１２Ｖか２４Ｖ対応とし、１２Ｖ対" & _
        "応パネルで２４Ｖバッテリーへの充電はパネルを２枚直列に繋いだものとして計算しています。" & ControlChars.CrLf & "初心者は、ソーラーパネル、充電コントローラー、バッテリー、ＤＣＡＣインバーター" & _
        "を１２Ｖか２４Ｖで統一するとわかりやすいと思います。" & ControlChars.CrLf & ControlChars.CrLf & "②日射量データ（kWh/㎡）は、独立行政法人（ＮＥＤＯ）新エネルギー・産" & _
        "業技術総合開発機構が提供している全国日射量平均値データマップを参照しました。" & ControlChars.CrLf & "http://www.nedo.go.jp/library/index.html" & ControlChars.CrLf & _
        "MONSOLA05(801)_v1.1.lzh" & ControlChars.CrLf & "MONSOLA05操作説明 " & ControlChars.CrLf & "MONSOLA0_801_de-taデータフォーマット" & ControlChars.CrLf & ControlChars.CrLf & _
        "注意）MONSOLA05ソフトは、方位角０は南でした（北が普通だと思いますが？）" & ControlChars.CrLf & "南　０　" & ControlChars.CrLf & "西　９０" & ControlChars.CrLf & "北　１８０" & _
        ControlChars.CrLf & "東　２７０" & ControlChars.CrLf & ControlChars.CrLf & "このソフトを活用すると、" & ControlChars.CrLf & "京都市で南向き（方位角０）の住宅で、ソーラーパネルをベ" & _
        "ランダに角度調節付アングルで取り付けたとすると、" & ControlChars.CrLf & "３月中旬～８月末日までは傾斜角１０度。" & ControlChars.CrLf & "９月～３月中旬までは" & _
        "傾斜角４０度。" & ControlChars.CrLf & "以上にすると平均3.83の日射量が得られます。" & ControlChars.CrLf & "傾斜角４０度固定で平均3.59ですから、ちょっと日射量が上がります^_^;" & _
        ControlChars.CrLf & ControlChars.CrLf & "車の天井にソーラーパネルを取り付けるような場合は、傾斜角０度（水平面日射量）でしょうか。" & ControlChars.CrLf & "また、７月と１２月では日射量" & _
        "に3.0ほどの差があるので、斜面日射量グラフを印刷しておき、月別のデータを入力するとより正確です。" & ControlChars.CrLf & "丼勘定で行くなら、3.0とか入力するの" & _
        "でしょうか？" & ControlChars.CrLf & "あまり適当だと面白くないと思いますが(^_^)" & ControlChars.CrLf & ControlChars.CrLf & "③バッテリーのｘ６は、Ａｈを６倍した値です。" & ControlChars.CrLf & _
        "雨の日などを考慮してバッテリーに蓄える量を３日分、バッテリーの放電率を５０％として×３÷５０％（ｘ６）としたものです。" & ControlChars.CrLf & ControlChars.CrLf & _
        ControlChars.CrLf & "計算の基礎知識" & ControlChars.CrLf & "電力（Ｗ・ワット）" & ControlChars.CrLf & "電流（Ａ・アンペア）" & ControlChars.CrLf & "電圧（Ｖ・ボルト）" & ControlChars.CrLf & "抵抗（Ω・オーム）" & ControlChars.CrLf & ControlChars.CrLf & "電力（Ｗ）＝" & _
        "電流（Ａ）×電圧（Ｖ）" & ControlChars.CrLf & "電流（Ａ）＝電力（Ｗ）÷電圧（Ｖ）" & ControlChars.CrLf & "電圧（Ｖ）＝電力（Ｗ）÷電流（Ａ）" & ControlChars.CrLf & ControlChars.CrLf & "オームの法則" & ControlChars.CrLf & _
        "電圧（Ｖ）＝抵抗（Ω）×電流（Ａ）"
        Me.TPFuu.Controls.Add(Me.TextBoxFuu1)
        Me.TPFuu.Controls.Add(Me.PictureBoxFuu1)
        Me.TPFuu.Location = New System.Drawing.Point(4, 4)
        Me.TPFuu.Size = New System.Drawing.Size(240, 245)
        Me.TPFuu.Text = "風力発電"
        Me.TextBoxFuu1.Location = New System.Drawing.Point(4, 98)
        Me.TextBoxFuu1.Multiline = True
        Me.TextBoxFuu1.ReadOnly = True
        Me.TextBoxFuu1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxFuu1.Size = New System.Drawing.Size(232, 142)
        Me.TextBoxFuu1.Text = "風力発電について" & ControlChars.CrLf & "①発電は、風をうけてプロペラが回転し発電します。自転車の発電機（ライト）の原理" & _
        "です。" & ControlChars.CrLf & "②カタログを見ると専用レギュレーターからバッテリーに充電するようです。" & ControlChars.CrLf & "長所" & ControlChars.CrLf & "①風" & _
        "が吹いていれば１日中でも発電します。" & ControlChars.CrLf & "短所" & ControlChars.CrLf & "①インターネットで価格を見ると、発電力はソーラーパネルより割高です。" & ControlChars.CrLf & _
        "②マンションなどベランダでの運転は風の問題で不利だと思います。" & ControlChars.CrLf & "注意" & ControlChars.CrLf & "①最近の機種は、騒音（風切音など）が少なく住宅地でも使えるとありますが" & _
        "要注意（トラブルのもと）です。" & ControlChars.CrLf & ControlChars.CrLf & "計算式" & ControlChars.CrLf & "発電（W）＝0.5×断面積（㎡）×空気密度（㎏/m3）×風速（m/s）の3乗" & ControlChars.CrLf & _
        "計算式は、上記のようですが私には断面積、空気密度など意味がよくわかりません。" & ControlChars.CrLf & ControlChars.CrLf & "私の印象" & ControlChars.CrLf & "個人" & _
        "レベルの小型風力発電は、山小屋などの高地、大規模風力発電は高原や平原で活躍してる（カリフォルニアの風力発電）イメージが強いです。" & ControlChars.CrLf & _
        "実際に実用として活用している小型風力発電を見かけたことはありません。" & ControlChars.CrLf & "上の画像はエコの象徴のような、風力発電と太陽光発電のハイブリッドです。" & _
        ControlChars.CrLf & "また、某ガソリンスタンドで高さ６～７ｍ、プロペラの直径１ｍ以上のものも見かけたことがあります。" & ControlChars.CrLf & "個人レベルでのネックは、発電" & _
        "力、値段、騒音（風切音など）、設置強度（強風対策）などだと思います。"
        Me.PictureBoxFuu1.Image = CType(resources.GetObject("PictureBoxFuu1.Image"), System.Drawing.Image)
        Me.PictureBoxFuu1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBoxFuu1.Size = New System.Drawing.Size(232, 92)
        Me.TPSui.Controls.Add(Me.TextBoxSui1)
        Me.TPSui.Controls.Add(Me.PictureBoxSui1)
        Me.TPSui.Location = New System.Drawing.Point(4, 4)
        Me.TPSui.Size = New System.Drawing.Size(240, 245)
        Me.TPSui.Text = "水力発電"
        Me.TextBoxSui1.Location = New System.Drawing.Point(4, 98)
        Me.TextBoxSui1.Multiline = True
        Me.TextBoxSui1.ReadOnly = True
        Me.TextBoxSui1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxSui1.Size = New System.Drawing.Size(232, 142)
        Me.TextBoxSui1.Text = "水力発電について" & ControlChars.CrLf & "①発電は、水の流れをうけてプロペラを回転し発電します。自転車の発電機（ライト）の原" & _
        "理です。" & ControlChars.CrLf & "②水車やスクリュー（プロペラ）のタイプなどがあります。" & ControlChars.CrLf & "長所" & ControlChars.CrLf & "①水が流れていれば１日中でも発電します。" & _
        ControlChars.CrLf & "短所" & ControlChars.CrLf & "①インターネット調べると価格も高く、仕掛けが大変のようです。" & ControlChars.CrLf & "②河川法の問題や下流の人、場合によって漁業、農業、林業関係者との問題も発生しま" & _
        "す。" & ControlChars.CrLf & "③異物など流れてくるとメンテナンスも大変だと思います。" & ControlChars.CrLf & "注意" & ControlChars.CrLf & "①実際に小型水力発電を見たとき、水の流れる音が意外にうる" & _
        "さく感じました。" & ControlChars.CrLf & ControlChars.CrLf & "計算式" & ControlChars.CrLf & "発電（kW）＝落差（m）×水量（流量）（m3/sec）×9.8（N）×全体の効率（ロス）" & ControlChars.CrLf & _
        "例．0.294（kW 294W）＝3（m）x0.02（m3/sec 20㍑/sec）x9.8x0.5" & ControlChars.CrLf & "　年間発電2575.44（kW）＝0.294x24（時間）x365（日）" & ControlChars.CrLf & _
        "私には、水量（流量）など実際にはわかりませんが、落差と流量の関係（流量が少なくても落差があれば発電力は上がる）ことはわかります。" & ControlChars.CrLf & _
        "また、上の画像の小型水力発電は、落差1.74ｍ、最大出力5.5kWです。ちなみに総費用４０００万円程だそうです。" & ControlChars.CrLf & ControlChars.CrLf & _
        "私の印象" & ControlChars.CrLf & "実用では、NGOによる発展途上国などの山村で活躍しているイメージが強いです。" & ControlChars.CrLf & _
        "国内では、法律的な問題をクリアして、急勾配の川の流れを利用すればかなり効果があると思いました。" & ControlChars.CrLf & _
        "私の見た小型水力発電は、実用というよりＥＣＯの象徴として運営しているようでした。" & ControlChars.CrLf & _
        "小型水力発電の実用的活用は、個人レベルより、町レベルで考えるもののように思いました。"
        Me.PictureBoxSui1.Image = CType(resources.GetObject("PictureBoxSui1.Image"), System.Drawing.Image)
        Me.PictureBoxSui1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBoxSui1.Size = New System.Drawing.Size(232, 90)
        Me.TPDen.Controls.Add(Me.TextBoxDen11)
        Me.TPDen.Controls.Add(Me.TextBoxDen7)
        Me.TPDen.Controls.Add(Me.LabelDen15)
        Me.TPDen.Controls.Add(Me.LabelDen11)
        Me.TPDen.Controls.Add(Me.TextBoxDen6)
        Me.TPDen.Controls.Add(Me.LabelDen8)
        Me.TPDen.Controls.Add(Me.TextBoxDen4)
        Me.TPDen.Controls.Add(Me.TextBoxDen5)
        Me.TPDen.Controls.Add(Me.LabelDen6)
        Me.TPDen.Controls.Add(Me.LabelDen3)
        Me.TPDen.Controls.Add(Me.LabelDen2)
        Me.TPDen.Controls.Add(Me.LabelDen5)
        Me.TPDen.Controls.Add(Me.LabelDen4)
        Me.TPDen.Controls.Add(Me.LabelDen1)
        Me.TPDen.Controls.Add(Me.LabelDen7)
        Me.TPDen.Controls.Add(Me.TextBoxDen1)
        Me.TPDen.Controls.Add(Me.LabelDen13)
        Me.TPDen.Controls.Add(Me.TextBoxDen8)
        Me.TPDen.Controls.Add(Me.LabelDen12)
        Me.TPDen.Controls.Add(Me.TextBoxDen3)
        Me.TPDen.Controls.Add(Me.TextBoxDen2)
        Me.TPDen.Controls.Add(Me.LabelDen10)
        Me.TPDen.Controls.Add(Me.LabelDen9)
        Me.TPDen.Controls.Add(Me.ButtonDen1)
        Me.TPDen.Controls.Add(Me.LabelDen14)
        Me.TPDen.Location = New System.Drawing.Point(4, 4)
        Me.TPDen.Size = New System.Drawing.Size(240, 245)
        Me.TPDen.Text = "電気料・Ｃｏ２"
        Me.TextBoxDen11.Location = New System.Drawing.Point(4, 168)
        Me.TextBoxDen11.Multiline = True
        Me.TextBoxDen11.ReadOnly = True
        Me.TextBoxDen11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxDen11.Size = New System.Drawing.Size(232, 74)
        Me.TextBoxDen11.Text = "①使用電力（Ｗ）と使用時間（ｈ）を入力　→　電気料金とＣｏ２排出量の計算をクリッ" & _
        "ク" & ControlChars.CrLf & "②1kWhの料金(円)は、例．東京電力（2008-06-27参照）　120kWhまで1kWh（16.05円）、120kWhをこえ300kWhまで（21.04円）、3" & _
        "00kWhをこえ（22.31円）となっています。" & ControlChars.CrLf & _
        "　どの金額を採用するかは、ご自分で判断してください。" & ControlChars.CrLf & _
        "　私なら、安めなら16.05円、高めなら22円とします。" & ControlChars.CrLf & "注意)基本料など計算に入れてませんので、毎月の家の電気料金とは違います。" & ControlChars.CrLf & _
        "③Ｃｏ２排出係数(kg/kWh)は、電気会社により違います。" & ControlChars.CrLf & "　原子力や水力発電は発電するときＣｏ２を排出しない" & _
        "そうですが、火力発電は排出します。" & ControlChars.CrLf & "　ご自分の契約している電気会社のホームページで、Ｃｏ２排出係数を確認してください。" & _
        ControlChars.CrLf & "　例．東京電力（2008-06-27参照）2006年度実績で0.339です。" & ControlChars.CrLf & ControlChars.CrLf & "私の使い方" & ControlChars.CrLf & _
        "この計算は、個別の電気料金とＣｏ２排出量が知" & _
        "りたくて作成しました。" & ControlChars.CrLf & "例えば、ラジオ5Wx10hの電気料金とかです。" & ControlChars.CrLf & _
        "また、逆算ですが我家の１ヶ月分の電気使用量が" & _
        "216kW位だとすると、300Wx24h x30日 216kWh。" & ControlChars.CrLf & "某電気店で販売されていた冷蔵庫の例ですが、年間消費電力量590kWhで年間電気代は12" & _
        ",890円と表示されていました。" & ControlChars.CrLf & "これを計算式で逆算しますと、68.3Wx24h x30日 49.18kWh（1081.87円）、1kWhの料金22" & _
        "円ほどでした。" & ControlChars.CrLf & "現在使用中の冷蔵庫は月30kWhと表示されていますので41.7Wx24h x30日 30.02kWh（660.53円）。" & ControlChars.CrLf & _
        ControlChars.CrLf & ControlChars.CrLf & "操作方法" & ControlChars.CrLf & "①太陽・構成は、小規模（ベランダなど）太陽光発電の基本構成（アースは省略）です。" & ControlChars.CrLf & "②太陽" & _
        "・説明は、太陽・計算と太陽・構成の説明です。" & ControlChars.CrLf & "③太陽・計算は、ソーラーパネルのＡ（アンペア）や使用電力のＷ（ワット）を計算します。" & ControlChars.CrLf & _
        "パネルと電力からの計算ができますが予め、ソーラーパネルの枚数とＶ、日射量データ（kWh/㎡）、ロス（％）、バッテリーのＶ、使用電力のｈを入力。" & ControlChars.CrLf & _
        "パネルからの計算は、ソーラーパネルのＡを入力　→　使用電力のＷを表示。" & ControlChars.CrLf & "電力からの計算は、使用電力のＷを入力　→　ソーラーパネル" & _
        "のＡ表示。"
        Me.TextBoxDen7.BackColor = System.Drawing.Color.LightCyan
        Me.TextBoxDen7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDen7.Location = New System.Drawing.Point(60, 78)
        Me.TextBoxDen7.Size = New System.Drawing.Size(44, 22)
        Me.TextBoxDen7.Text = "20"
        Me.LabelDen15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.LabelDen15.ForeColor = System.Drawing.Color.Blue
        Me.LabelDen15.Location = New System.Drawing.Point(4, 76)
        Me.LabelDen15.Size = New System.Drawing.Size(54, 28)
        Me.LabelDen15.Text = "1kWhの料金（円）"
        Me.LabelDen11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen11.Location = New System.Drawing.Point(214, 122)
        Me.LabelDen11.Size = New System.Drawing.Size(22, 18)
        Me.LabelDen11.Text = "kg"
        Me.TextBoxDen6.BackColor = System.Drawing.Color.Bisque
        Me.TextBoxDen6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen6.Location = New System.Drawing.Point(152, 144)
        Me.TextBoxDen6.Size = New System.Drawing.Size(60, 22)
        Me.TextBoxDen6.Text = "0"
        Me.LabelDen8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen8.Location = New System.Drawing.Point(216, 78)
        Me.LabelDen8.Size = New System.Drawing.Size(20, 18)
        Me.LabelDen8.Text = "円"
        Me.TextBoxDen4.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxDen4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen4.Location = New System.Drawing.Point(152, 76)
        Me.TextBoxDen4.Size = New System.Drawing.Size(60, 22)
        Me.TextBoxDen4.Text = "0"
        Me.TextBoxDen5.BackColor = System.Drawing.Color.Bisque
        Me.TextBoxDen5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen5.Location = New System.Drawing.Point(152, 120)
        Me.TextBoxDen5.Size = New System.Drawing.Size(60, 22)
        Me.TextBoxDen5.Text = "0"
        Me.LabelDen6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen6.Location = New System.Drawing.Point(216, 54)
        Me.LabelDen6.Size = New System.Drawing.Size(20, 18)
        Me.LabelDen6.Text = "円"
        Me.LabelDen3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen3.Location = New System.Drawing.Point(154, 34)
        Me.LabelDen3.Size = New System.Drawing.Size(61, 16)
        Me.LabelDen3.Text = "電気料金"
        Me.LabelDen2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen2.Location = New System.Drawing.Point(86, 34)
        Me.LabelDen2.Size = New System.Drawing.Size(61, 16)
        Me.LabelDen2.Text = "使用時間"
        Me.LabelDen5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen5.Location = New System.Drawing.Point(118, 54)
        Me.LabelDen5.Size = New System.Drawing.Size(32, 18)
        Me.LabelDen5.Text = "h ="
        Me.LabelDen4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen4.Location = New System.Drawing.Point(52, 54)
        Me.LabelDen4.Size = New System.Drawing.Size(34, 18)
        Me.LabelDen4.Text = "W x"
        Me.LabelDen1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen1.Location = New System.Drawing.Point(4, 34)
        Me.LabelDen1.Size = New System.Drawing.Size(61, 16)
        Me.LabelDen1.Text = "使用電力"
        Me.LabelDen7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen7.Location = New System.Drawing.Point(112, 80)
        Me.LabelDen7.Size = New System.Drawing.Size(38, 16)
        Me.LabelDen7.Text = "x30日"
        Me.TextBoxDen1.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxDen1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDen1.Location = New System.Drawing.Point(4, 52)
        Me.TextBoxDen1.Size = New System.Drawing.Size(44, 22)
        Me.TextBoxDen1.Text = "300"
        Me.LabelDen13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelDen13.Location = New System.Drawing.Point(214, 146)
        Me.LabelDen13.Size = New System.Drawing.Size(22, 18)
        Me.LabelDen13.Text = "kg"
        Me.TextBoxDen8.BackColor = System.Drawing.Color.LightCyan
        Me.TextBoxDen8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen8.Location = New System.Drawing.Point(66, 144)
        Me.TextBoxDen8.Size = New System.Drawing.Size(44, 22)
        Me.TextBoxDen8.Text = "0.338"
        Me.LabelDen12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen12.Location = New System.Drawing.Point(112, 148)
        Me.LabelDen12.Size = New System.Drawing.Size(38, 16)
        Me.LabelDen12.Text = "x30日"
        Me.TextBoxDen3.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxDen3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen3.Location = New System.Drawing.Point(152, 52)
        Me.TextBoxDen3.Size = New System.Drawing.Size(60, 22)
        Me.TextBoxDen3.Text = "0"
        Me.TextBoxDen2.BackColor = System.Drawing.Color.LightYellow
        Me.TextBoxDen2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxDen2.Location = New System.Drawing.Point(88, 52)
        Me.TextBoxDen2.Size = New System.Drawing.Size(26, 22)
        Me.TextBoxDen2.Text = "24"
        Me.LabelDen10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen10.Location = New System.Drawing.Point(76, 122)
        Me.LabelDen10.Size = New System.Drawing.Size(74, 16)
        Me.LabelDen10.Text = "Ｃｏ２排出量"
        Me.LabelDen9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen9.ForeColor = System.Drawing.Color.Blue
        Me.LabelDen9.Location = New System.Drawing.Point(4, 122)
        Me.LabelDen9.Size = New System.Drawing.Size(60, 44)
        Me.LabelDen9.Text = "Ｃｏ２排出係数（kg/kWh）"
        Me.ButtonDen1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonDen1.Location = New System.Drawing.Point(4, 4)
        Me.ButtonDen1.Size = New System.Drawing.Size(208, 26)
        Me.ButtonDen1.Text = "電気料金とＣｏ２排出量の計算"
        Me.LabelDen14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelDen14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelDen14.Location = New System.Drawing.Point(4, 102)
        Me.LabelDen14.Size = New System.Drawing.Size(232, 16)
        Me.LabelDen14.Text = "x1日=0Wh  x30日=0kWh"
        Me.LabelDen14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TPCla.Controls.Add(Me.TextBoxCla1)
        Me.TPCla.Controls.Add(Me.PictureBoxCla1)
        Me.TPCla.Location = New System.Drawing.Point(4, 4)
        Me.TPCla.Size = New System.Drawing.Size(240, 245)
        Me.TPCla.Text = "クランプ"
        Me.TextBoxCla1.Location = New System.Drawing.Point(4, 98)
        Me.TextBoxCla1.Multiline = True
        Me.TextBoxCla1.ReadOnly = True
        Me.TextBoxCla1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxCla1.Size = New System.Drawing.Size(232, 142)
        Me.TextBoxCla1.Text = "私自身、電気関係は素人ですので、実際に扱うときは取扱説明書や専門書籍を参照してく" & _
        "ださい。" & ControlChars.CrLf & ControlChars.CrLf & "クランプメーター（クランプテスタ）について" & ControlChars.CrLf & "①クランプ部" & _
        "分でコードを挟み込んで測る電流計で（回路を切断せず計れます）、ACとDC用があります。" & ControlChars.CrLf & "②今回使ったものは、普通のテスタのように＋" & _
        "と－を接触させて計ることもできます。" & ControlChars.CrLf & "注意)電気ですので、適応していないアンペアなどを計ると機械も壊れますし危険です。くれぐれ" & _
        "も、注意してください。" & ControlChars.CrLf & ControlChars.CrLf & "私の使い方" & ControlChars.CrLf & "つい最近、クランプメーターなるものを知りました。" & _
        ControlChars.CrLf & "家電は説明書に消費電力は記載されていますが、実際にどれくらいの電流（AC.A）が流れているか知りたかったので、ネットオークションで１" & _
        "，５００円足らずで購入しました。" & ControlChars.CrLf & "ちなみに、実際に流れている電流（A）がわかれば、電力（W）＝電圧（100V）×電流（A）も" & _
        "わかります。" & ControlChars.CrLf & ControlChars.CrLf & "①クランプは、ACコード１本を挟まなければいけないので、上右の画像のようにコードを加工しまし" & _
        "た。" & ControlChars.CrLf & "注意）当然ですが、コードの加工や測定のすべては自己責任になります。" & ControlChars.CrLf & "②コードをクランプしAC.Aで電流を測" & _
        "定しました（購入したものは0.1A以上を計れます。即ち10W単位です。0.01A（1W）まで計りたかったです^_^;）" & ControlChars.CrLf & "例．100V 122Wと表示" & _
        "のあるテレビを計ってみると、暗い画面0.6A（60W）～明るい画面1.1A（110W）の間を上下していました。" & ControlChars.CrLf & "また、自作パソコン２台あるのですが、" & _
        ControlChars.CrLf & "Athlon64（3000+）＋19インチ液晶で、0.8A（80W）～1.1A（110W）" & ControlChars.CrLf & "Mini-ITX+15インチ液晶で、0.3A（30W）～0.5（50W）"
        Me.PictureBoxCla1.Image = CType(resources.GetObject("PictureBoxCla1.Image"), System.Drawing.Image)
        Me.PictureBoxCla1.Location = New System.Drawing.Point(4, 4)
        Me.PictureBoxCla1.Size = New System.Drawing.Size(232, 92)
        Me.TPSet1.Controls.Add(Me.LabelSyoki6)
        Me.TPSet1.Controls.Add(Me.LabelSyoki5)
        Me.TPSet1.Controls.Add(Me.PanelSyoki4)
        Me.TPSet1.Controls.Add(Me.PanelSyoki3)
        Me.TPSet1.Controls.Add(Me.PanelSyoki2)
        Me.TPSet1.Controls.Add(Me.LabelSyoki4)
        Me.TPSet1.Controls.Add(Me.LabelSyoki3)
        Me.TPSet1.Controls.Add(Me.PanelSyoki1)
        Me.TPSet1.Controls.Add(Me.LabelSyoki2)
        Me.TPSet1.Controls.Add(Me.LabelSyoki1)
        Me.TPSet1.Location = New System.Drawing.Point(4, 4)
        Me.TPSet1.Size = New System.Drawing.Size(240, 245)
        Me.TPSet1.Text = "設定"
        Me.LabelSyoki6.Enabled = False
        Me.LabelSyoki6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki6.Location = New System.Drawing.Point(172, 90)
        Me.LabelSyoki6.Size = New System.Drawing.Size(62, 14)
        Me.LabelSyoki6.Text = "㊦終了時"
        Me.LabelSyoki5.Enabled = False
        Me.LabelSyoki5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki5.ForeColor = System.Drawing.Color.DimGray
        Me.LabelSyoki5.Location = New System.Drawing.Point(88, 90)
        Me.LabelSyoki5.Size = New System.Drawing.Size(74, 14)
        Me.LabelSyoki5.Text = "㊥漢字入力"
        Me.PanelSyoki4.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki34)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki37)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki39)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki38)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki36)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki35)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki31)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki33)
        Me.PanelSyoki4.Controls.Add(Me.RadioButtonSyoki32)
        Me.PanelSyoki4.Enabled = False
        Me.PanelSyoki4.Location = New System.Drawing.Point(4, 186)
        Me.PanelSyoki4.Size = New System.Drawing.Size(232, 54)
        Me.RadioButtonSyoki34.Location = New System.Drawing.Point(4, 20)
        Me.RadioButtonSyoki34.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki34.Text = "かな記"
        Me.RadioButtonSyoki37.Location = New System.Drawing.Point(4, 38)
        Me.RadioButtonSyoki37.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki37.Text = "ローマ記"
        Me.RadioButtonSyoki39.Location = New System.Drawing.Point(150, 38)
        Me.RadioButtonSyoki39.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki39.Text = "手書入力"
        Me.RadioButtonSyoki38.Location = New System.Drawing.Point(72, 38)
        Me.RadioButtonSyoki38.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki38.Text = "手書検索"
        Me.RadioButtonSyoki36.Location = New System.Drawing.Point(150, 20)
        Me.RadioButtonSyoki36.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki36.Text = "ローマ無変"
        Me.RadioButtonSyoki35.Location = New System.Drawing.Point(72, 20)
        Me.RadioButtonSyoki35.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki35.Text = "ローマ変"
        Me.RadioButtonSyoki31.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki31.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki31.Text = "終なし"
        Me.RadioButtonSyoki33.Location = New System.Drawing.Point(150, 2)
        Me.RadioButtonSyoki33.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki33.Text = "かな無変"
        Me.RadioButtonSyoki32.Location = New System.Drawing.Point(72, 2)
        Me.RadioButtonSyoki32.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki32.Text = "かな変"
        Me.PanelSyoki3.BackColor = System.Drawing.Color.Bisque
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki27)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki25)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki26)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki24)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki21)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki23)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki22)
        Me.PanelSyoki3.Enabled = False
        Me.PanelSyoki3.Location = New System.Drawing.Point(4, 128)
        Me.PanelSyoki3.Size = New System.Drawing.Size(232, 56)
        Me.RadioButtonSyoki27.Location = New System.Drawing.Point(102, 38)
        Me.RadioButtonSyoki27.Size = New System.Drawing.Size(84, 16)
        Me.RadioButtonSyoki27.Text = "手書き入力"
        Me.RadioButtonSyoki25.Location = New System.Drawing.Point(102, 20)
        Me.RadioButtonSyoki25.Size = New System.Drawing.Size(100, 16)
        Me.RadioButtonSyoki25.Text = "ローマ字無変換"
        Me.RadioButtonSyoki26.Location = New System.Drawing.Point(4, 38)
        Me.RadioButtonSyoki26.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki26.Text = "手書き検索"
        Me.RadioButtonSyoki24.Location = New System.Drawing.Point(4, 20)
        Me.RadioButtonSyoki24.Size = New System.Drawing.Size(88, 16)
        Me.RadioButtonSyoki24.Text = "ローマ字変換"
        Me.RadioButtonSyoki21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki21.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki21.Size = New System.Drawing.Size(56, 16)
        Me.RadioButtonSyoki21.Text = "日なし"
        Me.RadioButtonSyoki23.Location = New System.Drawing.Point(136, 2)
        Me.RadioButtonSyoki23.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki23.Text = "かな無変換"
        Me.RadioButtonSyoki22.Location = New System.Drawing.Point(62, 2)
        Me.RadioButtonSyoki22.Size = New System.Drawing.Size(72, 16)
        Me.RadioButtonSyoki22.Text = "かな変換"
        Me.PanelSyoki2.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki11)
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki13)
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki12)
        Me.PanelSyoki2.Enabled = False
        Me.PanelSyoki2.Location = New System.Drawing.Point(4, 106)
        Me.PanelSyoki2.Size = New System.Drawing.Size(232, 20)
        Me.RadioButtonSyoki11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki11.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki11.Size = New System.Drawing.Size(56, 16)
        Me.RadioButtonSyoki11.Text = "数なし"
        Me.RadioButtonSyoki13.Location = New System.Drawing.Point(136, 2)
        Me.RadioButtonSyoki13.Size = New System.Drawing.Size(94, 16)
        Me.RadioButtonSyoki13.Text = "ローマ字記号"
        Me.RadioButtonSyoki12.Location = New System.Drawing.Point(62, 2)
        Me.RadioButtonSyoki12.Size = New System.Drawing.Size(72, 16)
        Me.RadioButtonSyoki12.Text = "かな記号"
        Me.LabelSyoki4.Enabled = False
        Me.LabelSyoki4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki4.Location = New System.Drawing.Point(4, 90)
        Me.LabelSyoki4.Size = New System.Drawing.Size(74, 14)
        Me.LabelSyoki4.Text = "㊤数値入力"
        Me.LabelSyoki3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki3.Location = New System.Drawing.Point(4, 30)
        Me.LabelSyoki3.Size = New System.Drawing.Size(70, 14)
        Me.LabelSyoki3.Text = "起動ページ"
        Me.PanelSyoki1.BackColor = System.Drawing.Color.Bisque
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki6)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki5)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki4)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki3)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki2)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki1)
        Me.PanelSyoki1.Location = New System.Drawing.Point(4, 46)
        Me.PanelSyoki1.Size = New System.Drawing.Size(232, 38)
        Me.RadioButtonSyoki6.Location = New System.Drawing.Point(168, 20)
        Me.RadioButtonSyoki6.Size = New System.Drawing.Size(62, 16)
        Me.RadioButtonSyoki6.Text = "クランプ"
        Me.RadioButtonSyoki5.Location = New System.Drawing.Point(76, 20)
        Me.RadioButtonSyoki5.Size = New System.Drawing.Size(90, 16)
        Me.RadioButtonSyoki5.Text = "電気料・Ｃｏ２"
        Me.RadioButtonSyoki4.Location = New System.Drawing.Point(2, 20)
        Me.RadioButtonSyoki4.Size = New System.Drawing.Size(72, 16)
        Me.RadioButtonSyoki4.Text = "水力発電"
        Me.RadioButtonSyoki3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki3.Location = New System.Drawing.Point(164, 2)
        Me.RadioButtonSyoki3.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki3.Text = "風力発電"
        Me.RadioButtonSyoki2.Location = New System.Drawing.Point(82, 2)
        Me.RadioButtonSyoki2.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki2.Text = "太陽・計算"
        Me.RadioButtonSyoki1.Location = New System.Drawing.Point(2, 2)
        Me.RadioButtonSyoki1.Size = New System.Drawing.Size(78, 16)
        Me.RadioButtonSyoki1.Text = "太陽・構成"
        Me.LabelSyoki2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSyoki2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelSyoki2.Location = New System.Drawing.Point(48, 4)
        Me.LabelSyoki2.Size = New System.Drawing.Size(188, 12)
        Me.LabelSyoki2.Text = "入力の設定は、動作に不安あり"
        Me.LabelSyoki1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki1.ForeColor = System.Drawing.Color.DimGray
        Me.LabelSyoki1.Location = New System.Drawing.Point(4, 4)
        Me.LabelSyoki1.Size = New System.Drawing.Size(42, 20)
        Me.LabelSyoki1.Text = "設定"
        Me.TPSou.Controls.Add(Me.TextBoxSou)
        Me.TPSou.Location = New System.Drawing.Point(4, 4)
        Me.TPSou.Size = New System.Drawing.Size(240, 245)
        Me.TPSou.Text = "操作"
        Me.TextBoxSou.Location = New System.Drawing.Point(2, 4)
        Me.TextBoxSou.Multiline = True
        Me.TextBoxSou.ReadOnly = True
        Me.TextBoxSou.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxSou.Size = New System.Drawing.Size(236, 236)
        Me.TextBoxSou.Text = "操作案内と注意事項" & ControlChars.CrLf & "全体のこと、" & ControlChars.CrLf & "①プログラムの開始時に" & _
        "、ポエコの読込（PoECO1.xml）を行う。" & ControlChars.CrLf & "②ファイルより、ポエコの読込／保存が可能。" & ControlChars.CrLf & ControlChars.CrLf & "各ページについ" & _
        "て" & ControlChars.CrLf & "①太陽・計算は、ソーラーパネルから使用可能電力を調べたり、使用電力からソーラーパネルの必要能力を調べられます。" & ControlChars.CrLf & _
        "②太陽・計算の操作方法は、太・計・説明に記載しています。" & ControlChars.CrLf & "③電気料・Ｃｏ２は、使用電力と時間から１日と３０日分（約１月）" & _
        "の電気料金とＣｏ２の排出量を計算します。" & ControlChars.CrLf & "④電気料・Ｃｏ２の操作方法は、その画面の下部に記載しています。" & ControlChars.CrLf & _
        "⑤太陽・構成は太・構・説明に説明を記載しています。" & ControlChars.CrLf & "⑥風力発電、水力発電、クランプメーターに、それぞれの簡単な説明を記載しています。" & _
        ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "PocketPC版の場合" & ControlChars.CrLf & "①設定で、起動ページと入力モードの設定が可能。入力モードの動" & _
        "作がおかしい場合は、なしを選択してください。" & ControlChars.CrLf & "②入力項目をクリックするとInputPanelを表示。それ以外をクリックするとInputPa" & _
        "nelは閉じる。ダブルクリックすると入力値を全選択する。" & ControlChars.CrLf & "③注意)PocketPCにより表示範囲に差があり、文字列の一部が欠けたり、リスト" & _
        "ボックスの表示行数が変わる場合がある。" & ControlChars.CrLf & ControlChars.CrLf & "PocketPC & Windows 共通版の場" & _
        "合" & ControlChars.CrLf & "①設定で、起動ページの設定が可能。" & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "注意事項" & ControlChars.CrLf & "①このソフトは、私がベラン" & _
        "ダ太陽光発電に挑戦しようとして調べたことを備忘記録のつもりで作成しました。" & ControlChars.CrLf & "　私自身、電気関係は素人ですので、実際に太陽光発電などを行う" & _
        "場合は、インターネットや専門書を参照してください。"
        Me.TPTyo.Controls.Add(Me.TextBoxTyo)
        Me.TPTyo.Location = New System.Drawing.Point(4, 4)
        Me.TPTyo.Size = New System.Drawing.Size(240, 245)
        Me.TPTyo.Text = "著作権"
        Me.TextBoxTyo.Location = New System.Drawing.Point(2, 4)
        Me.TextBoxTyo.Multiline = True
        Me.TextBoxTyo.ReadOnly = True
        Me.TextBoxTyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTyo.Size = New System.Drawing.Size(236, 236)
        Me.TextBoxTyo.Text = "著作権と免責事項" & ControlChars.CrLf & "このソフトはフリーソフトです。" & ControlChars.CrLf & "①著作権は" & _
        "、作成者の山田（やまだ）にあります。" & ControlChars.CrLf & "②このソフト（一部や全部）の、他への転用を禁じます。" & ControlChars.CrLf & _
        "③配布は、できるだけ http://eco-author.example/ からのダウンロードでお願いします。" & ControlChars.CrLf & "　雑誌・書籍" & _
        "などの場合は、事前に http://eco-author.example/ の お問い合わせ より、その旨メールをくださればコピーでの配布を許可します。（稀にお断りする場合もあります）" & _
        ControlChars.CrLf & "④免責事項は、このソフトを利用した結果における損害の如何なる責任も作成者は負いません。" & ControlChars.CrLf & "　また、バグ修正や" & _
        "バージョンアップ、サポート義務も負いません。"
        Me.ClientSize = New System.Drawing.Size(248, 270)
        Me.Controls.Add(Me.TabControlPoECO)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu
        Me.Text = "ポエコ v1.1.0 cf1f1"
    End Sub
End Class
