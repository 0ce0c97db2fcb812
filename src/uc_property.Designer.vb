<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uc_property
    Inherits System.Windows.Forms.UserControl

    Private _components As System.ComponentModel.IContainer
    Friend WithEvents _tabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents _floatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _twBox As System.Windows.Forms.TextBox
    Friend WithEvents _backgroundRepeatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _backgroundPositionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _backgroundWidthBox As System.Windows.Forms.TextBox
    Friend WithEvents _includeFileBox As System.Windows.Forms.TextBox
    Friend WithEvents _urlBox As System.Windows.Forms.TextBox
    Friend WithEvents _urlTargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _titleBox As System.Windows.Forms.TextBox
    Friend WithEvents _heightAutoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _backgroundColorPicker As welvidor.uc_select_color
    Friend WithEvents _borderStyleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _borderWidthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _borderColorPicker As welvidor.uc_select_color
    Friend WithEvents _isOutDivCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _thBox As System.Windows.Forms.TextBox
    Friend WithEvents _tyBox As System.Windows.Forms.TextBox
    Friend WithEvents _txBox As System.Windows.Forms.TextBox
    Friend WithEvents _tnameBox As System.Windows.Forms.TextBox
    Friend WithEvents _cutIsShowCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _tlockCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _isImgCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _isBgRepeatYCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _isBgRepeatXCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _isBgOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _normalPropertiesTab As System.Windows.Forms.TabPage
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
    Friend WithEvents _tipLabel As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents _label46 As System.Windows.Forms.Label
    Friend WithEvents _linkDistanceTab As System.Windows.Forms.TabPage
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
    Friend WithEvents _label69 As System.Windows.Forms.Label
    Friend WithEvents _label68 As System.Windows.Forms.Label
    Friend WithEvents _label67 As System.Windows.Forms.Label
    Friend WithEvents _label66 As System.Windows.Forms.Label
    Friend WithEvents _label65 As System.Windows.Forms.Label
    Friend WithEvents _label64 As System.Windows.Forms.Label
    Friend WithEvents _groupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents _linkActiveColor As welvidor.uc_select_color
    Friend WithEvents _linkHoverColor As welvidor.uc_select_color
    Friend WithEvents _linkVisitedColor As welvidor.uc_select_color
    Friend WithEvents _linkNormalColor As welvidor.uc_select_color
    Friend WithEvents _label61 As System.Windows.Forms.Label
    Friend WithEvents _label59 As System.Windows.Forms.Label
    Friend WithEvents _label60 As System.Windows.Forms.Label
    Friend WithEvents _label58 As System.Windows.Forms.Label
    Friend WithEvents _label62 As System.Windows.Forms.Label
    Friend WithEvents _textDecorationCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _textTab As System.Windows.Forms.TabPage
    Friend WithEvents _button5 As System.Windows.Forms.Button
    Friend WithEvents _button34 As System.Windows.Forms.Button
    Friend WithEvents _isBoldCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _fontSizeUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _textAlignCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _fontColorPicker As welvidor.uc_select_color
    Friend WithEvents _dataSourceTab As System.Windows.Forms.TabPage
    Friend WithEvents _panel11 As System.Windows.Forms.Panel
    Friend WithEvents _isPagesContentCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _panel9 As System.Windows.Forms.Panel
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents _dataOrderByCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label29 As System.Windows.Forms.Label
    Friend WithEvents _dataOrderFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label28 As System.Windows.Forms.Label
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _button15 As System.Windows.Forms.Button
    Friend WithEvents _dataTjBox As System.Windows.Forms.TextBox
    Friend WithEvents _dataTopNumUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _dataTableBox As System.Windows.Forms.TextBox
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _isPagesNumCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _dataTab As System.Windows.Forms.TabPage
    Friend WithEvents _isDataBannerCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _panel10 As System.Windows.Forms.Panel
    Friend WithEvents _linkFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label26 As System.Windows.Forms.Label
    Friend WithEvents _templateItemFieldIdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _button11 As System.Windows.Forms.Button
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _button12 As System.Windows.Forms.Button
    Friend WithEvents _dataLinkTargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _dataLinkBox As System.Windows.Forms.TextBox
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _panel8 As System.Windows.Forms.Panel
    Friend WithEvents _titleFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _altFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label52 As System.Windows.Forms.Label
    Friend WithEvents _imgFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label51 As System.Windows.Forms.Label
    Friend WithEvents _label27 As System.Windows.Forms.Label
    Friend WithEvents _panel5 As System.Windows.Forms.Panel
    Friend WithEvents _isTxtToHtmlCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _dataAjaxUpdateShowFieldCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _dataAjaxShowFieldCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _lastWordBox As System.Windows.Forms.TextBox
    Friend WithEvents _label37 As System.Windows.Forms.Label
    Friend WithEvents _preWordBox As System.Windows.Forms.TextBox
    Friend WithEvents _label36 As System.Windows.Forms.Label
    Friend WithEvents _fieldLenUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _isSubstringCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _dropdownTab As System.Windows.Forms.TabPage
    Friend WithEvents _menuBgColorPicker As welvidor.uc_select_color
    Friend WithEvents _menuFontBoldCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _menuFontSizeUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label45 As System.Windows.Forms.Label
    Friend WithEvents _menuContentBox As System.Windows.Forms.TextBox
    Friend WithEvents _menuContentItemButton As System.Windows.Forms.Button
    Friend WithEvents _isMenuCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _label44 As System.Windows.Forms.Label
    Friend WithEvents _webControlTab As System.Windows.Forms.TabPage
    Friend WithEvents _scrollTab As System.Windows.Forms.TabPage
    Friend WithEvents _scrollContentBox As System.Windows.Forms.TextBox
    Friend WithEvents _button16 As System.Windows.Forms.Button
    Friend WithEvents _isScrollCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _label32 As System.Windows.Forms.Label
    Friend WithEvents _slidingDoorTab As System.Windows.Forms.TabPage
    Friend WithEvents _effectsTab As System.Windows.Forms.TabPage
    Friend WithEvents _tabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents _tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents _javascriptAction1 As welvidor.uc_javascrpt_action
    Friend WithEvents _tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents _javascriptAction2 As welvidor.uc_javascrpt_action
    Friend WithEvents _tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents _javascriptAction3 As welvidor.uc_javascrpt_action
    Friend WithEvents _positionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents _displayHideRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _displayShowRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _preLoadPicCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _label53 As System.Windows.Forms.Label
    Friend WithEvents _filterTab As System.Windows.Forms.TabPage
    Friend WithEvents _label50 As System.Windows.Forms.Label
    Friend WithEvents _filterAlphaUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label49 As System.Windows.Forms.Label
    Friend WithEvents _flashSwitchTab As System.Windows.Forms.TabPage
    Friend WithEvents _isSwfSwitchCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _videoTab As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _vedioTypeSwfRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _vedioTypeFlvRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _vedioTypeRmRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _vedioTypeWmvRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _vedioFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label41 As System.Windows.Forms.Label
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _vedioFileBox As System.Windows.Forms.TextBox
    Friend WithEvents _label39 As System.Windows.Forms.Label
    Friend WithEvents _isVedioCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _insertTab As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents _button47 As System.Windows.Forms.Button
    Friend WithEvents _isInsertDataEditCodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _insertDataAddEditCodeTableBox As System.Windows.Forms.TextBox
    Friend WithEvents _button46 As System.Windows.Forms.Button
    Friend WithEvents _label57 As System.Windows.Forms.Label
    Friend WithEvents _isInsertDataAddEditCodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _isInsertDataAddCodeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents _isFlashCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button40 As System.Windows.Forms.Button
    Friend WithEvents _isFlashTransparentCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button39 As System.Windows.Forms.Button
    Friend WithEvents _flashFileBox As System.Windows.Forms.TextBox
    Friend WithEvents _groupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents _isInsertPicCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button37 As System.Windows.Forms.Button
    Friend WithEvents _insertPicUrlBox As System.Windows.Forms.TextBox
    Friend WithEvents _button38 As System.Windows.Forms.Button
    Friend WithEvents _ajaxTab As System.Windows.Forms.TabPage
    Friend WithEvents _button33 As System.Windows.Forms.Button
    Friend WithEvents _button36 As System.Windows.Forms.Button
    Friend WithEvents _ajaxUpdateShowFieldBox As System.Windows.Forms.TextBox
    Friend WithEvents _label55 As System.Windows.Forms.Label
    Friend WithEvents _button7 As System.Windows.Forms.Button
    Friend WithEvents _button27 As System.Windows.Forms.Button
    Friend WithEvents _ajaxShowFieldBox As System.Windows.Forms.TextBox
    Friend WithEvents _label54 As System.Windows.Forms.Label
    Friend WithEvents _outputTab As System.Windows.Forms.TabPage
    Friend WithEvents _richTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents _serverEventTab As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents _button48 As System.Windows.Forms.Button
    Friend WithEvents _serverClickBox As System.Windows.Forms.RichTextBox
    Friend WithEvents _button44 As System.Windows.Forms.Button
    Friend WithEvents _button45 As System.Windows.Forms.Button
    Friend WithEvents _openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _colorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents _uploadPathCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label97 As System.Windows.Forms.Label
    Friend WithEvents _menuWidthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label99 As System.Windows.Forms.Label
    Friend WithEvents _menuColorPicker As welvidor.uc_select_color
    Friend WithEvents _label100 As System.Windows.Forms.Label
    Friend WithEvents _menuSpaceBgSelector As welvidor.uc_img_select
    Friend WithEvents _label101 As System.Windows.Forms.Label
    Friend WithEvents _panel2 As System.Windows.Forms.Panel
    Friend WithEvents _menuBorderWidthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _menuBorderColorPicker As welvidor.uc_select_color
    Friend WithEvents _label103 As System.Windows.Forms.Label
    Friend WithEvents _label104 As System.Windows.Forms.Label
    Friend WithEvents _label105 As System.Windows.Forms.Label
    Friend WithEvents _panel3 As System.Windows.Forms.Panel
    Friend WithEvents _menuSpaceBgHeightUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label102 As System.Windows.Forms.Label
    Friend WithEvents _label106 As System.Windows.Forms.Label
    Friend WithEvents _groupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _label111 As System.Windows.Forms.Label
    Friend WithEvents _label110 As System.Windows.Forms.Label
    Friend WithEvents _label112 As System.Windows.Forms.Label
    Friend WithEvents _colorPicker2 As welvidor.uc_select_color
    Friend WithEvents _panel12 As System.Windows.Forms.Panel
    Friend WithEvents _numericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _colorPicker1 As welvidor.uc_select_color
    Friend WithEvents _label114 As System.Windows.Forms.Label
    Friend WithEvents _label115 As System.Windows.Forms.Label
    Friend WithEvents _label116 As System.Windows.Forms.Label
    Friend WithEvents _checkBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents _numericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label113 As System.Windows.Forms.Label
    Friend WithEvents _label117 As System.Windows.Forms.Label
    Friend WithEvents _button18 As System.Windows.Forms.Button
    Friend WithEvents _button17 As System.Windows.Forms.Button
    Friend WithEvents _menuContentDataButton As System.Windows.Forms.Button
    Friend WithEvents _menuHtmlContent1Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _menuHtmlContentRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _label118 As System.Windows.Forms.Label
    Friend WithEvents _menuHeightBox As System.Windows.Forms.TextBox
    Friend WithEvents _dataBannerNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _label119 As System.Windows.Forms.Label
    Friend WithEvents _button22 As System.Windows.Forms.Button
    Friend WithEvents _statusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents _toolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _toolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _groupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents _label121 As System.Windows.Forms.Label
    Friend WithEvents _button25 As System.Windows.Forms.Button
    Friend WithEvents _button26 As System.Windows.Forms.Button
    Friend WithEvents _button23 As System.Windows.Forms.Button
    Friend WithEvents _button24 As System.Windows.Forms.Button
    Friend WithEvents _wAutoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _w100Check As System.Windows.Forms.CheckBox
    Friend WithEvents _scrollStyleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label122 As System.Windows.Forms.Label
    Friend WithEvents _toolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _groupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents _isPasswordRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isCheckboxRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isTextboxRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isRadioRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isComboxRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isTextareaRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isButtonImgRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isLabelRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _isDataListRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents _isDataRepeaterRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _label31 As System.Windows.Forms.Label
    Friend WithEvents _groupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents _button30 As System.Windows.Forms.Button
    Friend WithEvents _button28 As System.Windows.Forms.Button
    Friend WithEvents _ctlItemsBox As System.Windows.Forms.TextBox
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _ctlNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _controlCaptionBox As System.Windows.Forms.TextBox
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _isTextboxColorPicker As welvidor.uc_select_color
    Friend WithEvents _isTextboxTipBox As System.Windows.Forms.TextBox
    Friend WithEvents _label123 As System.Windows.Forms.Label
    Friend WithEvents _label124 As System.Windows.Forms.Label
    Friend WithEvents _label125 As System.Windows.Forms.Label
    Friend WithEvents _label127 As System.Windows.Forms.Label
    Friend WithEvents _label126 As System.Windows.Forms.Label
    Friend WithEvents _lineHeightBox As System.Windows.Forms.TextBox
    Friend WithEvents _groupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents _label128 As System.Windows.Forms.Label
    Friend WithEvents _fontFamilyCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _outPathStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _label129 As System.Windows.Forms.Label
    Friend WithEvents _cssNameStyleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _typeStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _dataListColumnNumUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _toolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents _propertyTab1 As welvidor.uc_property_tab
    Friend WithEvents _noHtmlCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _calcCallCountButton As System.Windows.Forms.Button
    Friend WithEvents _menuBgSelector As welvidor.uc_img_select
    Friend WithEvents _label33 As System.Windows.Forms.Label
    Friend WithEvents _label34 As System.Windows.Forms.Label
    Friend WithEvents _panel13 As System.Windows.Forms.Panel
    Friend WithEvents _label74 As System.Windows.Forms.Label
    Friend WithEvents _label35 As System.Windows.Forms.Label
    Friend WithEvents _menuContentHtmlButton As System.Windows.Forms.Button
    Friend WithEvents _menuDirectionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _bannerPlayer1 As welvidor.bcastr4
    Friend WithEvents _swfSwitchTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _picSwfSwitchBox As System.Windows.Forms.PictureBox
    Friend WithEvents _label38 As System.Windows.Forms.Label
    Friend WithEvents _menuTextAlignCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _imgAutoScaleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _formTab As System.Windows.Forms.TabPage
    Friend WithEvents _label78 As System.Windows.Forms.Label
    Friend WithEvents _label77 As System.Windows.Forms.Label
    Friend WithEvents _formTargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label76 As System.Windows.Forms.Label
    Friend WithEvents _label75 As System.Windows.Forms.Label
    Friend WithEvents _label79 As System.Windows.Forms.Label
    Friend WithEvents _formJsSubmitAction As welvidor.uc_javascrpt_action
    Friend WithEvents _formActionBox As System.Windows.Forms.TextBox
    Friend WithEvents _formEnctypeCombo As CSUST.Data.MultiColumnComboBoxEx
    Friend WithEvents _formMethodCombo As CSUST.Data.MultiColumnComboBoxEx
    Friend WithEvents _button13 As System.Windows.Forms.Button
    Friend WithEvents _button14 As System.Windows.Forms.Button
    Friend WithEvents _button20 As System.Windows.Forms.Button
    Friend WithEvents _button21 As System.Windows.Forms.Button
    Friend WithEvents _button29 As System.Windows.Forms.Button
    Friend WithEvents _richTextContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _cutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _copyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _selectAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _label80 As System.Windows.Forms.Label
    Friend WithEvents _formServerSubmitAction As welvidor.uc_server_action
    Friend WithEvents _label81 As System.Windows.Forms.Label
    Friend WithEvents _ctlBindFieldCombo As CSUST.Data.MultiColumnComboBoxEx
    Friend WithEvents _isHiddenRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _ctlValueBox As System.Windows.Forms.TextBox
    Friend WithEvents _label82 As System.Windows.Forms.Label
    Friend WithEvents _renvezoFieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label83 As System.Windows.Forms.Label
    Friend WithEvents _templateItemFieldTitleCombo As CSUST.Data.MultiColumnComboBoxEx
    Friend WithEvents _panel15 As System.Windows.Forms.Panel
    Friend WithEvents _label85 As System.Windows.Forms.Label
    Friend WithEvents _label84 As System.Windows.Forms.Label
    Friend WithEvents _isControlMoveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _panel14 As System.Windows.Forms.Panel
    Friend WithEvents _button41 As System.Windows.Forms.Button
    Friend WithEvents _button35 As System.Windows.Forms.Button
    Friend WithEvents _controlRightIdBox As System.Windows.Forms.TextBox
    Friend WithEvents _controlLeftIdBox As System.Windows.Forms.TextBox
    Friend WithEvents _button42 As System.Windows.Forms.Button
    Friend WithEvents _button43 As System.Windows.Forms.Button
    Friend WithEvents _groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _nowLinkStyleBox As System.Windows.Forms.RichTextBox
    Friend WithEvents _button49 As System.Windows.Forms.Button
    Friend WithEvents _wordEditor As ICSharpCode.TextEditor.TextEditorControl
    Friend WithEvents _contextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _menuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _label86 As System.Windows.Forms.Label
    Friend WithEvents _htmlLastEditor As ICSharpCode.TextEditor.TextEditorControl
    Friend WithEvents _htmlPreEditor As ICSharpCode.TextEditor.TextEditorControl
    Friend WithEvents _button51 As System.Windows.Forms.Button
    Friend WithEvents _button50 As System.Windows.Forms.Button
    Friend WithEvents _vedioFieldPathCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _label87 As System.Windows.Forms.Label
    Friend WithEvents _button52 As System.Windows.Forms.Button
    Friend WithEvents _scrollStyleList As System.Windows.Forms.ListBox
    Friend WithEvents _effects1Tab As System.Windows.Forms.TabPage
    Friend WithEvents _pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents _button53 As System.Windows.Forms.Button
    Friend WithEvents _pictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents _specialEffectsContentBox As System.Windows.Forms.TextBox
    Friend WithEvents _specialEffectsBox As System.Windows.Forms.TextBox
    Friend WithEvents _specialEffects1Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _specialEffects0Radio As System.Windows.Forms.RadioButton
    Friend WithEvents _groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _label88 As System.Windows.Forms.Label
    Friend WithEvents _label89 As System.Windows.Forms.Label
    Friend WithEvents _ajaxAutoRefreshTimeUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _ajaxAutoRefreshCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _extraStyleTab As System.Windows.Forms.TabPage
    Friend WithEvents _label90 As System.Windows.Forms.Label
    Friend WithEvents _cssOtherEditor As ICSharpCode.TextEditor.TextEditorControl
    Friend WithEvents _panel16 As System.Windows.Forms.Panel
    Friend WithEvents _linkFromFunctionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _button54 As System.Windows.Forms.Button
    Friend WithEvents _radioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents _pictureBox3 As System.Windows.Forms.PictureBox
    Private _isBuilt As Boolean
    Public CutControl1 As CutControl
    Public TreeView1 As System.Windows.Forms.TreeView

    '边框
    Public dlg_border As dlg_border
    '菜单
    Public 背景ToolStripMenuItem As ToolStripMenuItem
    Public 图片ToolStripMenuItem As ToolStripMenuItem
    Public 横向重复背景ToolStripMenuItem As ToolStripMenuItem
    Public 纵向重复背景ToolStripMenuItem1 As ToolStripMenuItem

    Private _statusBar As StatusBar
    Private _nameDialog As dlg_name

    Friend WithEvents tb_name As System.Windows.Forms.TextBox
    Friend WithEvents lb_DIV_width As System.Windows.Forms.Label
    Friend WithEvents lb_div_height As System.Windows.Forms.Label
    Friend WithEvents tb_column As System.Windows.Forms.TextBox
    Friend WithEvents combo_column_model As System.Windows.Forms.ComboBox
    Friend WithEvents clr_column As welvidor.uc_select_color
    Friend WithEvents lbColumRule As System.Windows.Forms.Label
    Friend WithEvents sldColumRule As System.Windows.Forms.TrackBar
    Friend WithEvents combo_link As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._tabControl2 = New System.Windows.Forms.TabControl
        Me._normalPropertiesTab = New System.Windows.Forms.TabPage
        Me._backgroundColorPicker = New welvidor.uc_select_color
        Me.tb_name = New System.Windows.Forms.TextBox
        Me.lb_DIV_width = New System.Windows.Forms.Label
        Me.lb_div_height = New System.Windows.Forms.Label
        Me.tb_column = New System.Windows.Forms.TextBox
        Me.combo_column_model = New System.Windows.Forms.ComboBox
        Me.clr_column = New welvidor.uc_select_color
        Me.lbColumRule = New System.Windows.Forms.Label
        Me.sldColumRule = New System.Windows.Forms.TrackBar
        Me.combo_link = New System.Windows.Forms.ComboBox
        Me._dropdownTab = New System.Windows.Forms.TabPage
        Me._menuBgSelector = New welvidor.uc_img_select
        Me._slidingDoorTab = New System.Windows.Forms.TabPage
        Me._propertyTab1 = New welvidor.uc_property_tab
        Me._flashSwitchTab = New System.Windows.Forms.TabPage
        Me._bannerPlayer1 = New welvidor.bcastr4
        Me._effectsTab = New System.Windows.Forms.TabPage
        Me._javascriptAction1 = New welvidor.uc_javascrpt_action
        Me._serverEventTab = New System.Windows.Forms.TabPage
        Me._formServerSubmitAction = New welvidor.uc_server_action
        Me._tabControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_tabControl2
        '
        Me._tabControl2.Controls.Add(Me._normalPropertiesTab)
        Me._tabControl2.Controls.Add(Me._dropdownTab)
        Me._tabControl2.Controls.Add(Me._slidingDoorTab)
        Me._tabControl2.Controls.Add(Me._flashSwitchTab)
        Me._tabControl2.Controls.Add(Me._effectsTab)
        Me._tabControl2.Controls.Add(Me._serverEventTab)
        Me._tabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me._tabControl2.Name = "_tabControl2"
        '
        '_normalPropertiesTab
        '
        Me._normalPropertiesTab.AutoScroll = True
        Me._normalPropertiesTab.Name = "_normalPropertiesTab"
        Me._normalPropertiesTab.Text = "常规"
        Me._normalPropertiesTab.Controls.Add(Me._backgroundColorPicker)
        Me._backgroundColorPicker.Location = New System.Drawing.Point(6, 6)
        Me._backgroundColorPicker.Name = "_backgroundColorPicker"
        Me._normalPropertiesTab.Controls.AddRange(New System.Windows.Forms.Control() {Me.tb_name, Me.lb_DIV_width, Me.lb_div_height, Me.tb_column, Me.combo_column_model, Me.clr_column, Me.lbColumRule, Me.sldColumRule, Me.combo_link})
        Me.tb_name.Location = New System.Drawing.Point(6, 33)
        Me.tb_name.Name = "tb_name"
        Me.lb_DIV_width.Location = New System.Drawing.Point(6, 60)
        Me.lb_DIV_width.Name = "lb_DIV_width"
        Me.lb_DIV_width.AutoSize = True
        Me.lb_div_height.Location = New System.Drawing.Point(100, 60)
        Me.lb_div_height.Name = "lb_div_height"
        Me.lb_div_height.AutoSize = True
        Me.tb_column.Location = New System.Drawing.Point(6, 84)
        Me.tb_column.Name = "tb_column"
        Me.combo_column_model.Location = New System.Drawing.Point(6, 111)
        Me.combo_column_model.Name = "combo_column_model"
        Me.clr_column.Location = New System.Drawing.Point(6, 138)
        Me.clr_column.Name = "clr_column"
        Me.lbColumRule.Location = New System.Drawing.Point(6, 168)
        Me.lbColumRule.Name = "lbColumRule"
        Me.lbColumRule.AutoSize = True
        Me.sldColumRule.Location = New System.Drawing.Point(60, 163)
        Me.sldColumRule.Name = "sldColumRule"
        Me.sldColumRule.Maximum = 20
        Me.combo_link.Location = New System.Drawing.Point(6, 210)
        Me.combo_link.Name = "combo_link"
        '
        '_dropdownTab
        '
        Me._dropdownTab.Controls.Add(Me._menuBgSelector)
        Me._dropdownTab.Name = "_dropdownTab"
        Me._dropdownTab.Text = "下拉菜单"
        Me._menuBgSelector.Location = New System.Drawing.Point(6, 6)
        Me._menuBgSelector.Name = "_menuBgSelector"
        '
        '_slidingDoorTab
        '
        Me._slidingDoorTab.AutoScroll = True
        Me._slidingDoorTab.Controls.Add(Me._propertyTab1)
        Me._slidingDoorTab.Name = "_slidingDoorTab"
        Me._slidingDoorTab.Text = "滑动门"
        Me._propertyTab1.Name = "_propertyTab1"
        '
        '_flashSwitchTab
        '
        Me._flashSwitchTab.AutoScroll = True
        Me._flashSwitchTab.Controls.Add(Me._bannerPlayer1)
        Me._flashSwitchTab.Name = "_flashSwitchTab"
        Me._flashSwitchTab.Text = "幻灯片"
        Me._bannerPlayer1.Name = "_bannerPlayer1"
        '
        '_effectsTab
        '
        Me._effectsTab.Controls.Add(Me._javascriptAction1)
        Me._effectsTab.Name = "_effectsTab"
        Me._effectsTab.Text = "JS动作"
        Me._javascriptAction1.Dock = System.Windows.Forms.DockStyle.Fill
        Me._javascriptAction1.Name = "_javascriptAction1"
        '
        '_serverEventTab
        '
        Me._serverEventTab.Controls.Add(Me._formServerSubmitAction)
        Me._serverEventTab.Name = "_serverEventTab"
        Me._serverEventTab.Text = "服务器事件"
        Me._formServerSubmitAction.Dock = System.Windows.Forms.DockStyle.Fill
        Me._formServerSubmitAction.Name = "_formServerSubmitAction"
        '
        'uc_property
        '
        Me.Controls.Add(Me._tabControl2)
        Me.Name = "uc_property"
        Me.Size = New System.Drawing.Size(260, 400)
        Me._tabControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
