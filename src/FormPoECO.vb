Partial Public Class FormPoECO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents fields are Nothing until assigned. Assigning a control attaches its
    ''' Handles-clause handlers, and assigning a different one detaches them from the old control
    ''' first.
    ''' </summary>
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Every field here is Friend, so any code in the same assembly can read or change these
    ''' controls, not only this form. A TabPage shows as a tab only while it sits in a TabControl's
    ''' TabPages collection. Setting its Visible to False or calling Hide does not remove the tab
    ''' header, so a page is shown or hidden by adding it to or removing it from that collection.
    ''' </summary>
    Friend WithEvents TPSet1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' SelectedIndex is -1 while no item is selected, so code that reads the selection must handle
    ''' that case before indexing into the Items collection.
    ''' </summary>
    Friend WithEvents ListBoxTa1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A Label only displays text and takes no input. Its Text can be reassigned at run time to
    ''' show results, and doing so raises no user-input events.
    ''' </summary>
    Friend WithEvents LabelTa3 As System.Windows.Forms.Label
    Friend WithEvents LabelTa2 As System.Windows.Forms.Label
    Friend WithEvents LabelTa1 As System.Windows.Forms.Label
    Friend WithEvents LabelTa5 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox's Text is always a String, so a number typed here must be parsed before use.
    ''' Parsing methods such as Integer.Parse throw on text that is not a number, including a box
    ''' left blank, so input should be checked or parsed with TryParse.
    ''' </summary>
    Friend WithEvents TextBoxTa4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTa3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTa2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTa1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTa8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTa7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelTa11 As System.Windows.Forms.Label
    Friend WithEvents LabelTa10 As System.Windows.Forms.Label
    Friend WithEvents LabelTa9 As System.Windows.Forms.Label
    Friend WithEvents LabelTa6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Checking one RadioButton clears the others in its container. CheckedChanged then fires on
    ''' both the button that became checked and the one that was cleared, so a handler meant to act
    ''' once per choice must test Checked first.
    ''' </summary>
    Friend WithEvents RadioButtonSyoki31 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A MenuItem appears under the MainMenu only after it is added to the MenuItems collection of
    ''' the menu or of a parent item. That nesting decides where the item shows, not the order of
    ''' these field declarations.
    ''' </summary>
    Friend WithEvents MenuItemDen As System.Windows.Forms.MenuItem
    Friend WithEvents RadioButtonSyoki35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki38 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A RadioButton is exclusive only with buttons in the same container, so moving a button to
    ''' another panel changes which choices it competes with.
    ''' </summary>
    Friend WithEvents PanelSyoki3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The order of these declarations has no effect on the screen. Parent, Location and TabIndex,
    ''' set when the controls are built, decide where each control sits and the order in which focus
    ''' moves.
    ''' </summary>
    Friend WithEvents RadioButtonSyoki39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki34 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Nothing forces a group of radio buttons to start with one checked. If none is checked, the
    ''' group has no choice, and code reading it must allow for that.
    ''' </summary>
    Friend WithEvents PanelSyoki4 As System.Windows.Forms.Panel
    Friend WithEvents LabelSyoki5 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button whose Enabled is False raises no Click, so disabling it is enough to keep its
    ''' handler from running while an action is not allowed.
    ''' </summary>
    Friend WithEvents ButtonTa2 As System.Windows.Forms.Button
    Friend WithEvents ButtonTa1 As System.Windows.Forms.Button
    Friend WithEvents LabelTa8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTa6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelTa7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTa5 As System.Windows.Forms.TextBox
    Friend WithEvents MIList As System.Windows.Forms.MenuItem
    Friend WithEvents MI42 As System.Windows.Forms.MenuItem
    Friend WithEvents MI41 As System.Windows.Forms.MenuItem
    Friend WithEvents MI13 As System.Windows.Forms.MenuItem
    Friend WithEvents MI12 As System.Windows.Forms.MenuItem
    Friend WithEvents MI11 As System.Windows.Forms.MenuItem
    Friend WithEvents MI1 As System.Windows.Forms.MenuItem
    Friend WithEvents MIEnd As System.Windows.Forms.MenuItem
    Friend WithEvents MIPoEHoz As System.Windows.Forms.MenuItem
    Friend WithEvents MIPoEYom As System.Windows.Forms.MenuItem
    Friend WithEvents MIVer As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTyo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSou As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MIFile As System.Windows.Forms.MenuItem
    Friend WithEvents LabelTa4 As System.Windows.Forms.Label
    Friend WithEvents LabelDen7 As System.Windows.Forms.Label
    Friend WithEvents LabelTa17 As System.Windows.Forms.Label
    Friend WithEvents MenuItemCla As System.Windows.Forms.MenuItem
    Friend WithEvents TextBoxCla1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The PictureBox draws whatever Image is assigned to it. Replacing that Image does not dispose
    ''' the previous bitmap, so code that loads images repeatedly has to dispose the old one itself.
    ''' </summary>
    Friend WithEvents PictureBoxCla1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Controls on a tab page that is not selected still exist and keep their values. Text typed on
    ''' one tab therefore stays there when the user moves to another tab and back.
    ''' </summary>
    Friend WithEvents TPCla As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxDen8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonSyoki27 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxDen6 As System.Windows.Forms.TextBox
    Friend WithEvents TPDen As System.Windows.Forms.TabPage
    Friend WithEvents TPTaiKeiSet As System.Windows.Forms.TabPage
    Friend WithEvents MenuItemSui As System.Windows.Forms.MenuItem
    Friend WithEvents TPTaiKei As System.Windows.Forms.TabPage
    Friend WithEvents TPTaiKouSet As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxDen7 As System.Windows.Forms.TextBox
    Friend WithEvents TPTaiKou As System.Windows.Forms.TabPage
    Friend WithEvents MenuItemTaKouSet As System.Windows.Forms.MenuItem
    Friend WithEvents TextBoxTaKeSet1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTaKoSet1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelTa16 As System.Windows.Forms.Label
    Friend WithEvents MenuItemTaKeiSet As System.Windows.Forms.MenuItem
    Friend WithEvents LabelTa15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTa9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDen15 As System.Windows.Forms.Label
    Friend WithEvents LabelTa13 As System.Windows.Forms.Label
    Friend WithEvents LabelTa12 As System.Windows.Forms.Label
    Friend WithEvents TPFuu As System.Windows.Forms.TabPage
    Friend WithEvents PictureBoxTaKou As System.Windows.Forms.PictureBox
    Friend WithEvents LabelTaKou As System.Windows.Forms.Label
    Friend WithEvents TextBoxSou As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTyo As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemSet1 As System.Windows.Forms.MenuItem
    Friend WithEvents LabelDen14 As System.Windows.Forms.Label
    Friend WithEvents MenuItemTaKei As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTaKou As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIdo As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' SelectedIndexChanged fires when the user switches tabs and also when code sets SelectedIndex
    ''' or SelectedTab. A handler that changes the tab itself can therefore run again from within
    ''' its own call.
    ''' </summary>
    Friend WithEvents TabControlPoECO As System.Windows.Forms.TabControl
    Friend WithEvents TPTyo As System.Windows.Forms.TabPage
    Friend WithEvents TPSou As System.Windows.Forms.TabPage
    Friend WithEvents LabelSyoki1 As System.Windows.Forms.Label
    Friend WithEvents TPSui As System.Windows.Forms.TabPage
    Friend WithEvents LabelSyoki2 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonSyoki1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxDen11 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonSyoki4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki6 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelSyoki1 As System.Windows.Forms.Panel
    Friend WithEvents LabelSyoki3 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonSyoki12 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBoxFuu1 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonSyoki13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki11 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelSyoki2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonSyoki22 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxDen5 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonSyoki23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki26 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Setting Text from code raises TextChanged just as typing does. A TextChanged handler that
    ''' rewrites this same box's Text triggers itself again, so it needs a guard to stop the repeat.
    ''' </summary>
    Friend WithEvents TextBoxFuu1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonSyoki25 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBoxSui1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBoxSui1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Pressing Enter clicks this button only if it is assigned as the form's AcceptButton.
    ''' Otherwise the user must click it, or focus it and press Space.
    ''' </summary>
    Friend WithEvents ButtonDen1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxDen3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDen2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDen1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDen4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDen8 As System.Windows.Forms.Label
    Friend WithEvents LabelDen6 As System.Windows.Forms.Label
    Friend WithEvents LabelDen3 As System.Windows.Forms.Label
    Friend WithEvents LabelDen2 As System.Windows.Forms.Label
    Friend WithEvents LabelDen5 As System.Windows.Forms.Label
    Friend WithEvents LabelDen4 As System.Windows.Forms.Label
    Friend WithEvents MenuItemFuu As System.Windows.Forms.MenuItem
    Friend WithEvents LabelDen1 As System.Windows.Forms.Label
    Friend WithEvents LabelDen10 As System.Windows.Forms.Label
    Friend WithEvents LabelDen9 As System.Windows.Forms.Label
    Friend WithEvents LabelDen13 As System.Windows.Forms.Label
    Friend WithEvents LabelDen12 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label with AutoSize turned off cuts off text wider than its bounds. Longer messages need a
    ''' larger label or AutoSize turned on.
    ''' </summary>
    Friend WithEvents LabelDen11 As System.Windows.Forms.Label

    ''' <summary>
    ''' In VB the 5 is the last index, not the count, so this array holds six Integers (indices 0
    ''' through 5), all starting at 0.
    ''' </summary>
    Dim SyoSet(5) As Integer

    'Program PoE用のデーター格納する場所｜\Program Files\ProgramPoE(CE)｜が削除できない
    Dim WaCreDir As String
    '全てのプロジェクトが \Program Filesフォルダーに保存される
    Dim FullFileName As String = "PoECO1.xml"

    ''' <summary>
    ''' Starts True, while the other fields here start at their type's default value.
    ''' </summary>
    Dim DisplyFg As Boolean = True
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim Disply As Integer

    ''' <summary>
    ''' Starts False until assigned.
    ''' </summary>
    Dim V12V24V48Fg As Boolean

    ''' <summary>
    ''' Entry point of the application.
    ''' </summary>
    Public Shared Sub Main()
        ' Run shows the form and keeps processing its messages until the form closes. Only then
        ' does Main return and the program end.
        Application.Run(New FormPoECO())
    End Sub

    ''' <summary>
    ''' Code added here that uses the control fields belongs after InitializeComponent, since the
    ''' fields are Nothing until assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards to the base Form, which disposes the controls in its Controls collection.
    ''' Anything else this form comes to own must be released here before that call.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when the call comes through Dispose and False when it comes from the
        ' finalizer. Managed objects such as controls or bitmaps should be released only in the
        ' True case, while this base call must still run in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
