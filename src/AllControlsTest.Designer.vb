Partial Public Class AllControlsTest
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AllControlsTest))
		Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item1")
		Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item2")
		Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item3")
		Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item4")
		Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item5")
		Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item6")
		Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item7")
		Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item8")
		Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item9")
		Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item10")
		Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item11")
		Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Item12")
		Me.columnHeader1 = New System.Windows.Forms.ColumnHeader
		Me.columnHeader2 = New System.Windows.Forms.ColumnHeader
		Me.columnHeader3 = New System.Windows.Forms.ColumnHeader
		Me.columnHeader4 = New System.Windows.Forms.ColumnHeader
		Me.folderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
		Me.saveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.colorDialog1 = New System.Windows.Forms.ColorDialog
		Me.fontDialog1 = New System.Windows.Forms.FontDialog
		Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.printPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
		Me.tabControl1 = New System.Windows.Forms.TabControl
		Me.Buttons = New System.Windows.Forms.TabPage
		Me.RadioBox = New System.Windows.Forms.GroupBox
		Me.GetRadioBox = New System.Windows.Forms.Button
		Me.SetRadioBox = New System.Windows.Forms.Button
		Me.ImageRadio = New System.Windows.Forms.RadioButton
		Me.SystemRadio = New System.Windows.Forms.RadioButton
		Me.PopupRadio = New System.Windows.Forms.RadioButton
		Me.FlatRadio = New System.Windows.Forms.RadioButton
		Me.RadioDisabled = New System.Windows.Forms.RadioButton
		Me.RightRadio = New System.Windows.Forms.RadioButton
		Me.LeftRadio = New System.Windows.Forms.RadioButton
		Me.CheckBoxes = New System.Windows.Forms.GroupBox
		Me.GetCheckBox = New System.Windows.Forms.Button
		Me.SetCheckBox = New System.Windows.Forms.Button
		Me.SystemCheck = New System.Windows.Forms.CheckBox
		Me.PopupCheckBox = New System.Windows.Forms.CheckBox
		Me.FlatCheckBox = New System.Windows.Forms.CheckBox
		Me.CheckDisabled = New System.Windows.Forms.CheckBox
		Me.ThreeStateCheck = New System.Windows.Forms.CheckBox
		Me.RightCheckBox = New System.Windows.Forms.CheckBox
		Me.LeftCheckBox = New System.Windows.Forms.CheckBox
		Me.ImageDisabled = New System.Windows.Forms.Button
		Me.ImageButton = New System.Windows.Forms.Button
		Me.SystemStyle = New System.Windows.Forms.Button
		Me.Popup = New System.Windows.Forms.Button
		Me.Flat = New System.Windows.Forms.Button
		Me.Disabled = New System.Windows.Forms.Button
		Me.Normal = New System.Windows.Forms.Button
		Me.PushButtons = New System.Windows.Forms.GroupBox
		Me.Statics = New System.Windows.Forms.TabPage
		Me.monthCalendar1 = New System.Windows.Forms.MonthCalendar
		Me.GroupBoxDisabled = New System.Windows.Forms.GroupBox
		Me.SystemGroupBox = New System.Windows.Forms.GroupBox
		Me.Panel = New System.Windows.Forms.Panel
		Me.label2 = New System.Windows.Forms.Label
		Me.PictureBox = New System.Windows.Forms.PictureBox
		Me.ImageLinkLabel = New System.Windows.Forms.LinkLabel
		Me.SystemLinkLabel = New System.Windows.Forms.LinkLabel
		Me.FlatLinkLabel = New System.Windows.Forms.LinkLabel
		Me.StandardLinkLabel = New System.Windows.Forms.LinkLabel
		Me.label1 = New System.Windows.Forms.Label
		Me.StandardLabel = New System.Windows.Forms.Label
		Me.SystemLabel = New System.Windows.Forms.Label
		Me.FlatLabel = New System.Windows.Forms.Label
		Me.Fixed3DLabel = New System.Windows.Forms.Label
		Me.FixSingleLabel = New System.Windows.Forms.Label
		Me.NormalLabel = New System.Windows.Forms.Label
		Me.Labels = New System.Windows.Forms.GroupBox
		Me.LinkLabels = New System.Windows.Forms.GroupBox
		Me.ProgressAndTrackBar = New System.Windows.Forms.TabPage
		Me.comboBox3 = New System.Windows.Forms.ComboBox
		Me.dateTimePicker2 = New System.Windows.Forms.DateTimePicker
		Me.dateTimePicker1 = New System.Windows.Forms.DateTimePicker
		Me.comboBox2 = New System.Windows.Forms.ComboBox
		Me.comboBox1 = New System.Windows.Forms.ComboBox
		Me.domainUpDown4 = New System.Windows.Forms.DomainUpDown
		Me.domainUpDown3 = New System.Windows.Forms.DomainUpDown
		Me.domainUpDown2 = New System.Windows.Forms.DomainUpDown
		Me.trackBar7 = New System.Windows.Forms.TrackBar
		Me.trackBar6 = New System.Windows.Forms.TrackBar
		Me.trackBar5 = New System.Windows.Forms.TrackBar
		Me.trackBar4 = New System.Windows.Forms.TrackBar
		Me.trackBar3 = New System.Windows.Forms.TrackBar
		Me.trackBar2 = New System.Windows.Forms.TrackBar
		Me.domainUpDown1 = New System.Windows.Forms.DomainUpDown
		Me.trackBar1 = New System.Windows.Forms.TrackBar
		Me.StartAni = New System.Windows.Forms.Button
		Me.Progresses = New System.Windows.Forms.GroupBox
		Me.ShowTextProgressColor = New System.Windows.Forms.ProgressBar
		Me.ShowTextProgressColorLabel = New System.Windows.Forms.Label
		Me.SubsectionProgressLabel = New System.Windows.Forms.Label
		Me.SubsectionProgress = New System.Windows.Forms.ProgressBar
		Me.ShowTextProgressImage = New System.Windows.Forms.ProgressBar
		Me.ShowTextProgressImageLabel = New System.Windows.Forms.Label
		Me.ColorProgressLabel = New System.Windows.Forms.Label
		Me.SmoothProgressLabel = New System.Windows.Forms.Label
		Me.ColorProgress = New System.Windows.Forms.ProgressBar
		Me.SmoothProgress = New System.Windows.Forms.ProgressBar
		Me.TrackBars = New System.Windows.Forms.GroupBox
		Me.UpDowns = New System.Windows.Forms.GroupBox
		Me.numericUpDown4 = New System.Windows.Forms.NumericUpDown
		Me.numericUpDown3 = New System.Windows.Forms.NumericUpDown
		Me.numericUpDown2 = New System.Windows.Forms.NumericUpDown
		Me.numericUpDown1 = New System.Windows.Forms.NumericUpDown
		Me.WindowWithScrollBar = New System.Windows.Forms.TabPage
		Me.vScrollBar2 = New System.Windows.Forms.VScrollBar
		Me.vScrollBar1 = New System.Windows.Forms.VScrollBar
		Me.hScrollBar2 = New System.Windows.Forms.HScrollBar
		Me.hScrollBar1 = New System.Windows.Forms.HScrollBar
		Me.treeView1 = New System.Windows.Forms.TreeView
		Me.listView1 = New System.Windows.Forms.ListView
		Me.checkedListBox1 = New System.Windows.Forms.CheckedListBox
		Me.listBox1 = New System.Windows.Forms.ListBox
		Me.richTextBox2 = New System.Windows.Forms.RichTextBox
		Me.richTextBox1 = New System.Windows.Forms.RichTextBox
		Me.Edits = New System.Windows.Forms.GroupBox
		Me.textBox8 = New System.Windows.Forms.TextBox
		Me.textBox7 = New System.Windows.Forms.TextBox
		Me.textBox6 = New System.Windows.Forms.TextBox
		Me.textBox5 = New System.Windows.Forms.TextBox
		Me.textBox4 = New System.Windows.Forms.TextBox
		Me.textBox3 = New System.Windows.Forms.TextBox
		Me.textBox2 = New System.Windows.Forms.TextBox
		Me.textBox1 = New System.Windows.Forms.TextBox
		Me.RichTextBoxes = New System.Windows.Forms.GroupBox
		Me.ListBoxs = New System.Windows.Forms.GroupBox
		Me.DataGrids = New System.Windows.Forms.TabPage
		Me.splitter2 = New System.Windows.Forms.Splitter
		Me.dataGrid2 = New System.Windows.Forms.DataGrid
		Me.splitter1 = New System.Windows.Forms.Splitter
		Me.dataGrid3 = New System.Windows.Forms.DataGrid
		Me.dataGrid1 = New System.Windows.Forms.DataGrid
		Me.TabControls = New System.Windows.Forms.TabPage
		Me.tabControl5 = New System.Windows.Forms.TabControl
		Me.tabPage14 = New System.Windows.Forms.TabPage
		Me.tabPage19 = New System.Windows.Forms.TabPage
		Me.tabPage20 = New System.Windows.Forms.TabPage
		Me.tabControl4 = New System.Windows.Forms.TabControl
		Me.tabPage9 = New System.Windows.Forms.TabPage
		Me.tabPage10 = New System.Windows.Forms.TabPage
		Me.tabPage11 = New System.Windows.Forms.TabPage
		Me.tabControl3 = New System.Windows.Forms.TabControl
		Me.tabPage5 = New System.Windows.Forms.TabPage
		Me.tabPage6 = New System.Windows.Forms.TabPage
		Me.tabPage7 = New System.Windows.Forms.TabPage
		Me.tabPage8 = New System.Windows.Forms.TabPage
		Me.tabPage17 = New System.Windows.Forms.TabPage
		Me.tabPage18 = New System.Windows.Forms.TabPage
		Me.tabControl2 = New System.Windows.Forms.TabControl
		Me.tabPage1 = New System.Windows.Forms.TabPage
		Me.tabPage2 = New System.Windows.Forms.TabPage
		Me.tabPage3 = New System.Windows.Forms.TabPage
		Me.tabPage4 = New System.Windows.Forms.TabPage
		Me.tabPage15 = New System.Windows.Forms.TabPage
		Me.tabPage16 = New System.Windows.Forms.TabPage
		Me.CommonDialogs = New System.Windows.Forms.TabPage
		Me.PrintPreviewDialogButton = New System.Windows.Forms.Button
		Me.ColorDialogButton = New System.Windows.Forms.Button
		Me.FontDialogButton = New System.Windows.Forms.Button
		Me.FolderBrowserDialogButton = New System.Windows.Forms.Button
		Me.SaveFileDialogButton = New System.Windows.Forms.Button
		Me.OpenFileDialogButton = New System.Windows.Forms.Button
		Me.CloseThis = New System.Windows.Forms.Button
		Me.tabControl1.SuspendLayout()
		Me.Buttons.SuspendLayout()
		Me.RadioBox.SuspendLayout()
		Me.CheckBoxes.SuspendLayout()
		Me.Statics.SuspendLayout()
		Me.Panel.SuspendLayout()
		Me.ProgressAndTrackBar.SuspendLayout()
		CType(Me.trackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.trackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.trackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.trackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.trackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.trackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Progresses.SuspendLayout()
		Me.UpDowns.SuspendLayout()
		CType(Me.numericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.WindowWithScrollBar.SuspendLayout()
		Me.Edits.SuspendLayout()
		Me.DataGrids.SuspendLayout()
		CType(Me.dataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabControls.SuspendLayout()
		Me.tabControl5.SuspendLayout()
		Me.tabControl4.SuspendLayout()
		Me.tabControl3.SuspendLayout()
		Me.tabControl2.SuspendLayout()
		Me.CommonDialogs.SuspendLayout()
		Me.SuspendLayout()
		'
		'columnHeader1
		'
		'
		'columnHeader2
		'
		'
		'columnHeader3
		'
		'
		'columnHeader4
		'
		'
		'saveFileDialog1
		'
		'
		'colorDialog1
		'
		'
		'printPreviewDialog1
		'
		Me.printPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
		Me.printPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
		Me.printPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
		Me.printPreviewDialog1.Enabled = True
		Me.printPreviewDialog1.Icon = CType(resources.GetObject("printPreviewDialog1.Icon"), System.Drawing.Icon)
		Me.printPreviewDialog1.Location = New System.Drawing.Point(313, 48)
		Me.printPreviewDialog1.MinimumSize = New System.Drawing.Size(375, 250)
		Me.printPreviewDialog1.Name = "printPreviewDialog1"
		Me.printPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
		Me.printPreviewDialog1.Visible = False
		'
		'tabControl1
		'
		Me.tabControl1.Controls.Add(Me.Buttons)
		Me.tabControl1.Controls.Add(Me.Statics)
		Me.tabControl1.Controls.Add(Me.ProgressAndTrackBar)
		Me.tabControl1.Controls.Add(Me.WindowWithScrollBar)
		Me.tabControl1.Controls.Add(Me.DataGrids)
		Me.tabControl1.Controls.Add(Me.TabControls)
		Me.tabControl1.Controls.Add(Me.CommonDialogs)
		Me.tabControl1.Location = New System.Drawing.Point(8, 8)
		Me.tabControl1.Name = "tabControl1"
		Me.tabControl1.SelectedIndex = 0
		Me.tabControl1.Size = New System.Drawing.Size(688, 456)
		Me.tabControl1.TabIndex = 2
		'
		'Buttons
		'
		Me.Buttons.Controls.Add(Me.RadioBox)
		Me.Buttons.Controls.Add(Me.CheckBoxes)
		Me.Buttons.Controls.Add(Me.ImageDisabled)
		Me.Buttons.Controls.Add(Me.ImageButton)
		Me.Buttons.Controls.Add(Me.SystemStyle)
		Me.Buttons.Controls.Add(Me.Popup)
		Me.Buttons.Controls.Add(Me.Flat)
		Me.Buttons.Controls.Add(Me.Disabled)
		Me.Buttons.Controls.Add(Me.Normal)
		Me.Buttons.Controls.Add(Me.PushButtons)
		Me.Buttons.Location = New System.Drawing.Point(4, 21)
		Me.Buttons.Name = "Buttons"
		Me.Buttons.Size = New System.Drawing.Size(680, 431)
		Me.Buttons.TabIndex = 0
		Me.Buttons.Text = "Buttons"
		'
		'RadioBox
		'
		Me.RadioBox.Controls.Add(Me.GetRadioBox)
		Me.RadioBox.Controls.Add(Me.SetRadioBox)
		Me.RadioBox.Controls.Add(Me.ImageRadio)
		Me.RadioBox.Controls.Add(Me.SystemRadio)
		Me.RadioBox.Controls.Add(Me.PopupRadio)
		Me.RadioBox.Controls.Add(Me.FlatRadio)
		Me.RadioBox.Controls.Add(Me.RadioDisabled)
		Me.RadioBox.Controls.Add(Me.RightRadio)
		Me.RadioBox.Controls.Add(Me.LeftRadio)
		Me.RadioBox.Location = New System.Drawing.Point(424, 8)
		Me.RadioBox.Name = "RadioBox"
		Me.RadioBox.Size = New System.Drawing.Size(240, 416)
		Me.RadioBox.TabIndex = 9
		Me.RadioBox.TabStop = False
		Me.RadioBox.Text = "RadioBox"
		'
		'GetRadioBox
		'
		Me.GetRadioBox.Location = New System.Drawing.Point(128, 376)
		Me.GetRadioBox.Name = "GetRadioBox"
		Me.GetRadioBox.Size = New System.Drawing.Size(104, 32)
		Me.GetRadioBox.TabIndex = 8
		Me.GetRadioBox.Text = "GetRadioBox"
		'
		'SetRadioBox
		'
		Me.SetRadioBox.Location = New System.Drawing.Point(8, 376)
		Me.SetRadioBox.Name = "SetRadioBox"
		Me.SetRadioBox.Size = New System.Drawing.Size(104, 32)
		Me.SetRadioBox.TabIndex = 7
		Me.SetRadioBox.Text = "SetRadioBox"
		'
		'ImageRadio
		'
		Me.ImageRadio.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.ImageRadio.Image = CType(resources.GetObject("ImageRadio.Image"), System.Drawing.Image)
		Me.ImageRadio.Location = New System.Drawing.Point(24, 326)
		Me.ImageRadio.Name = "ImageRadio"
		Me.ImageRadio.Size = New System.Drawing.Size(176, 24)
		Me.ImageRadio.TabIndex = 6
		Me.ImageRadio.Text = "ImageRadio"
		'
		'SystemRadio
		'
		Me.SystemRadio.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.SystemRadio.Location = New System.Drawing.Point(24, 277)
		Me.SystemRadio.Name = "SystemRadio"
		Me.SystemRadio.Size = New System.Drawing.Size(176, 24)
		Me.SystemRadio.TabIndex = 5
		Me.SystemRadio.Text = "SystemRadio"
		'
		'PopupRadio
		'
		Me.PopupRadio.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.PopupRadio.Location = New System.Drawing.Point(24, 228)
		Me.PopupRadio.Name = "PopupRadio"
		Me.PopupRadio.Size = New System.Drawing.Size(176, 24)
		Me.PopupRadio.TabIndex = 4
		Me.PopupRadio.Text = "PopupRadio"
		'
		'FlatRadio
		'
		Me.FlatRadio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.FlatRadio.Location = New System.Drawing.Point(24, 179)
		Me.FlatRadio.Name = "FlatRadio"
		Me.FlatRadio.Size = New System.Drawing.Size(176, 24)
		Me.FlatRadio.TabIndex = 3
		Me.FlatRadio.Text = "FlatRadio"
		'
		'RadioDisabled
		'
		Me.RadioDisabled.Enabled = False
		Me.RadioDisabled.Location = New System.Drawing.Point(24, 130)
		Me.RadioDisabled.Name = "RadioDisabled"
		Me.RadioDisabled.Size = New System.Drawing.Size(176, 24)
		Me.RadioDisabled.TabIndex = 2
		Me.RadioDisabled.Text = "RadioDisabled"
		'
		'RightRadio
		'
		Me.RightRadio.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.RightRadio.Location = New System.Drawing.Point(24, 81)
		Me.RightRadio.Name = "RightRadio"
		Me.RightRadio.Size = New System.Drawing.Size(176, 24)
		Me.RightRadio.TabIndex = 1
		Me.RightRadio.Text = "RightRadio"
		'
		'LeftRadio
		'
		Me.LeftRadio.Checked = True
		Me.LeftRadio.Location = New System.Drawing.Point(24, 32)
		Me.LeftRadio.Name = "LeftRadio"
		Me.LeftRadio.Size = New System.Drawing.Size(176, 24)
		Me.LeftRadio.TabIndex = 0
		Me.LeftRadio.TabStop = True
		Me.LeftRadio.Text = "LeftRadio"
		'
		'CheckBoxes
		'
		Me.CheckBoxes.Controls.Add(Me.GetCheckBox)
		Me.CheckBoxes.Controls.Add(Me.SetCheckBox)
		Me.CheckBoxes.Controls.Add(Me.SystemCheck)
		Me.CheckBoxes.Controls.Add(Me.PopupCheckBox)
		Me.CheckBoxes.Controls.Add(Me.FlatCheckBox)
		Me.CheckBoxes.Controls.Add(Me.CheckDisabled)
		Me.CheckBoxes.Controls.Add(Me.ThreeStateCheck)
		Me.CheckBoxes.Controls.Add(Me.RightCheckBox)
		Me.CheckBoxes.Controls.Add(Me.LeftCheckBox)
		Me.CheckBoxes.Location = New System.Drawing.Point(216, 8)
		Me.CheckBoxes.Name = "CheckBoxes"
		Me.CheckBoxes.Size = New System.Drawing.Size(192, 416)
		Me.CheckBoxes.TabIndex = 8
		Me.CheckBoxes.TabStop = False
		Me.CheckBoxes.Text = "CheckBox"
		'
		'GetCheckBox
		'
		Me.GetCheckBox.Location = New System.Drawing.Point(104, 368)
		Me.GetCheckBox.Name = "GetCheckBox"
		Me.GetCheckBox.Size = New System.Drawing.Size(80, 32)
		Me.GetCheckBox.TabIndex = 8
		Me.GetCheckBox.Text = "GetCheckBox"
		'
		'SetCheckBox
		'
		Me.SetCheckBox.Location = New System.Drawing.Point(8, 368)
		Me.SetCheckBox.Name = "SetCheckBox"
		Me.SetCheckBox.Size = New System.Drawing.Size(80, 32)
		Me.SetCheckBox.TabIndex = 7
		Me.SetCheckBox.Text = "SetCheckBox"
		'
		'SystemCheck
		'
		Me.SystemCheck.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.SystemCheck.Location = New System.Drawing.Point(24, 320)
		Me.SystemCheck.Name = "SystemCheck"
		Me.SystemCheck.Size = New System.Drawing.Size(152, 24)
		Me.SystemCheck.TabIndex = 6
		Me.SystemCheck.Text = "SystemCheck"
		'
		'PopupCheckBox
		'
		Me.PopupCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.PopupCheckBox.Location = New System.Drawing.Point(24, 272)
		Me.PopupCheckBox.Name = "PopupCheckBox"
		Me.PopupCheckBox.Size = New System.Drawing.Size(152, 24)
		Me.PopupCheckBox.TabIndex = 5
		Me.PopupCheckBox.Text = "PopupCheckBox"
		'
		'FlatCheckBox
		'
		Me.FlatCheckBox.Checked = True
		Me.FlatCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
		Me.FlatCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.FlatCheckBox.Location = New System.Drawing.Point(24, 224)
		Me.FlatCheckBox.Name = "FlatCheckBox"
		Me.FlatCheckBox.Size = New System.Drawing.Size(152, 24)
		Me.FlatCheckBox.TabIndex = 4
		Me.FlatCheckBox.Text = "FlatCheckBox"
		'
		'CheckDisabled
		'
		Me.CheckDisabled.Enabled = False
		Me.CheckDisabled.Location = New System.Drawing.Point(24, 176)
		Me.CheckDisabled.Name = "CheckDisabled"
		Me.CheckDisabled.Size = New System.Drawing.Size(152, 24)
		Me.CheckDisabled.TabIndex = 3
		Me.CheckDisabled.Text = "CheckDisabled"
		'
		'ThreeStateCheck
		'
		Me.ThreeStateCheck.Checked = True
		Me.ThreeStateCheck.CheckState = System.Windows.Forms.CheckState.Indeterminate
		Me.ThreeStateCheck.Location = New System.Drawing.Point(24, 128)
		Me.ThreeStateCheck.Name = "ThreeStateCheck"
		Me.ThreeStateCheck.Size = New System.Drawing.Size(152, 24)
		Me.ThreeStateCheck.TabIndex = 2
		Me.ThreeStateCheck.Text = "ThreeStateCheck"
		Me.ThreeStateCheck.ThreeState = True
		'
		'RightCheckBox
		'
		Me.RightCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.RightCheckBox.Location = New System.Drawing.Point(24, 80)
		Me.RightCheckBox.Name = "RightCheckBox"
		Me.RightCheckBox.Size = New System.Drawing.Size(152, 24)
		Me.RightCheckBox.TabIndex = 1
		Me.RightCheckBox.Text = "RightCheckBox"
		'
		'LeftCheckBox
		'
		Me.LeftCheckBox.Location = New System.Drawing.Point(24, 32)
		Me.LeftCheckBox.Name = "LeftCheckBox"
		Me.LeftCheckBox.Size = New System.Drawing.Size(152, 24)
		Me.LeftCheckBox.TabIndex = 0
		Me.LeftCheckBox.Text = "LeftCheckBox"
		'
		'ImageDisabled
		'
		Me.ImageDisabled.BackgroundImage = CType(resources.GetObject("ImageDisabled.BackgroundImage"), System.Drawing.Image)
		Me.ImageDisabled.Enabled = False
		Me.ImageDisabled.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.ImageDisabled.Location = New System.Drawing.Point(48, 320)
		Me.ImageDisabled.Name = "ImageDisabled"
		Me.ImageDisabled.Size = New System.Drawing.Size(128, 40)
		Me.ImageDisabled.TabIndex = 6
		Me.ImageDisabled.Text = "ImageDisabled"
		'
		'ImageButton
		'
		Me.ImageButton.BackgroundImage = CType(resources.GetObject("ImageButton.BackgroundImage"), System.Drawing.Image)
		Me.ImageButton.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.ImageButton.Location = New System.Drawing.Point(48, 272)
		Me.ImageButton.Name = "ImageButton"
		Me.ImageButton.Size = New System.Drawing.Size(128, 40)
		Me.ImageButton.TabIndex = 5
		Me.ImageButton.Text = "ImageButton"
		'
		'SystemStyle
		'
		Me.SystemStyle.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.SystemStyle.ForeColor = System.Drawing.SystemColors.ActiveCaption
		Me.SystemStyle.Location = New System.Drawing.Point(48, 224)
		Me.SystemStyle.Name = "SystemStyle"
		Me.SystemStyle.Size = New System.Drawing.Size(128, 40)
		Me.SystemStyle.TabIndex = 4
		Me.SystemStyle.Text = "SystemStyle"
		'
		'Popup
		'
		Me.Popup.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Popup.Location = New System.Drawing.Point(48, 176)
		Me.Popup.Name = "Popup"
		Me.Popup.Size = New System.Drawing.Size(128, 40)
		Me.Popup.TabIndex = 3
		Me.Popup.Text = "Popup"
		'
		'Flat
		'
		Me.Flat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Flat.Location = New System.Drawing.Point(48, 128)
		Me.Flat.Name = "Flat"
		Me.Flat.Size = New System.Drawing.Size(128, 40)
		Me.Flat.TabIndex = 2
		Me.Flat.Text = "Flat"
		'
		'Disabled
		'
		Me.Disabled.Enabled = False
		Me.Disabled.Location = New System.Drawing.Point(48, 80)
		Me.Disabled.Name = "Disabled"
		Me.Disabled.Size = New System.Drawing.Size(128, 40)
		Me.Disabled.TabIndex = 1
		Me.Disabled.Text = "Disabled"
		'
		'Normal
		'
		Me.Normal.Location = New System.Drawing.Point(48, 32)
		Me.Normal.Name = "Normal"
		Me.Normal.Size = New System.Drawing.Size(128, 40)
		Me.Normal.TabIndex = 0
		Me.Normal.Text = "Normal"
		'
		'PushButtons
		'
		Me.PushButtons.Location = New System.Drawing.Point(24, 8)
		Me.PushButtons.Name = "PushButtons"
		Me.PushButtons.Size = New System.Drawing.Size(176, 368)
		Me.PushButtons.TabIndex = 7
		Me.PushButtons.TabStop = False
		Me.PushButtons.Text = "PushButtons"
		'
		'Statics
		'
		Me.Statics.Controls.Add(Me.monthCalendar1)
		Me.Statics.Controls.Add(Me.GroupBoxDisabled)
		Me.Statics.Controls.Add(Me.SystemGroupBox)
		Me.Statics.Controls.Add(Me.Panel)
		Me.Statics.Controls.Add(Me.PictureBox)
		Me.Statics.Controls.Add(Me.ImageLinkLabel)
		Me.Statics.Controls.Add(Me.SystemLinkLabel)
		Me.Statics.Controls.Add(Me.FlatLinkLabel)
		Me.Statics.Controls.Add(Me.StandardLinkLabel)
		Me.Statics.Controls.Add(Me.label1)
		Me.Statics.Controls.Add(Me.StandardLabel)
		Me.Statics.Controls.Add(Me.SystemLabel)
		Me.Statics.Controls.Add(Me.FlatLabel)
		Me.Statics.Controls.Add(Me.Fixed3DLabel)
		Me.Statics.Controls.Add(Me.FixSingleLabel)
		Me.Statics.Controls.Add(Me.NormalLabel)
		Me.Statics.Controls.Add(Me.Labels)
		Me.Statics.Controls.Add(Me.LinkLabels)
		Me.Statics.Location = New System.Drawing.Point(4, 21)
		Me.Statics.Name = "Statics"
		Me.Statics.Size = New System.Drawing.Size(680, 431)
		Me.Statics.TabIndex = 1
		Me.Statics.Text = "Static"
		Me.Statics.Visible = False
		'
		'monthCalendar1
		'
		Me.monthCalendar1.Location = New System.Drawing.Point(264, 272)
		Me.monthCalendar1.Name = "monthCalendar1"
		Me.monthCalendar1.TabIndex = 18
		'
		'GroupBoxDisabled
		'
		Me.GroupBoxDisabled.Enabled = False
		Me.GroupBoxDisabled.Location = New System.Drawing.Point(464, 112)
		Me.GroupBoxDisabled.Name = "GroupBoxDisabled"
		Me.GroupBoxDisabled.Size = New System.Drawing.Size(200, 96)
		Me.GroupBoxDisabled.TabIndex = 17
		Me.GroupBoxDisabled.TabStop = False
		Me.GroupBoxDisabled.Text = "GroupBoxDisabled"
		'
		'SystemGroupBox
		'
		Me.SystemGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.SystemGroupBox.Location = New System.Drawing.Point(464, 8)
		Me.SystemGroupBox.Name = "SystemGroupBox"
		Me.SystemGroupBox.Size = New System.Drawing.Size(200, 96)
		Me.SystemGroupBox.TabIndex = 15
		Me.SystemGroupBox.TabStop = False
		Me.SystemGroupBox.Text = "SystemGroupBox"
		'
		'Panel
		'
		Me.Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel.Controls.Add(Me.label2)
		Me.Panel.Location = New System.Drawing.Point(544, 280)
		Me.Panel.Name = "Panel"
		Me.Panel.Size = New System.Drawing.Size(120, 136)
		Me.Panel.TabIndex = 14
		'
		'label2
		'
		Me.label2.Location = New System.Drawing.Point(24, 56)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(80, 24)
		Me.label2.TabIndex = 0
		Me.label2.Text = "Panel"
		'
		'PictureBox
		'
		Me.PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictureBox.Image = CType(resources.GetObject("PictureBox.Image"), System.Drawing.Image)
		Me.PictureBox.Location = New System.Drawing.Point(464, 216)
		Me.PictureBox.Name = "PictureBox"
		Me.PictureBox.Size = New System.Drawing.Size(200, 48)
		Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox.TabIndex = 13
		Me.PictureBox.TabStop = False
		'
		'ImageLinkLabel
		'
		Me.ImageLinkLabel.Image = CType(resources.GetObject("ImageLinkLabel.Image"), System.Drawing.Image)
		Me.ImageLinkLabel.Location = New System.Drawing.Point(296, 216)
		Me.ImageLinkLabel.Name = "ImageLinkLabel"
		Me.ImageLinkLabel.Size = New System.Drawing.Size(128, 32)
		Me.ImageLinkLabel.TabIndex = 11
		Me.ImageLinkLabel.TabStop = True
		Me.ImageLinkLabel.Text = "ImageLinkLabel MiddleCenter"
		Me.ImageLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SystemLinkLabel
		'
		Me.SystemLinkLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.SystemLinkLabel.Location = New System.Drawing.Point(296, 160)
		Me.SystemLinkLabel.Name = "SystemLinkLabel"
		Me.SystemLinkLabel.Size = New System.Drawing.Size(128, 32)
		Me.SystemLinkLabel.TabIndex = 10
		Me.SystemLinkLabel.TabStop = True
		Me.SystemLinkLabel.Text = "SystemLinkLabel"
		'
		'FlatLinkLabel
		'
		Me.FlatLinkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.FlatLinkLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.FlatLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
		Me.FlatLinkLabel.Location = New System.Drawing.Point(296, 112)
		Me.FlatLinkLabel.Name = "FlatLinkLabel"
		Me.FlatLinkLabel.Size = New System.Drawing.Size(128, 32)
		Me.FlatLinkLabel.TabIndex = 9
		Me.FlatLinkLabel.TabStop = True
		Me.FlatLinkLabel.Text = "FlatLinkLabel"
		'
		'StandardLinkLabel
		'
		Me.StandardLinkLabel.Location = New System.Drawing.Point(296, 56)
		Me.StandardLinkLabel.Name = "StandardLinkLabel"
		Me.StandardLinkLabel.Size = New System.Drawing.Size(128, 32)
		Me.StandardLinkLabel.TabIndex = 8
		Me.StandardLinkLabel.TabStop = True
		Me.StandardLinkLabel.Text = "StandardLinkLabel"
		'
		'label1
		'
		Me.label1.BackColor = System.Drawing.SystemColors.Highlight
		Me.label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.label1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.label1.Image = CType(resources.GetObject("label1.Image"), System.Drawing.Image)
		Me.label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.label1.Location = New System.Drawing.Point(56, 376)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(152, 40)
		Me.label1.TabIndex = 6
		Me.label1.Text = "label1"
		Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'StandardLabel
		'
		Me.StandardLabel.Location = New System.Drawing.Point(56, 320)
		Me.StandardLabel.Name = "StandardLabel"
		Me.StandardLabel.Size = New System.Drawing.Size(152, 40)
		Me.StandardLabel.TabIndex = 5
		Me.StandardLabel.Text = "StandardLabel MiddleRight"
		Me.StandardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'SystemLabel
		'
		Me.SystemLabel.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.SystemLabel.Location = New System.Drawing.Point(56, 256)
		Me.SystemLabel.Name = "SystemLabel"
		Me.SystemLabel.Size = New System.Drawing.Size(152, 40)
		Me.SystemLabel.TabIndex = 4
		Me.SystemLabel.Text = "SystemLabel MiddleRight"
		Me.SystemLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'FlatLabel
		'
		Me.FlatLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.FlatLabel.Location = New System.Drawing.Point(56, 200)
		Me.FlatLabel.Name = "FlatLabel"
		Me.FlatLabel.Size = New System.Drawing.Size(152, 40)
		Me.FlatLabel.TabIndex = 3
		Me.FlatLabel.Text = "FlatLabel TextCenter"
		Me.FlatLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Fixed3DLabel
		'
		Me.Fixed3DLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Fixed3DLabel.Location = New System.Drawing.Point(56, 144)
		Me.Fixed3DLabel.Name = "Fixed3DLabel"
		Me.Fixed3DLabel.Size = New System.Drawing.Size(152, 40)
		Me.Fixed3DLabel.TabIndex = 2
		Me.Fixed3DLabel.Text = "Fixed3DLabel"
		'
		'FixSingleLabel
		'
		Me.FixSingleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.FixSingleLabel.Location = New System.Drawing.Point(56, 88)
		Me.FixSingleLabel.Name = "FixSingleLabel"
		Me.FixSingleLabel.Size = New System.Drawing.Size(152, 40)
		Me.FixSingleLabel.TabIndex = 1
		Me.FixSingleLabel.Text = "FixSingleLabel"
		'
		'NormalLabel
		'
		Me.NormalLabel.Location = New System.Drawing.Point(56, 32)
		Me.NormalLabel.Name = "NormalLabel"
		Me.NormalLabel.Size = New System.Drawing.Size(152, 40)
		Me.NormalLabel.TabIndex = 0
		Me.NormalLabel.Text = "NormalLabel"
		'
		'Labels
		'
		Me.Labels.Location = New System.Drawing.Point(16, 8)
		Me.Labels.Name = "Labels"
		Me.Labels.Size = New System.Drawing.Size(240, 416)
		Me.Labels.TabIndex = 7
		Me.Labels.TabStop = False
		Me.Labels.Text = "Labels"
		'
		'LinkLabels
		'
		Me.LinkLabels.Location = New System.Drawing.Point(264, 8)
		Me.LinkLabels.Name = "LinkLabels"
		Me.LinkLabels.Size = New System.Drawing.Size(192, 256)
		Me.LinkLabels.TabIndex = 12
		Me.LinkLabels.TabStop = False
		Me.LinkLabels.Text = "LinkLabels"
		'
		'ProgressAndTrackBar
		'
		Me.ProgressAndTrackBar.Controls.Add(Me.comboBox3)
		Me.ProgressAndTrackBar.Controls.Add(Me.dateTimePicker2)
		Me.ProgressAndTrackBar.Controls.Add(Me.dateTimePicker1)
		Me.ProgressAndTrackBar.Controls.Add(Me.comboBox2)
		Me.ProgressAndTrackBar.Controls.Add(Me.comboBox1)
		Me.ProgressAndTrackBar.Controls.Add(Me.domainUpDown4)
		Me.ProgressAndTrackBar.Controls.Add(Me.domainUpDown3)
		Me.ProgressAndTrackBar.Controls.Add(Me.domainUpDown2)
		Me.ProgressAndTrackBar.Controls.Add(Me.trackBar7)
		Me.ProgressAndTrackBar.Controls.Add(Me.trackBar6)
		Me.ProgressAndTrackBar.Controls.Add(Me.trackBar5)
		Me.ProgressAndTrackBar.Controls.Add(Me.trackBar4)
		Me.ProgressAndTrackBar.Controls.Add(Me.trackBar3)
		Me.ProgressAndTrackBar.Controls.Add(Me.trackBar2)
		Me.ProgressAndTrackBar.Controls.Add(Me.domainUpDown1)
		Me.ProgressAndTrackBar.Controls.Add(Me.trackBar1)
		Me.ProgressAndTrackBar.Controls.Add(Me.StartAni)
		Me.ProgressAndTrackBar.Controls.Add(Me.Progresses)
		Me.ProgressAndTrackBar.Controls.Add(Me.TrackBars)
		Me.ProgressAndTrackBar.Controls.Add(Me.UpDowns)
		Me.ProgressAndTrackBar.Location = New System.Drawing.Point(4, 21)
		Me.ProgressAndTrackBar.Name = "ProgressAndTrackBar"
		Me.ProgressAndTrackBar.Size = New System.Drawing.Size(680, 431)
		Me.ProgressAndTrackBar.TabIndex = 2
		Me.ProgressAndTrackBar.Text = "Progress & TrackBar"
		Me.ProgressAndTrackBar.Visible = False
		'
		'comboBox3
		'
		Me.comboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboBox3.Items.AddRange(New Object() {"Item1", "Item2", "Item3", "Item4", "Item5", "Item6", "Item7", "Item8", "Item9", "Item10"})
		Me.comboBox3.Location = New System.Drawing.Point(496, 400)
		Me.comboBox3.Name = "comboBox3"
		Me.comboBox3.Size = New System.Drawing.Size(168, 20)
		Me.comboBox3.TabIndex = 22
		'
		'dateTimePicker2
		'
		Me.dateTimePicker2.Enabled = False
		Me.dateTimePicker2.Location = New System.Drawing.Point(256, 392)
		Me.dateTimePicker2.Name = "dateTimePicker2"
		Me.dateTimePicker2.Size = New System.Drawing.Size(136, 21)
		Me.dateTimePicker2.TabIndex = 21
		'
		'dateTimePicker1
		'
		Me.dateTimePicker1.Location = New System.Drawing.Point(256, 360)
		Me.dateTimePicker1.Name = "dateTimePicker1"
		Me.dateTimePicker1.Size = New System.Drawing.Size(136, 21)
		Me.dateTimePicker1.TabIndex = 20
		'
		'comboBox2
		'
		Me.comboBox2.Enabled = False
		Me.comboBox2.Items.AddRange(New Object() {"Item1", "Item2", "Item3", "Item4", "Item5", "Item6", "Item7", "Item8", "Item9", "Item10"})
		Me.comboBox2.Location = New System.Drawing.Point(496, 368)
		Me.comboBox2.Name = "comboBox2"
		Me.comboBox2.Size = New System.Drawing.Size(168, 20)
		Me.comboBox2.TabIndex = 19
		Me.comboBox2.Text = "comboBox2"
		'
		'comboBox1
		'
		Me.comboBox1.Items.AddRange(New Object() {"Item1", "Item2", "Item3", "Item4", "Item5", "Item6", "Item7", "Item8", "Item9", "Item10"})
		Me.comboBox1.Location = New System.Drawing.Point(496, 336)
		Me.comboBox1.Name = "comboBox1"
		Me.comboBox1.Size = New System.Drawing.Size(168, 20)
		Me.comboBox1.TabIndex = 18
		Me.comboBox1.Text = "comboBox1"
		'
		'domainUpDown4
		'
		Me.domainUpDown4.Items.Add("Item1")
		Me.domainUpDown4.Items.Add("Item2")
		Me.domainUpDown4.Items.Add("Item3")
		Me.domainUpDown4.Items.Add("Item4")
		Me.domainUpDown4.Items.Add("Item5")
		Me.domainUpDown4.Items.Add("Item6")
		Me.domainUpDown4.Items.Add("Item7")
		Me.domainUpDown4.Items.Add("Item8")
		Me.domainUpDown4.Items.Add("Item9")
		Me.domainUpDown4.Items.Add("Item10")
		Me.domainUpDown4.Location = New System.Drawing.Point(512, 159)
		Me.domainUpDown4.Name = "domainUpDown4"
		Me.domainUpDown4.ReadOnly = True
		Me.domainUpDown4.SelectedIndex = 5
		Me.domainUpDown4.Size = New System.Drawing.Size(136, 21)
		Me.domainUpDown4.TabIndex = 17
		Me.domainUpDown4.Text = "Item6"
		Me.domainUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'domainUpDown3
		'
		Me.domainUpDown3.Items.Add("Item1")
		Me.domainUpDown3.Items.Add("Item2")
		Me.domainUpDown3.Items.Add("Item3")
		Me.domainUpDown3.Items.Add("Item4")
		Me.domainUpDown3.Items.Add("Item5")
		Me.domainUpDown3.Items.Add("Item6")
		Me.domainUpDown3.Items.Add("Item7")
		Me.domainUpDown3.Items.Add("Item8")
		Me.domainUpDown3.Items.Add("Item9")
		Me.domainUpDown3.Items.Add("Item10")
		Me.domainUpDown3.Location = New System.Drawing.Point(512, 122)
		Me.domainUpDown3.Name = "domainUpDown3"
		Me.domainUpDown3.Size = New System.Drawing.Size(136, 21)
		Me.domainUpDown3.TabIndex = 16
		Me.domainUpDown3.Text = "domainUpDown3"
		Me.domainUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'domainUpDown2
		'
		Me.domainUpDown2.Items.Add("Item1")
		Me.domainUpDown2.Items.Add("Item2")
		Me.domainUpDown2.Items.Add("Item3")
		Me.domainUpDown2.Items.Add("Item4")
		Me.domainUpDown2.Items.Add("Item5")
		Me.domainUpDown2.Items.Add("Item6")
		Me.domainUpDown2.Items.Add("Item7")
		Me.domainUpDown2.Items.Add("Item8")
		Me.domainUpDown2.Items.Add("Item9")
		Me.domainUpDown2.Items.Add("Item10")
		Me.domainUpDown2.Location = New System.Drawing.Point(512, 85)
		Me.domainUpDown2.Name = "domainUpDown2"
		Me.domainUpDown2.Size = New System.Drawing.Size(136, 21)
		Me.domainUpDown2.TabIndex = 15
		Me.domainUpDown2.Text = "domainUpDown2"
		Me.domainUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'trackBar7
		'
		Me.trackBar7.Enabled = False
		Me.trackBar7.Location = New System.Drawing.Point(422, 208)
		Me.trackBar7.Name = "trackBar7"
		Me.trackBar7.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.trackBar7.Size = New System.Drawing.Size(45, 136)
		Me.trackBar7.TabIndex = 12
		Me.trackBar7.TickStyle = System.Windows.Forms.TickStyle.None
		Me.trackBar7.Value = 5
		'
		'trackBar6
		'
		Me.trackBar6.Location = New System.Drawing.Point(372, 208)
		Me.trackBar6.Name = "trackBar6"
		Me.trackBar6.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.trackBar6.Size = New System.Drawing.Size(45, 136)
		Me.trackBar6.TabIndex = 11
		Me.trackBar6.TickStyle = System.Windows.Forms.TickStyle.Both
		Me.trackBar6.Value = 4
		'
		'trackBar5
		'
		Me.trackBar5.Location = New System.Drawing.Point(322, 208)
		Me.trackBar5.Name = "trackBar5"
		Me.trackBar5.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.trackBar5.Size = New System.Drawing.Size(45, 136)
		Me.trackBar5.TabIndex = 10
		Me.trackBar5.Value = 3
		'
		'trackBar4
		'
		Me.trackBar4.Location = New System.Drawing.Point(280, 160)
		Me.trackBar4.Name = "trackBar4"
		Me.trackBar4.Size = New System.Drawing.Size(160, 45)
		Me.trackBar4.TabIndex = 9
		Me.trackBar4.TickStyle = System.Windows.Forms.TickStyle.Both
		'
		'trackBar3
		'
		Me.trackBar3.Enabled = False
		Me.trackBar3.Location = New System.Drawing.Point(280, 104)
		Me.trackBar3.Name = "trackBar3"
		Me.trackBar3.Size = New System.Drawing.Size(160, 45)
		Me.trackBar3.TabIndex = 8
		Me.trackBar3.Value = 4
		'
		'trackBar2
		'
		Me.trackBar2.Location = New System.Drawing.Point(272, 208)
		Me.trackBar2.Name = "trackBar2"
		Me.trackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
		Me.trackBar2.Size = New System.Drawing.Size(45, 136)
		Me.trackBar2.TabIndex = 7
		Me.trackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
		Me.trackBar2.Value = 7
		'
		'domainUpDown1
		'
		Me.domainUpDown1.Items.Add("Item1")
		Me.domainUpDown1.Items.Add("Item2")
		Me.domainUpDown1.Items.Add("Item3")
		Me.domainUpDown1.Items.Add("Item4")
		Me.domainUpDown1.Items.Add("Item5")
		Me.domainUpDown1.Items.Add("Item6")
		Me.domainUpDown1.Items.Add("Item7")
		Me.domainUpDown1.Items.Add("Item8")
		Me.domainUpDown1.Items.Add("Item9")
		Me.domainUpDown1.Items.Add("Item10")
		Me.domainUpDown1.Location = New System.Drawing.Point(512, 48)
		Me.domainUpDown1.Name = "domainUpDown1"
		Me.domainUpDown1.Size = New System.Drawing.Size(136, 21)
		Me.domainUpDown1.TabIndex = 5
		Me.domainUpDown1.Text = "domainUpDown1"
		'
		'trackBar1
		'
		Me.trackBar1.Location = New System.Drawing.Point(280, 48)
		Me.trackBar1.Name = "trackBar1"
		Me.trackBar1.Size = New System.Drawing.Size(160, 45)
		Me.trackBar1.TabIndex = 4
		Me.trackBar1.Value = 2
		'
		'StartAni
		'
		Me.StartAni.Location = New System.Drawing.Point(40, 368)
		Me.StartAni.Name = "StartAni"
		Me.StartAni.Size = New System.Drawing.Size(184, 32)
		Me.StartAni.TabIndex = 1
		Me.StartAni.Text = "Step Progress"
		'
		'Progresses
		'
		Me.Progresses.Controls.Add(Me.ShowTextProgressColor)
		Me.Progresses.Controls.Add(Me.ShowTextProgressColorLabel)
		Me.Progresses.Controls.Add(Me.SubsectionProgressLabel)
		Me.Progresses.Controls.Add(Me.SubsectionProgress)
		Me.Progresses.Controls.Add(Me.ShowTextProgressImage)
		Me.Progresses.Controls.Add(Me.ShowTextProgressImageLabel)
		Me.Progresses.Controls.Add(Me.ColorProgressLabel)
		Me.Progresses.Controls.Add(Me.SmoothProgressLabel)
		Me.Progresses.Controls.Add(Me.ColorProgress)
		Me.Progresses.Controls.Add(Me.SmoothProgress)
		Me.Progresses.Location = New System.Drawing.Point(16, 16)
		Me.Progresses.Name = "Progresses"
		Me.Progresses.Size = New System.Drawing.Size(232, 400)
		Me.Progresses.TabIndex = 3
		Me.Progresses.TabStop = False
		Me.Progresses.Text = "Progresses"
		'
		'ShowTextProgressColor
		'
		Me.ShowTextProgressColor.Location = New System.Drawing.Point(16, 312)
		Me.ShowTextProgressColor.Name = "ShowTextProgressColor"
		Me.ShowTextProgressColor.Size = New System.Drawing.Size(200, 24)
		Me.ShowTextProgressColor.TabIndex = 8
		Me.ShowTextProgressColor.Value = 50
		'
		'ShowTextProgressColorLabel
		'
		Me.ShowTextProgressColorLabel.Location = New System.Drawing.Point(16, 288)
		Me.ShowTextProgressColorLabel.Name = "ShowTextProgressColorLabel"
		Me.ShowTextProgressColorLabel.Size = New System.Drawing.Size(184, 16)
		Me.ShowTextProgressColorLabel.TabIndex = 7
		Me.ShowTextProgressColorLabel.Text = "ShowTextProgress - Color"
		'
		'SubsectionProgressLabel
		'
		Me.SubsectionProgressLabel.Location = New System.Drawing.Point(16, 96)
		Me.SubsectionProgressLabel.Name = "SubsectionProgressLabel"
		Me.SubsectionProgressLabel.Size = New System.Drawing.Size(184, 16)
		Me.SubsectionProgressLabel.TabIndex = 6
		Me.SubsectionProgressLabel.Text = "ImageSubsectionProgress"
		'
		'SubsectionProgress
		'
		Me.SubsectionProgress.Location = New System.Drawing.Point(16, 120)
		Me.SubsectionProgress.Name = "SubsectionProgress"
		Me.SubsectionProgress.Size = New System.Drawing.Size(200, 24)
		Me.SubsectionProgress.TabIndex = 5
		Me.SubsectionProgress.Value = 50
		'
		'ShowTextProgressImage
		'
		Me.ShowTextProgressImage.Location = New System.Drawing.Point(16, 248)
		Me.ShowTextProgressImage.Name = "ShowTextProgressImage"
		Me.ShowTextProgressImage.Size = New System.Drawing.Size(200, 24)
		Me.ShowTextProgressImage.TabIndex = 4
		Me.ShowTextProgressImage.Value = 50
		'
		'ShowTextProgressImageLabel
		'
		Me.ShowTextProgressImageLabel.Location = New System.Drawing.Point(16, 224)
		Me.ShowTextProgressImageLabel.Name = "ShowTextProgressImageLabel"
		Me.ShowTextProgressImageLabel.Size = New System.Drawing.Size(184, 16)
		Me.ShowTextProgressImageLabel.TabIndex = 3
		Me.ShowTextProgressImageLabel.Text = "ShowTextProgress - Image"
		'
		'ColorProgressLabel
		'
		Me.ColorProgressLabel.Location = New System.Drawing.Point(16, 160)
		Me.ColorProgressLabel.Name = "ColorProgressLabel"
		Me.ColorProgressLabel.Size = New System.Drawing.Size(144, 16)
		Me.ColorProgressLabel.TabIndex = 2
		Me.ColorProgressLabel.Text = "ColorProgress"
		'
		'SmoothProgressLabel
		'
		Me.SmoothProgressLabel.Location = New System.Drawing.Point(16, 32)
		Me.SmoothProgressLabel.Name = "SmoothProgressLabel"
		Me.SmoothProgressLabel.Size = New System.Drawing.Size(184, 16)
		Me.SmoothProgressLabel.TabIndex = 1
		Me.SmoothProgressLabel.Text = "ImageSmoothProgress"
		'
		'ColorProgress
		'
		Me.ColorProgress.Location = New System.Drawing.Point(16, 184)
		Me.ColorProgress.Name = "ColorProgress"
		Me.ColorProgress.Size = New System.Drawing.Size(200, 24)
		Me.ColorProgress.TabIndex = 0
		Me.ColorProgress.Value = 50
		'
		'SmoothProgress
		'
		Me.SmoothProgress.Location = New System.Drawing.Point(16, 56)
		Me.SmoothProgress.Name = "SmoothProgress"
		Me.SmoothProgress.Size = New System.Drawing.Size(200, 24)
		Me.SmoothProgress.TabIndex = 0
		Me.SmoothProgress.Value = 50
		'
		'TrackBars
		'
		Me.TrackBars.Location = New System.Drawing.Point(256, 16)
		Me.TrackBars.Name = "TrackBars"
		Me.TrackBars.Size = New System.Drawing.Size(224, 336)
		Me.TrackBars.TabIndex = 13
		Me.TrackBars.TabStop = False
		Me.TrackBars.Text = "TrackBars"
		'
		'UpDowns
		'
		Me.UpDowns.Controls.Add(Me.numericUpDown4)
		Me.UpDowns.Controls.Add(Me.numericUpDown3)
		Me.UpDowns.Controls.Add(Me.numericUpDown2)
		Me.UpDowns.Controls.Add(Me.numericUpDown1)
		Me.UpDowns.Location = New System.Drawing.Point(488, 16)
		Me.UpDowns.Name = "UpDowns"
		Me.UpDowns.Size = New System.Drawing.Size(184, 312)
		Me.UpDowns.TabIndex = 14
		Me.UpDowns.TabStop = False
		Me.UpDowns.Text = "UpDowns"
		'
		'numericUpDown4
		'
		Me.numericUpDown4.Location = New System.Drawing.Point(24, 272)
		Me.numericUpDown4.Name = "numericUpDown4"
		Me.numericUpDown4.ReadOnly = True
		Me.numericUpDown4.Size = New System.Drawing.Size(136, 21)
		Me.numericUpDown4.TabIndex = 9
		'
		'numericUpDown3
		'
		Me.numericUpDown3.Location = New System.Drawing.Point(24, 240)
		Me.numericUpDown3.Name = "numericUpDown3"
		Me.numericUpDown3.Size = New System.Drawing.Size(136, 21)
		Me.numericUpDown3.TabIndex = 8
		Me.numericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'numericUpDown2
		'
		Me.numericUpDown2.Location = New System.Drawing.Point(24, 208)
		Me.numericUpDown2.Name = "numericUpDown2"
		Me.numericUpDown2.Size = New System.Drawing.Size(136, 21)
		Me.numericUpDown2.TabIndex = 7
		Me.numericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'numericUpDown1
		'
		Me.numericUpDown1.Location = New System.Drawing.Point(24, 176)
		Me.numericUpDown1.Name = "numericUpDown1"
		Me.numericUpDown1.Size = New System.Drawing.Size(136, 21)
		Me.numericUpDown1.TabIndex = 6
		'
		'WindowWithScrollBar
		'
		Me.WindowWithScrollBar.Controls.Add(Me.vScrollBar2)
		Me.WindowWithScrollBar.Controls.Add(Me.vScrollBar1)
		Me.WindowWithScrollBar.Controls.Add(Me.hScrollBar2)
		Me.WindowWithScrollBar.Controls.Add(Me.hScrollBar1)
		Me.WindowWithScrollBar.Controls.Add(Me.treeView1)
		Me.WindowWithScrollBar.Controls.Add(Me.listView1)
		Me.WindowWithScrollBar.Controls.Add(Me.checkedListBox1)
		Me.WindowWithScrollBar.Controls.Add(Me.listBox1)
		Me.WindowWithScrollBar.Controls.Add(Me.richTextBox2)
		Me.WindowWithScrollBar.Controls.Add(Me.richTextBox1)
		Me.WindowWithScrollBar.Controls.Add(Me.Edits)
		Me.WindowWithScrollBar.Controls.Add(Me.RichTextBoxes)
		Me.WindowWithScrollBar.Controls.Add(Me.ListBoxs)
		Me.WindowWithScrollBar.Location = New System.Drawing.Point(4, 21)
		Me.WindowWithScrollBar.Name = "WindowWithScrollBar"
		Me.WindowWithScrollBar.Size = New System.Drawing.Size(680, 431)
		Me.WindowWithScrollBar.TabIndex = 3
		Me.WindowWithScrollBar.Text = "WindowWithScrollBar"
		Me.WindowWithScrollBar.Visible = False
		'
		'vScrollBar2
		'
		Me.vScrollBar2.Enabled = False
		Me.vScrollBar2.Location = New System.Drawing.Point(520, 296)
		Me.vScrollBar2.Maximum = 30
		Me.vScrollBar2.Name = "vScrollBar2"
		Me.vScrollBar2.Size = New System.Drawing.Size(17, 112)
		Me.vScrollBar2.TabIndex = 12
		Me.vScrollBar2.Value = 20
		'
		'vScrollBar1
		'
		Me.vScrollBar1.Location = New System.Drawing.Point(480, 296)
		Me.vScrollBar1.Maximum = 30
		Me.vScrollBar1.Name = "vScrollBar1"
		Me.vScrollBar1.Size = New System.Drawing.Size(17, 112)
		Me.vScrollBar1.TabIndex = 11
		'
		'hScrollBar2
		'
		Me.hScrollBar2.Enabled = False
		Me.hScrollBar2.Location = New System.Drawing.Point(480, 264)
		Me.hScrollBar2.Name = "hScrollBar2"
		Me.hScrollBar2.Size = New System.Drawing.Size(184, 16)
		Me.hScrollBar2.TabIndex = 10
		Me.hScrollBar2.Value = 50
		'
		'hScrollBar1
		'
		Me.hScrollBar1.Location = New System.Drawing.Point(480, 232)
		Me.hScrollBar1.Maximum = 50
		Me.hScrollBar1.Name = "hScrollBar1"
		Me.hScrollBar1.Size = New System.Drawing.Size(184, 16)
		Me.hScrollBar1.TabIndex = 9
		Me.hScrollBar1.Value = 20
		'
		'treeView1
		'
		Me.treeView1.ImageIndex = -1
		Me.treeView1.Location = New System.Drawing.Point(480, 112)
		Me.treeView1.Name = "treeView1"
		Me.treeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点0", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点1")}), New System.Windows.Forms.TreeNode("节点3", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点4")}), New System.Windows.Forms.TreeNode("节点5", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点6")}), New System.Windows.Forms.TreeNode("节点7", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点13")}), New System.Windows.Forms.TreeNode("节点8", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点14")}), New System.Windows.Forms.TreeNode("节点9", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点15")}), New System.Windows.Forms.TreeNode("节点10", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点16")}), New System.Windows.Forms.TreeNode("节点11", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点17")}), New System.Windows.Forms.TreeNode("节点12", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("节点18")}), New System.Windows.Forms.TreeNode("节点19"), New System.Windows.Forms.TreeNode("节点28")})
		Me.treeView1.SelectedImageIndex = -1
		Me.treeView1.Size = New System.Drawing.Size(184, 104)
		Me.treeView1.TabIndex = 8
		'
		'listView1
		'
		Me.listView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeader1, Me.columnHeader2, Me.columnHeader3, Me.columnHeader4})
		Me.listView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem10, ListViewItem11, ListViewItem12})
		Me.listView1.Location = New System.Drawing.Point(480, 16)
		Me.listView1.Name = "listView1"
		Me.listView1.Size = New System.Drawing.Size(184, 88)
		Me.listView1.TabIndex = 7
		Me.listView1.View = System.Windows.Forms.View.Details
		'
		'checkedListBox1
		'
		Me.checkedListBox1.Items.AddRange(New Object() {"CheckListBox1", "CheckListBox2", "CheckListBox3", "CheckListBox4", "CheckListBox5", "CheckListBox6", "CheckListBox7", "CheckListBox8", "CheckListBox9", "CheckListBox10", "CheckListBox11", "CheckListBox12"})
		Me.checkedListBox1.Location = New System.Drawing.Point(256, 336)
		Me.checkedListBox1.Name = "checkedListBox1"
		Me.checkedListBox1.Size = New System.Drawing.Size(192, 68)
		Me.checkedListBox1.TabIndex = 5
		'
		'listBox1
		'
		Me.listBox1.ItemHeight = 12
		Me.listBox1.Items.AddRange(New Object() {"ListBox1", "ListBox2", "ListBox3", "ListBox4", "ListBox5", "ListBox6", "ListBox7", "ListBox8", "ListBox9", "ListBox10", "ListBox11", "ListBox12", "ListBox13", "ListBox14", "ListBox15"})
		Me.listBox1.Location = New System.Drawing.Point(256, 256)
		Me.listBox1.Name = "listBox1"
		Me.listBox1.Size = New System.Drawing.Size(192, 64)
		Me.listBox1.TabIndex = 4
		'
		'richTextBox2
		'
		Me.richTextBox2.Enabled = False
		Me.richTextBox2.Location = New System.Drawing.Point(256, 128)
		Me.richTextBox2.Name = "richTextBox2"
		Me.richTextBox2.ReadOnly = True
		Me.richTextBox2.Size = New System.Drawing.Size(192, 80)
		Me.richTextBox2.TabIndex = 2
		Me.richTextBox2.Text = "richTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrich" & _
		"TextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTe" & _
		"xtBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichText" & _
		"BoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBox"
		'
		'richTextBox1
		'
		Me.richTextBox1.Location = New System.Drawing.Point(256, 40)
		Me.richTextBox1.Name = "richTextBox1"
		Me.richTextBox1.Size = New System.Drawing.Size(192, 80)
		Me.richTextBox1.TabIndex = 1
		Me.richTextBox1.Text = "richTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrich" & _
		"TextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTe" & _
		"xtBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichText" & _
		"BoxrichTextBoxrichTextBoxrichTextBoxrichTextBoxrichTextBox"
		'
		'Edits
		'
		Me.Edits.Controls.Add(Me.textBox8)
		Me.Edits.Controls.Add(Me.textBox7)
		Me.Edits.Controls.Add(Me.textBox6)
		Me.Edits.Controls.Add(Me.textBox5)
		Me.Edits.Controls.Add(Me.textBox4)
		Me.Edits.Controls.Add(Me.textBox3)
		Me.Edits.Controls.Add(Me.textBox2)
		Me.Edits.Controls.Add(Me.textBox1)
		Me.Edits.Location = New System.Drawing.Point(16, 8)
		Me.Edits.Name = "Edits"
		Me.Edits.Size = New System.Drawing.Size(208, 408)
		Me.Edits.TabIndex = 0
		Me.Edits.TabStop = False
		Me.Edits.Text = "Edits"
		'
		'textBox8
		'
		Me.textBox8.Location = New System.Drawing.Point(20, 308)
		Me.textBox8.Multiline = True
		Me.textBox8.Name = "textBox8"
		Me.textBox8.ReadOnly = True
		Me.textBox8.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.textBox8.Size = New System.Drawing.Size(168, 80)
		Me.textBox8.TabIndex = 7
		Me.textBox8.Text = "line1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line15"
		'
		'textBox7
		'
		Me.textBox7.Location = New System.Drawing.Point(20, 217)
		Me.textBox7.Multiline = True
		Me.textBox7.Name = "textBox7"
		Me.textBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.textBox7.Size = New System.Drawing.Size(168, 80)
		Me.textBox7.TabIndex = 6
		Me.textBox7.Text = "line1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "line15"
		'
		'textBox6
		'
		Me.textBox6.BackColor = System.Drawing.SystemColors.Highlight
		Me.textBox6.ForeColor = System.Drawing.SystemColors.HighlightText
		Me.textBox6.Location = New System.Drawing.Point(20, 185)
		Me.textBox6.Name = "textBox6"
		Me.textBox6.Size = New System.Drawing.Size(168, 21)
		Me.textBox6.TabIndex = 5
		Me.textBox6.Text = "textbox6"
		'
		'textBox5
		'
		Me.textBox5.Location = New System.Drawing.Point(20, 153)
		Me.textBox5.Name = "textBox5"
		Me.textBox5.ReadOnly = True
		Me.textBox5.Size = New System.Drawing.Size(168, 21)
		Me.textBox5.TabIndex = 4
		Me.textBox5.Text = "ReadOnly"
		'
		'textBox4
		'
		Me.textBox4.Location = New System.Drawing.Point(20, 121)
		Me.textBox4.Name = "textBox4"
		Me.textBox4.Size = New System.Drawing.Size(168, 21)
		Me.textBox4.TabIndex = 3
		Me.textBox4.Text = "BorderStyle:Fixed3D"
		Me.textBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'textBox3
		'
		Me.textBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.textBox3.Location = New System.Drawing.Point(20, 96)
		Me.textBox3.Name = "textBox3"
		Me.textBox3.Size = New System.Drawing.Size(168, 14)
		Me.textBox3.TabIndex = 2
		Me.textBox3.Text = "BorderStyle:none"
		'
		'textBox2
		'
		Me.textBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.textBox2.Location = New System.Drawing.Point(20, 64)
		Me.textBox2.Name = "textBox2"
		Me.textBox2.Size = New System.Drawing.Size(168, 21)
		Me.textBox2.TabIndex = 1
		Me.textBox2.Text = "BorderStyle:FixedSingle"
		'
		'textBox1
		'
		Me.textBox1.Location = New System.Drawing.Point(20, 32)
		Me.textBox1.Name = "textBox1"
		Me.textBox1.Size = New System.Drawing.Size(168, 21)
		Me.textBox1.TabIndex = 0
		Me.textBox1.Text = "BorderStyle:Fixed3D"
		'
		'RichTextBoxes
		'
		Me.RichTextBoxes.Location = New System.Drawing.Point(240, 8)
		Me.RichTextBoxes.Name = "RichTextBoxes"
		Me.RichTextBoxes.Size = New System.Drawing.Size(224, 216)
		Me.RichTextBoxes.TabIndex = 3
		Me.RichTextBoxes.TabStop = False
		Me.RichTextBoxes.Text = "RichTextBox"
		'
		'ListBoxs
		'
		Me.ListBoxs.Location = New System.Drawing.Point(240, 232)
		Me.ListBoxs.Name = "ListBoxs"
		Me.ListBoxs.Size = New System.Drawing.Size(224, 184)
		Me.ListBoxs.TabIndex = 6
		Me.ListBoxs.TabStop = False
		Me.ListBoxs.Text = "ListBoxs"
		'
		'DataGrids
		'
		Me.DataGrids.Controls.Add(Me.splitter2)
		Me.DataGrids.Controls.Add(Me.dataGrid2)
		Me.DataGrids.Controls.Add(Me.splitter1)
		Me.DataGrids.Controls.Add(Me.dataGrid3)
		Me.DataGrids.Controls.Add(Me.dataGrid1)
		Me.DataGrids.Location = New System.Drawing.Point(4, 21)
		Me.DataGrids.Name = "DataGrids"
		Me.DataGrids.Size = New System.Drawing.Size(680, 431)
		Me.DataGrids.TabIndex = 5
		Me.DataGrids.Text = "DataGrid & Splitters"
		Me.DataGrids.Visible = False
		'
		'splitter2
		'
		Me.splitter2.Location = New System.Drawing.Point(248, 174)
		Me.splitter2.Name = "splitter2"
		Me.splitter2.Size = New System.Drawing.Size(6, 257)
		Me.splitter2.TabIndex = 6
		Me.splitter2.TabStop = False
		'
		'dataGrid2
		'
		Me.dataGrid2.DataMember = ""
		Me.dataGrid2.Dock = System.Windows.Forms.DockStyle.Left
		Me.dataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dataGrid2.Location = New System.Drawing.Point(0, 174)
		Me.dataGrid2.Name = "dataGrid2"
		Me.dataGrid2.Size = New System.Drawing.Size(248, 257)
		Me.dataGrid2.TabIndex = 5
		'
		'splitter1
		'
		Me.splitter1.Dock = System.Windows.Forms.DockStyle.Top
		Me.splitter1.Location = New System.Drawing.Point(0, 168)
		Me.splitter1.Name = "splitter1"
		Me.splitter1.Size = New System.Drawing.Size(680, 6)
		Me.splitter1.TabIndex = 3
		Me.splitter1.TabStop = False
		'
		'dataGrid3
		'
		Me.dataGrid3.DataMember = ""
		Me.dataGrid3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.dataGrid3.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dataGrid3.Location = New System.Drawing.Point(0, 168)
		Me.dataGrid3.Name = "dataGrid3"
		Me.dataGrid3.Size = New System.Drawing.Size(680, 263)
		Me.dataGrid3.TabIndex = 2
		'
		'dataGrid1
		'
		Me.dataGrid1.DataMember = ""
		Me.dataGrid1.Dock = System.Windows.Forms.DockStyle.Top
		Me.dataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dataGrid1.Location = New System.Drawing.Point(0, 0)
		Me.dataGrid1.Name = "dataGrid1"
		Me.dataGrid1.Size = New System.Drawing.Size(680, 168)
		Me.dataGrid1.TabIndex = 0
		'
		'TabControls
		'
		Me.TabControls.Controls.Add(Me.tabControl5)
		Me.TabControls.Controls.Add(Me.tabControl4)
		Me.TabControls.Controls.Add(Me.tabControl3)
		Me.TabControls.Controls.Add(Me.tabControl2)
		Me.TabControls.Location = New System.Drawing.Point(4, 21)
		Me.TabControls.Name = "TabControls"
		Me.TabControls.Size = New System.Drawing.Size(680, 431)
		Me.TabControls.TabIndex = 4
		Me.TabControls.Text = "TabControls"
		Me.TabControls.Visible = False
		'
		'tabControl5
		'
		Me.tabControl5.Alignment = System.Windows.Forms.TabAlignment.Right
		Me.tabControl5.Controls.Add(Me.tabPage14)
		Me.tabControl5.Controls.Add(Me.tabPage19)
		Me.tabControl5.Controls.Add(Me.tabPage20)
		Me.tabControl5.Location = New System.Drawing.Point(392, 208)
		Me.tabControl5.Multiline = True
		Me.tabControl5.Name = "tabControl5"
		Me.tabControl5.SelectedIndex = 0
		Me.tabControl5.Size = New System.Drawing.Size(264, 208)
		Me.tabControl5.TabIndex = 3
		'
		'tabPage14
		'
		Me.tabPage14.Location = New System.Drawing.Point(4, 4)
		Me.tabPage14.Name = "tabPage14"
		Me.tabPage14.Size = New System.Drawing.Size(238, 200)
		Me.tabPage14.TabIndex = 2
		Me.tabPage14.Text = "tabPage14"
		'
		'tabPage19
		'
		Me.tabPage19.Location = New System.Drawing.Point(4, 4)
		Me.tabPage19.Name = "tabPage19"
		Me.tabPage19.Size = New System.Drawing.Size(238, 200)
		Me.tabPage19.TabIndex = 3
		Me.tabPage19.Text = "tabPage19"
		Me.tabPage19.Visible = False
		'
		'tabPage20
		'
		Me.tabPage20.Location = New System.Drawing.Point(4, 4)
		Me.tabPage20.Name = "tabPage20"
		Me.tabPage20.Size = New System.Drawing.Size(238, 200)
		Me.tabPage20.TabIndex = 4
		Me.tabPage20.Text = "tabPage20"
		Me.tabPage20.Visible = False
		'
		'tabControl4
		'
		Me.tabControl4.Alignment = System.Windows.Forms.TabAlignment.Left
		Me.tabControl4.Controls.Add(Me.tabPage9)
		Me.tabControl4.Controls.Add(Me.tabPage10)
		Me.tabControl4.Controls.Add(Me.tabPage11)
		Me.tabControl4.Location = New System.Drawing.Point(392, 16)
		Me.tabControl4.Multiline = True
		Me.tabControl4.Name = "tabControl4"
		Me.tabControl4.SelectedIndex = 0
		Me.tabControl4.Size = New System.Drawing.Size(264, 184)
		Me.tabControl4.TabIndex = 2
		'
		'tabPage9
		'
		Me.tabPage9.Location = New System.Drawing.Point(40, 4)
		Me.tabPage9.Name = "tabPage9"
		Me.tabPage9.Size = New System.Drawing.Size(220, 176)
		Me.tabPage9.TabIndex = 0
		Me.tabPage9.Text = "tabPage9"
		'
		'tabPage10
		'
		Me.tabPage10.Location = New System.Drawing.Point(40, 4)
		Me.tabPage10.Name = "tabPage10"
		Me.tabPage10.Size = New System.Drawing.Size(220, 176)
		Me.tabPage10.TabIndex = 1
		Me.tabPage10.Text = "tabPage10"
		Me.tabPage10.Visible = False
		'
		'tabPage11
		'
		Me.tabPage11.Location = New System.Drawing.Point(40, 4)
		Me.tabPage11.Name = "tabPage11"
		Me.tabPage11.Size = New System.Drawing.Size(220, 176)
		Me.tabPage11.TabIndex = 2
		Me.tabPage11.Text = "tabPage11"
		Me.tabPage11.Visible = False
		'
		'tabControl3
		'
		Me.tabControl3.Alignment = System.Windows.Forms.TabAlignment.Bottom
		Me.tabControl3.Controls.Add(Me.tabPage5)
		Me.tabControl3.Controls.Add(Me.tabPage6)
		Me.tabControl3.Controls.Add(Me.tabPage7)
		Me.tabControl3.Controls.Add(Me.tabPage8)
		Me.tabControl3.Controls.Add(Me.tabPage17)
		Me.tabControl3.Controls.Add(Me.tabPage18)
		Me.tabControl3.Location = New System.Drawing.Point(32, 216)
		Me.tabControl3.Name = "tabControl3"
		Me.tabControl3.SelectedIndex = 0
		Me.tabControl3.Size = New System.Drawing.Size(312, 184)
		Me.tabControl3.TabIndex = 1
		'
		'tabPage5
		'
		Me.tabPage5.Location = New System.Drawing.Point(4, 4)
		Me.tabPage5.Name = "tabPage5"
		Me.tabPage5.Size = New System.Drawing.Size(304, 159)
		Me.tabPage5.TabIndex = 0
		Me.tabPage5.Text = "tabPage5"
		'
		'tabPage6
		'
		Me.tabPage6.Location = New System.Drawing.Point(4, 4)
		Me.tabPage6.Name = "tabPage6"
		Me.tabPage6.Size = New System.Drawing.Size(304, 159)
		Me.tabPage6.TabIndex = 1
		Me.tabPage6.Text = "tabPage6"
		Me.tabPage6.Visible = False
		'
		'tabPage7
		'
		Me.tabPage7.Location = New System.Drawing.Point(4, 4)
		Me.tabPage7.Name = "tabPage7"
		Me.tabPage7.Size = New System.Drawing.Size(304, 159)
		Me.tabPage7.TabIndex = 2
		Me.tabPage7.Text = "tabPage7"
		Me.tabPage7.Visible = False
		'
		'tabPage8
		'
		Me.tabPage8.Location = New System.Drawing.Point(4, 4)
		Me.tabPage8.Name = "tabPage8"
		Me.tabPage8.Size = New System.Drawing.Size(304, 159)
		Me.tabPage8.TabIndex = 3
		Me.tabPage8.Text = "tabPage8"
		Me.tabPage8.Visible = False
		'
		'tabPage17
		'
		Me.tabPage17.Location = New System.Drawing.Point(4, 4)
		Me.tabPage17.Name = "tabPage17"
		Me.tabPage17.Size = New System.Drawing.Size(304, 159)
		Me.tabPage17.TabIndex = 4
		Me.tabPage17.Text = "tabPage17"
		Me.tabPage17.Visible = False
		'
		'tabPage18
		'
		Me.tabPage18.Location = New System.Drawing.Point(4, 4)
		Me.tabPage18.Name = "tabPage18"
		Me.tabPage18.Size = New System.Drawing.Size(304, 159)
		Me.tabPage18.TabIndex = 5
		Me.tabPage18.Text = "tabPage18"
		Me.tabPage18.Visible = False
		'
		'tabControl2
		'
		Me.tabControl2.Controls.Add(Me.tabPage1)
		Me.tabControl2.Controls.Add(Me.tabPage2)
		Me.tabControl2.Controls.Add(Me.tabPage3)
		Me.tabControl2.Controls.Add(Me.tabPage4)
		Me.tabControl2.Controls.Add(Me.tabPage15)
		Me.tabControl2.Controls.Add(Me.tabPage16)
		Me.tabControl2.Location = New System.Drawing.Point(32, 16)
		Me.tabControl2.Name = "tabControl2"
		Me.tabControl2.SelectedIndex = 0
		Me.tabControl2.Size = New System.Drawing.Size(312, 184)
		Me.tabControl2.TabIndex = 0
		'
		'tabPage1
		'
		Me.tabPage1.Location = New System.Drawing.Point(4, 21)
		Me.tabPage1.Name = "tabPage1"
		Me.tabPage1.Size = New System.Drawing.Size(304, 159)
		Me.tabPage1.TabIndex = 0
		Me.tabPage1.Text = "tabPage1"
		'
		'tabPage2
		'
		Me.tabPage2.Location = New System.Drawing.Point(4, 21)
		Me.tabPage2.Name = "tabPage2"
		Me.tabPage2.Size = New System.Drawing.Size(304, 159)
		Me.tabPage2.TabIndex = 1
		Me.tabPage2.Text = "tabPage2"
		Me.tabPage2.Visible = False
		'
		'tabPage3
		'
		Me.tabPage3.Location = New System.Drawing.Point(4, 21)
		Me.tabPage3.Name = "tabPage3"
		Me.tabPage3.Size = New System.Drawing.Size(304, 159)
		Me.tabPage3.TabIndex = 2
		Me.tabPage3.Text = "tabPage3"
		Me.tabPage3.Visible = False
		'
		'tabPage4
		'
		Me.tabPage4.Location = New System.Drawing.Point(4, 21)
		Me.tabPage4.Name = "tabPage4"
		Me.tabPage4.Size = New System.Drawing.Size(304, 159)
		Me.tabPage4.TabIndex = 3
		Me.tabPage4.Text = "tabPage4"
		Me.tabPage4.Visible = False
		'
		'tabPage15
		'
		Me.tabPage15.Location = New System.Drawing.Point(4, 21)
		Me.tabPage15.Name = "tabPage15"
		Me.tabPage15.Size = New System.Drawing.Size(304, 159)
		Me.tabPage15.TabIndex = 4
		Me.tabPage15.Text = "tabPage15"
		Me.tabPage15.Visible = False
		'
		'tabPage16
		'
		Me.tabPage16.Location = New System.Drawing.Point(4, 21)
		Me.tabPage16.Name = "tabPage16"
		Me.tabPage16.Size = New System.Drawing.Size(304, 159)
		Me.tabPage16.TabIndex = 5
		Me.tabPage16.Text = "tabPage16"
		Me.tabPage16.Visible = False
		'
		'CommonDialogs
		'
		Me.CommonDialogs.Controls.Add(Me.PrintPreviewDialogButton)
		Me.CommonDialogs.Controls.Add(Me.ColorDialogButton)
		Me.CommonDialogs.Controls.Add(Me.FontDialogButton)
		Me.CommonDialogs.Controls.Add(Me.FolderBrowserDialogButton)
		Me.CommonDialogs.Controls.Add(Me.SaveFileDialogButton)
		Me.CommonDialogs.Controls.Add(Me.OpenFileDialogButton)
		Me.CommonDialogs.Location = New System.Drawing.Point(4, 21)
		Me.CommonDialogs.Name = "CommonDialogs"
		Me.CommonDialogs.Size = New System.Drawing.Size(680, 431)
		Me.CommonDialogs.TabIndex = 6
		Me.CommonDialogs.Text = "CommonDialog"
		Me.CommonDialogs.Visible = False
		'
		'PrintPreviewDialogButton
		'
		Me.PrintPreviewDialogButton.Location = New System.Drawing.Point(48, 280)
		Me.PrintPreviewDialogButton.Name = "PrintPreviewDialogButton"
		Me.PrintPreviewDialogButton.Size = New System.Drawing.Size(168, 32)
		Me.PrintPreviewDialogButton.TabIndex = 6
		Me.PrintPreviewDialogButton.Text = "PrintPreviewDialog"
		'
		'ColorDialogButton
		'
		Me.ColorDialogButton.Location = New System.Drawing.Point(48, 232)
		Me.ColorDialogButton.Name = "ColorDialogButton"
		Me.ColorDialogButton.Size = New System.Drawing.Size(168, 32)
		Me.ColorDialogButton.TabIndex = 4
		Me.ColorDialogButton.Text = "ColorDialog"
		'
		'FontDialogButton
		'
		Me.FontDialogButton.Location = New System.Drawing.Point(48, 184)
		Me.FontDialogButton.Name = "FontDialogButton"
		Me.FontDialogButton.Size = New System.Drawing.Size(168, 32)
		Me.FontDialogButton.TabIndex = 3
		Me.FontDialogButton.Text = "FontDialog"
		'
		'FolderBrowserDialogButton
		'
		Me.FolderBrowserDialogButton.Location = New System.Drawing.Point(48, 136)
		Me.FolderBrowserDialogButton.Name = "FolderBrowserDialogButton"
		Me.FolderBrowserDialogButton.Size = New System.Drawing.Size(168, 32)
		Me.FolderBrowserDialogButton.TabIndex = 2
		Me.FolderBrowserDialogButton.Text = "FolderBrowserDialog"
		'
		'SaveFileDialogButton
		'
		Me.SaveFileDialogButton.Location = New System.Drawing.Point(48, 88)
		Me.SaveFileDialogButton.Name = "SaveFileDialogButton"
		Me.SaveFileDialogButton.Size = New System.Drawing.Size(168, 32)
		Me.SaveFileDialogButton.TabIndex = 1
		Me.SaveFileDialogButton.Text = "SaveFileDialog"
		'
		'OpenFileDialogButton
		'
		Me.OpenFileDialogButton.Location = New System.Drawing.Point(48, 40)
		Me.OpenFileDialogButton.Name = "OpenFileDialogButton"
		Me.OpenFileDialogButton.Size = New System.Drawing.Size(168, 32)
		Me.OpenFileDialogButton.TabIndex = 0
		Me.OpenFileDialogButton.Text = "OpenFileDialog"
		'
		'CloseThis
		'
		Me.CloseThis.Location = New System.Drawing.Point(576, 472)
		Me.CloseThis.Name = "CloseThis"
		Me.CloseThis.Size = New System.Drawing.Size(112, 32)
		Me.CloseThis.TabIndex = 3
		Me.CloseThis.Text = "Close"
		'
		'AllControlsTest
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.ClientSize = New System.Drawing.Size(704, 510)
		Me.Controls.Add(Me.CloseThis)
		Me.Controls.Add(Me.tabControl1)
		Me.Name = "AllControlsTest"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "AllControlsTest"
		Me.tabControl1.ResumeLayout(False)
		Me.Buttons.ResumeLayout(False)
		Me.RadioBox.ResumeLayout(False)
		Me.CheckBoxes.ResumeLayout(False)
		Me.Statics.ResumeLayout(False)
		Me.Panel.ResumeLayout(False)
		Me.ProgressAndTrackBar.ResumeLayout(False)
		CType(Me.trackBar7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.trackBar6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.trackBar5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.trackBar4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.trackBar3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.trackBar2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Progresses.ResumeLayout(False)
		Me.UpDowns.ResumeLayout(False)
		CType(Me.numericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.WindowWithScrollBar.ResumeLayout(False)
		Me.Edits.ResumeLayout(False)
		Me.DataGrids.ResumeLayout(False)
		CType(Me.dataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabControls.ResumeLayout(False)
		Me.tabControl5.ResumeLayout(False)
		Me.tabControl4.ResumeLayout(False)
		Me.tabControl3.ResumeLayout(False)
		Me.tabControl2.ResumeLayout(False)
		Me.CommonDialogs.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region


End Class
