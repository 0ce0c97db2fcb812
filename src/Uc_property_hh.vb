<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uc_property_hh
    Inherits System.Windows.Forms.UserControl

    'Windows 窗体设计器所必需的
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field may be the target of Handles clauses. Assigning a different control to
    ''' one moves those handlers: they are removed from the old control and attached to the new one.
    ''' Assigning Nothing detaches them all. Renaming a field means renaming it in every Handles
    ''' clause that names it, as well as in the layout code.
    ''' </summary>
    Friend WithEvents _tabControlMain As System.Windows.Forms.TabControl
    ''' <summary>
    ''' With the default DropDown style, Text can hold typed input that is not in Items.
    ''' SelectedIndex is then -1 and SelectedItem is Nothing, so code reading the choice has to
    ''' handle both the typed text and the missing selection.
    ''' </summary>
    Friend WithEvents _floatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _twInput As System.Windows.Forms.TextBox
    Friend WithEvents _backgroundRepeatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _backgroundPositionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _backgroundWidthInput As System.Windows.Forms.TextBox
    Friend WithEvents _includeFileInput As System.Windows.Forms.TextBox
    Friend WithEvents _urlInput As System.Windows.Forms.TextBox
    Friend WithEvents _urlTargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _titleInput As System.Windows.Forms.TextBox
    Friend WithEvents _autoHeightCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _backgroundColorPicker As uc_select_color
    Friend WithEvents _borderStyleCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that must lie between Minimum and Maximum. Assigning a
    ''' value outside that range throws ArgumentOutOfRangeException, so a value read back from saved
    ''' settings should be clamped first. Converting Value with CInt rounds halves to even, so 2.5
    ''' gives 2 and 3.5 gives 4.
    ''' </summary>
    Friend WithEvents _borderWidthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _borderColorPicker As uc_select_color
    Friend WithEvents _isOutDivCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _thInput As System.Windows.Forms.TextBox
    Friend WithEvents _tyInput As System.Windows.Forms.TextBox
    Friend WithEvents _txInput As System.Windows.Forms.TextBox
    Friend WithEvents _tnameInput As System.Windows.Forms.TextBox
    Friend WithEvents _cutIsShowCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _tlockCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _isImgCheck As System.Windows.Forms.CheckBox
    Friend WithEvents is_bg_repert_y As System.Windows.Forms.CheckBox
    Friend WithEvents _isBgRepeatXCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _isBgOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _propertiesTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _label56 As System.Windows.Forms.Label
    Friend WithEvents _panel7 As System.Windows.Forms.Panel
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label47 As System.Windows.Forms.Label
    Friend WithEvents _label48 As System.Windows.Forms.Label
    Friend WithEvents _panel6 As System.Windows.Forms.Panel
    Friend WithEvents _label43 As System.Windows.Forms.Label
    Friend WithEvents _button31 As System.Windows.Forms.Button
    Friend WithEvents _button32 As System.Windows.Forms.Button
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _button8 As System.Windows.Forms.Button
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _label42 As System.Windows.Forms.Label
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _button19 As System.Windows.Forms.Button
    Friend WithEvents _panel4 As System.Windows.Forms.Panel
    Friend WithEvents _label40 As System.Windows.Forms.Label
    Friend WithEvents _button6 As System.Windows.Forms.Button
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents lbl_tip As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents _label46 As System.Windows.Forms.Label
    Friend WithEvents _linkDistanceTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents _label63 As System.Windows.Forms.Label
    Friend WithEvents _groupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents _paddingUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label73 As System.Windows.Forms.Label
    Friend WithEvents _paddingBottomUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label71 As System.Windows.Forms.Label
    Friend WithEvents _paddingRightUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label72 As System.Windows.Forms.Label
    Friend WithEvents _paddingTopUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label70 As System.Windows.Forms.Label
    Friend WithEvents _paddingLeftUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents _label68 As System.Windows.Forms.Label
    Friend WithEvents _label67 As System.Windows.Forms.Label
    Friend WithEvents _label66 As System.Windows.Forms.Label
    Friend WithEvents _label65 As System.Windows.Forms.Label
    Friend WithEvents _label64 As System.Windows.Forms.Label
    Friend WithEvents _groupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents _linkActiveColor As uc_select_color
    Friend WithEvents _linkHoverColor As uc_select_color
    Friend WithEvents _linkVisitedColor As uc_select_color
    Friend WithEvents _linkNormalColor As uc_select_color
    Friend WithEvents _label61 As System.Windows.Forms.Label
    Friend WithEvents _label59 As System.Windows.Forms.Label
    Friend WithEvents _label60 As System.Windows.Forms.Label
    Friend WithEvents _label58 As System.Windows.Forms.Label
    Friend WithEvents _label62 As System.Windows.Forms.Label
    Friend WithEvents _textDecorationCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _textTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _button5 As System.Windows.Forms.Button
    Friend WithEvents _button34 As System.Windows.Forms.Button
    Friend WithEvents _isBoldCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _fontSizeUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _textAlignCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _wordInput As System.Windows.Forms.TextBox
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _fontColorPicker As uc_select_color
    Friend WithEvents _dropdownTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _menuBackgroundColorPicker As uc_select_color
    Friend WithEvents _menuFontBoldCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _menuFontSizeUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label45 As System.Windows.Forms.Label
    Friend WithEvents _menuContentInput As System.Windows.Forms.TextBox
    Friend WithEvents _button14 As System.Windows.Forms.Button
    Friend WithEvents _isMenuCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _label44 As System.Windows.Forms.Label
    Friend WithEvents _webControlTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _scrollTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _scrollContentInput As System.Windows.Forms.TextBox
    Friend WithEvents _button16 As System.Windows.Forms.Button
    Friend WithEvents _scrollStyleList As System.Windows.Forms.ListBox
    Friend WithEvents _isScrollCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _label32 As System.Windows.Forms.Label
    Friend WithEvents _slidingDoorTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _javascriptTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _button43 As System.Windows.Forms.Button
    Friend WithEvents _jsConditionInput As System.Windows.Forms.TextBox
    Friend WithEvents _button41 As System.Windows.Forms.Button
    Friend WithEvents _jsBankCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _jsUrlCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _jsEmailCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _jsNumberCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _jsDateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _jsNullCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _effectsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _tabControlEffects As System.Windows.Forms.TabControl
    Friend WithEvents _tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents _javascriptAction1 As uc_javascrpt_action
    Friend WithEvents _tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents _javascriptAction2 As uc_javascrpt_action
    Friend WithEvents _tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents _javascriptAction3 As uc_javascrpt_action
    Friend WithEvents _positionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _groupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons exclude each other only among siblings in the same parent container. The parent
    ''' each one is given in layout decides which of these radio fields form a single choice, and
    ''' moving one to another panel or group box makes it independent of the rest.
    ''' </summary>
    Friend WithEvents _displayHideRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _displayShowRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _preLoadPicCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _label53 As System.Windows.Forms.Label
    Friend WithEvents _filterTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _label50 As System.Windows.Forms.Label
    Friend WithEvents _filterAlphaUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label49 As System.Windows.Forms.Label
    Friend WithEvents _flashSwitchTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _swfShowTitleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _swfFilesInput As System.Windows.Forms.TextBox
    Friend WithEvents _swfSwitchCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button13 As System.Windows.Forms.Button
    Friend WithEvents _label38 As System.Windows.Forms.Label
    Friend WithEvents _videoTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _videoTypeSwfRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _videoTypeFlvRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _videoTypeRmRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _videoTypeWmvRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _videoFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label41 As System.Windows.Forms.Label
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _videoFileInput As System.Windows.Forms.TextBox
    Friend WithEvents _label39 As System.Windows.Forms.Label
    Friend WithEvents _isVideoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _insertTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents _button47 As System.Windows.Forms.Button
    Friend WithEvents _insertDataEditCodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _insertDataAddEditTableInput As System.Windows.Forms.TextBox
    Friend WithEvents _button46 As System.Windows.Forms.Button
    Friend WithEvents _label57 As System.Windows.Forms.Label
    Friend WithEvents _insertDataAddEditCodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _insertDataAddCodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents _isFlashCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button40 As System.Windows.Forms.Button
    Friend WithEvents _flashTransparentCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button39 As System.Windows.Forms.Button
    Friend WithEvents _flashFileInput As System.Windows.Forms.TextBox
    Friend WithEvents _groupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents _insertPicCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button37 As System.Windows.Forms.Button
    Friend WithEvents _insertPicUrlInput As System.Windows.Forms.TextBox
    Friend WithEvents _button38 As System.Windows.Forms.Button
    Friend WithEvents _outputTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _richTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Because each dialog is kept as a single field, settings such as FileName, Filter,
    ''' InitialDirectory and Color carry over from one ShowDialog call to the next unless reset. The
    ''' chosen value is only meaningful when ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents _openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _colorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents _menuWidthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label99 As System.Windows.Forms.Label
    Friend WithEvents _menuColorPicker As uc_select_color
    Friend WithEvents _label100 As System.Windows.Forms.Label
    Friend WithEvents _menuSpaceBgPicker As uc_img_select
    Friend WithEvents _label101 As System.Windows.Forms.Label
    Friend WithEvents _panel2 As System.Windows.Forms.Panel
    Friend WithEvents _menuBorderWidthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _menuBorderColorPicker As uc_select_color
    Friend WithEvents _label103 As System.Windows.Forms.Label
    Friend WithEvents _label104 As System.Windows.Forms.Label
    Friend WithEvents _label105 As System.Windows.Forms.Label
    Friend WithEvents _panel3 As System.Windows.Forms.Panel
    Friend WithEvents _menuSpaceBgHeightUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label102 As System.Windows.Forms.Label
    Friend WithEvents _label106 As System.Windows.Forms.Label
    Friend WithEvents _swfSwitchColorPicker As uc_select_color
    Friend WithEvents _label108 As System.Windows.Forms.Label
    Friend WithEvents _swfSwitchBgColorPicker As uc_select_color
    Friend WithEvents _label107 As System.Windows.Forms.Label
    Friend WithEvents _swfSwitchButtonColorPicker As uc_select_color
    Friend WithEvents _label109 As System.Windows.Forms.Label
    Friend WithEvents _groupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _label111 As System.Windows.Forms.Label
    Friend WithEvents _label110 As System.Windows.Forms.Label
    Friend WithEvents _label112 As System.Windows.Forms.Label
    Friend WithEvents _selectColor2 As uc_select_color
    Friend WithEvents _panel12 As System.Windows.Forms.Panel
    Friend WithEvents _numericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _selectColor1 As uc_select_color
    Friend WithEvents _label114 As System.Windows.Forms.Label
    Friend WithEvents _label115 As System.Windows.Forms.Label
    Friend WithEvents _label116 As System.Windows.Forms.Label
    Friend WithEvents _checkBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _numericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label113 As System.Windows.Forms.Label
    Friend WithEvents _label117 As System.Windows.Forms.Label
    Friend WithEvents _button18 As System.Windows.Forms.Button
    Friend WithEvents _button17 As System.Windows.Forms.Button
    Friend WithEvents _button21 As System.Windows.Forms.Button
    Friend WithEvents _menuHtmlContent1Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _menuHtmlContentRadio As System.Windows.Forms.RadioButton
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents _menuHeightInput As System.Windows.Forms.TextBox
    Friend WithEvents _statusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' ToolStripStatusLabel is a ToolStripItem, not a Control. It sits in the StatusStrip's Items
    ''' collection and is not reached by code that walks the Controls collection.
    ''' </summary>
    Friend WithEvents _toolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _toolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _groupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents _label121 As System.Windows.Forms.Label
    Friend WithEvents _label120 As System.Windows.Forms.Label
    Friend WithEvents _button25 As System.Windows.Forms.Button
    Friend WithEvents _button26 As System.Windows.Forms.Button
    Friend WithEvents _button23 As System.Windows.Forms.Button
    Friend WithEvents _button24 As System.Windows.Forms.Button
    Friend WithEvents _htmlLastInput As System.Windows.Forms.TextBox
    Friend WithEvents _htmlPreInput As System.Windows.Forms.TextBox
    Friend WithEvents _wAutoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _w100Check As System.Windows.Forms.CheckBox
    Friend WithEvents _scrollStyleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label122 As System.Windows.Forms.Label
    Friend WithEvents _toolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _groupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents _passwordRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _checkboxRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _textboxRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _radioTypeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _comboxRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _textareaRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _buttonImgRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _labelTypeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _dataListRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents _dataRepeaterRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' With the library defaults, Minimum is 0 and Maximum is 100. A column count of zero can
    ''' therefore be entered unless the layout raises Minimum, and anything dividing by this value
    ''' has to handle zero.
    ''' </summary>
    Friend WithEvents _dataListColumnNumUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _groupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents _button30 As System.Windows.Forms.Button
    Friend WithEvents _button28 As System.Windows.Forms.Button
    Friend WithEvents _ctlItemsInput As System.Windows.Forms.TextBox
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _ctlNameInput As System.Windows.Forms.TextBox
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _controlCaptionInput As System.Windows.Forms.TextBox
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _textboxColorPicker As uc_select_color
    Friend WithEvents _textboxTipInput As System.Windows.Forms.TextBox
    Friend WithEvents _label123 As System.Windows.Forms.Label
    Friend WithEvents _label124 As System.Windows.Forms.Label
    Friend WithEvents _label125 As System.Windows.Forms.Label
    Friend WithEvents _label127 As System.Windows.Forms.Label
    Friend WithEvents _label126 As System.Windows.Forms.Label
    Friend WithEvents _lineHeightInput As System.Windows.Forms.TextBox
    Friend WithEvents _groupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents _label128 As System.Windows.Forms.Label
    Friend WithEvents _fontFamilyCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _cssNameStyleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label129 As System.Windows.Forms.Label
    Friend WithEvents _propertyTab1 As uc_property_tab
    Friend WithEvents _tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents _specialEffectsInput As System.Windows.Forms.TextBox
    Friend WithEvents _pictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents _specialEffects0Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _button53 As System.Windows.Forms.Button
    Friend WithEvents _specialEffectsContentInput As System.Windows.Forms.TextBox
    Friend WithEvents _specialEffects1Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _pictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' These public fields are not declared WithEvents, so no Handles clause can name them. Their
    ''' events have to be hooked with AddHandler. Assigning a new object to one leaves any handlers
    ''' on the old object in place and puts none on the new one. Each field holds Nothing until some
    ''' code assigns it, so any reader has to allow for that.
    ''' </summary>
    Public Ctl_cut1 As CutControl
    Public TreeView1 As System.Windows.Forms.TreeView
    Public dlg_border As dlg_border
    ''' <summary>
    ''' Identifiers in Chinese characters are valid in Visual Basic. Renaming one of these public
    ''' members changes the class's public surface and breaks any code outside this class that
    ''' refers to it.
    ''' </summary>
    Public 背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public 图片ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public 横向重复背景ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public 纵向重复背景ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Being Private and not WithEvents, these are reachable only inside this class, hold Nothing
    ''' until assigned, and need AddHandler for any events.
    ''' </summary>
    Private _legacyStatusBar As System.Windows.Forms.StatusBar
    Private _nameDialog As dlg_name
    Private _subjectDialog As dlg_set_subject
End Class
