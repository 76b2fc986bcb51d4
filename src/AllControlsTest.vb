' Declares a Windows Forms form that holds at least one of most standard controls, from buttons
' and labels to data grids, tree and list views, scroll bars, progress bars and common dialogs,
' spread over nested tab controls and group boxes. The constructor builds the Form base first and
' then calls InitializeComponent. Dispose frees the components container before the base Form
' releases its window and child controls. A public field keeps an instance of a class from the
' imported SKINPPDOTNETLib namespace, which other code can assign.
Imports SKINPPDOTNETLib
Partial Public Class AllControlsTest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These six Buttons open the dialog components declared further down (folderBrowserDialog1 to
    ''' printPreviewDialog1).
    ''' </summary>
    Friend WithEvents PrintPreviewDialogButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Each button's WithEvents declaration lets a Click handler bind to it by name.
    ''' </summary>
    Friend WithEvents ColorDialogButton As System.Windows.Forms.Button
    Friend WithEvents FontDialogButton As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialogButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialogButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialogButton As System.Windows.Forms.Button
#Region " Windows 寓璕極楷 "

	''' <summary>
	''' Creates the form; controls exist only after InitializeComponent returns, so no code may
	''' touch these fields before that call.
	''' </summary>
	Public Sub New()
		' In a Visual Basic constructor, a call to the base constructor must be the first
		' statement, so the Form is fully built before any child controls are added.
		MyBase.New()

		'璯 Windows 寓璕極楷杅褒
		InitializeComponent()
	End Sub

	'Form 戟崝腕妏眤扂揹覃蚚恅腞腔腳峈掛俶腕妏腕銹隘.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from the finalizer, and managed objects must not
        ' be touched then. The Nothing check covers a form whose designer placed no component in
        ' the container.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes every component that was added to it, in one call.
            components.Dispose()
        End If
        ' Runs in both the disposing and finalizer paths, so the form's handle and controls are
        ' always released after its own resources.
        MyBase.Dispose(disposing)
    End Sub

#End Region

    'Windows 殿陑(Designer)褻瞳俶腕妏
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Declared without New and without WithEvents, so it stays Nothing until assigned, and no
	''' Handles clause can bind to its events.
	''' </summary>
	Public SkinPPObj As SkinPPDotNetClass

	''' <summary>
	''' Every field below is WithEvents, so Handles clauses elsewhere in the class bind through
	''' these exact names, and a renamed field must be renamed in its Handles clauses too.
	''' </summary>
	Friend WithEvents tabControl5 As System.Windows.Forms.TabControl
	Friend WithEvents TabControls As System.Windows.Forms.TabPage
	''' <summary>
	''' Three DataGrid controls separated by two Splitters; at run time a Splitter resizes the
	''' docked control beside it, which depends on the order the controls are added to their parent,
	''' not on the order of these fields.
	''' </summary>
	Friend WithEvents dataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents dataGrid3 As System.Windows.Forms.DataGrid
    Friend WithEvents splitter1 As System.Windows.Forms.Splitter
	Friend WithEvents dataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents splitter2 As System.Windows.Forms.Splitter
	Friend WithEvents DataGrids As System.Windows.Forms.TabPage
	Friend WithEvents ListBoxs As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBoxes As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Eight TextBoxes in all, textBox1 to textBox8.
    ''' </summary>
    Friend WithEvents textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents textBox4 As System.Windows.Forms.TextBox
    Friend WithEvents textBox5 As System.Windows.Forms.TextBox
    Friend WithEvents textBox6 As System.Windows.Forms.TextBox
 
	Friend WithEvents textBox7 As System.Windows.Forms.TextBox
	Friend WithEvents textBox8 As System.Windows.Forms.TextBox
	Friend WithEvents Edits As System.Windows.Forms.GroupBox
	''' <summary>
	''' Unlike a TextBox, a RichTextBox can hold formatted text such as mixed fonts and colors.
	''' </summary>
	Friend WithEvents richTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents richTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents tabPage19 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage20 As System.Windows.Forms.TabPage
	''' <summary>
	''' Tab controls nest: a TabPage can host another TabControl, so the page fields are not all
	''' children of one control.
	''' </summary>
	Friend WithEvents tabControl4 As System.Windows.Forms.TabControl
	Friend WithEvents tabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents listBox1 As System.Windows.Forms.ListBox
    Friend WithEvents checkedListBox1 As System.Windows.Forms.CheckedListBox
	Friend WithEvents tabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents listView1 As System.Windows.Forms.ListView
    Friend WithEvents tabPage11 As System.Windows.Forms.TabPage
	Friend WithEvents tabControl3 As System.Windows.Forms.TabControl
	Friend WithEvents tabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage6 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage7 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents tabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents treeView1 As System.Windows.Forms.TreeView
    ''' <summary>
    ''' For a scroll bar the user can reach at most Maximum minus LargeChange plus 1; with the
    ''' defaults Minimum 0, Maximum 100 and LargeChange 10 that is 91, not 100.
    ''' </summary>
    Friend WithEvents hScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents hScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents vScrollBar1 As System.Windows.Forms.VScrollBar
	Friend WithEvents vScrollBar2 As System.Windows.Forms.VScrollBar
	Friend WithEvents WindowWithScrollBar As System.Windows.Forms.TabPage
	''' <summary>
	''' Setting Value outside Minimum to Maximum (0 to 100 by default) throws
	''' ArgumentOutOfRangeException.
	''' </summary>
	Friend WithEvents numericUpDown1 As System.Windows.Forms.NumericUpDown
	Friend WithEvents numericUpDown2 As System.Windows.Forms.NumericUpDown
	Friend WithEvents numericUpDown3 As System.Windows.Forms.NumericUpDown
	Friend WithEvents numericUpDown4 As System.Windows.Forms.NumericUpDown
	Friend WithEvents tabPage18 As System.Windows.Forms.TabPage
	Friend WithEvents tabControl2 As System.Windows.Forms.TabControl
	Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents UpDowns As System.Windows.Forms.GroupBox
	Friend WithEvents TrackBars As System.Windows.Forms.GroupBox
	''' <summary>
	''' Value must stay within Minimum and Maximum, 0 to 100 by default, or
	''' ArgumentOutOfRangeException is thrown; with those defaults a Value of 50 fills half the bar.
	''' </summary>
	Friend WithEvents SmoothProgress As System.Windows.Forms.ProgressBar
	Friend WithEvents ColorProgress As System.Windows.Forms.ProgressBar
	Friend WithEvents SmoothProgressLabel As System.Windows.Forms.Label
	Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage4 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage15 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage16 As System.Windows.Forms.TabPage
	Friend WithEvents ColorProgressLabel As System.Windows.Forms.Label
	Friend WithEvents ShowTextProgressImageLabel As System.Windows.Forms.Label
	Friend WithEvents ShowTextProgressImage As System.Windows.Forms.ProgressBar
	Friend WithEvents SubsectionProgress As System.Windows.Forms.ProgressBar
	Friend WithEvents CommonDialogs As System.Windows.Forms.TabPage
	Friend WithEvents SubsectionProgressLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicking this button does nothing unless a Click handler is bound to it.
    ''' </summary>
    Friend WithEvents CloseThis As System.Windows.Forms.Button
    Friend WithEvents ShowTextProgressColorLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListView shows column headers only when its View is Details.
    ''' </summary>
    Friend WithEvents columnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader4 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Each dialog is shown modally through ShowDialog, which returns a DialogResult such as OK or
    ''' Cancel that the caller must check before reading the selection.
    ''' </summary>
    Friend WithEvents folderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents saveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents colorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents fontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents printPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents Buttons As System.Windows.Forms.TabPage
	Friend WithEvents ShowTextProgressColor As System.Windows.Forms.ProgressBar
    Friend WithEvents RadioBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Both buttons share the RadioBox group with the radio buttons that follow.
    ''' </summary>
    Friend WithEvents GetRadioBox As System.Windows.Forms.Button
    Friend WithEvents SetRadioBox As System.Windows.Forms.Button
    ''' <summary>
    ''' Radio buttons in the same container with AutoCheck on clear one another, so at most one of
    ''' them in a group is checked at a time.
    ''' </summary>
    Friend WithEvents ImageRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SystemRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PopupRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FlatRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RadioDisabled As System.Windows.Forms.RadioButton
    Friend WithEvents RightRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LeftRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxes As System.Windows.Forms.GroupBox
    Friend WithEvents GetCheckBox As System.Windows.Forms.Button
	Friend WithEvents Progresses As System.Windows.Forms.GroupBox
	Friend WithEvents SetCheckBox As System.Windows.Forms.Button
    Friend WithEvents SystemCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PopupCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FlatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDisabled As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A CheckBox reports CheckState.Indeterminate as a third value only when its ThreeState
    ''' property is True; otherwise it holds just Checked and Unchecked.
    ''' </summary>
    Friend WithEvents ThreeStateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents RightCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LeftCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ImageDisabled As System.Windows.Forms.Button
    Friend WithEvents ImageButton As System.Windows.Forms.Button
    Friend WithEvents SystemStyle As System.Windows.Forms.Button
    Friend WithEvents Popup As System.Windows.Forms.Button
    Friend WithEvents Flat As System.Windows.Forms.Button
    Friend WithEvents Disabled As System.Windows.Forms.Button
    Friend WithEvents Normal As System.Windows.Forms.Button
    Friend WithEvents PushButtons As System.Windows.Forms.GroupBox
    Friend WithEvents StartAni As System.Windows.Forms.Button
    Friend WithEvents Statics As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The user picks dates only within the calendar's MinDate to MaxDate range.
    ''' </summary>
    Friend WithEvents monthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents GroupBoxDisabled As System.Windows.Forms.GroupBox
    Friend WithEvents SystemGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Panel As System.Windows.Forms.Panel
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A LinkLabel does nothing on a click by itself; a LinkClicked handler must act on it.
    ''' </summary>
    Friend WithEvents ImageLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SystemLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FlatLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents StandardLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value must stay within Minimum to Maximum, 0 to 10 by default, or an
    ''' ArgumentOutOfRangeException follows.
    ''' </summary>
    Friend WithEvents trackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents StandardLabel As System.Windows.Forms.Label
    Friend WithEvents SystemLabel As System.Windows.Forms.Label
    Friend WithEvents FlatLabel As System.Windows.Forms.Label
    Friend WithEvents Fixed3DLabel As System.Windows.Forms.Label
    Friend WithEvents FixSingleLabel As System.Windows.Forms.Label
    Friend WithEvents tabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents NormalLabel As System.Windows.Forms.Label
    Friend WithEvents Labels As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabels As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressAndTrackBar As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Three ComboBoxes; SelectedIndex is -1 while nothing is selected.
    ''' </summary>
    Friend WithEvents comboBox3 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Value must lie between MinDate and MaxDate, or ArgumentOutOfRangeException is thrown.
    ''' </summary>
    Friend WithEvents dateTimePicker2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' A DomainUpDown steps through the strings in its Items collection instead of through numbers.
    ''' </summary>
    Friend WithEvents domainUpDown1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents dateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents domainUpDown4 As System.Windows.Forms.DomainUpDown
    Friend WithEvents domainUpDown3 As System.Windows.Forms.DomainUpDown
    Friend WithEvents domainUpDown2 As System.Windows.Forms.DomainUpDown
    ''' <summary>
    ''' Six more TrackBars, trackBar2 to trackBar7, each under the same range rule as trackBar1.
    ''' </summary>
    Friend WithEvents trackBar7 As System.Windows.Forms.TrackBar
    Friend WithEvents trackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents trackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents trackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents trackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents trackBar2 As System.Windows.Forms.TrackBar
End Class
