<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quran_Main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.lblEVerse = New System.Windows.Forms.RichTextBox()
        Me.En = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblVerse = New System.Windows.Forms.RichTextBox()
        Me.Ur = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblAVerse = New System.Windows.Forms.RichTextBox()
        Me.Ar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Previous = New System.Windows.Forms.Button()
        Me.cmbSurah = New System.Windows.Forms.ComboBox()
        Me.lblSurah1 = New System.Windows.Forms.Label()
        Me.txtVerseID = New System.Windows.Forms.TextBox()
        Me.lblAyat = New System.Windows.Forms.TextBox()
        Me.Next_ = New System.Windows.Forms.Button()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.lstSurah = New System.Windows.Forms.ListBox()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DockPanel5 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rows = New System.Windows.Forms.TextBox()
        Me.lblsrch = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.testbox = New System.Windows.Forms.TextBox()
        Me.dgQuran = New System.Windows.Forms.DataGridView()
        Me.SurahIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SurahNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerseIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VerseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DockPanel6 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel6_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.bmrkList = New System.Windows.Forms.ListBox()
        Me.ClientPanel.SuspendLayout()
        Me.En.SuspendLayout()
        Me.Ur.SuspendLayout()
        Me.Ar.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        Me.DockPanel3.SuspendLayout()
        Me.DockPanel3_Container.SuspendLayout()
        Me.DockPanel5.SuspendLayout()
        Me.DockPanel5_Container.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.DockPanel4.SuspendLayout()
        Me.DockPanel4_Container.SuspendLayout()
        CType(Me.dgQuran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel6.SuspendLayout()
        Me.DockPanel6_Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage4, Me.RibbonPage3, Me.RibbonPage2})
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Copy"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Cut"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Paste"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Fonts"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Zoom In"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Zoom Out"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Go To Verse"
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Restore Default"
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Default Fonts"
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Arabic, Urdu and English"
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Arabic and Urdu"
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Arabic and English"
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Contact"
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Website"
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "About"
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "Search Window"
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Exit"
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Daily Quran"
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Search Results"
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "Chapter List"
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Navigation"
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "Search"
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "Bookmarks"
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Edit"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Font"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {Me.BarButtonItem9, Me.BarButtonItem8})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Defaults"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Layout"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "View"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {Me.BarButtonItem23, Me.BarButtonItem22, Me.BarButtonItem7, Me.BarButtonItem24, Me.BarButtonItem21, Me.BarButtonItem25})
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Panels"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Help"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {Me.BarButtonItem14, Me.BarButtonItem13, Me.BarButtonItem15})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Help"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Application"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarButtonItem() {Me.BarButtonItem16, Me.BarButtonItem18, Me.BarButtonItem17})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Application"
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.lblEVerse)
        Me.ClientPanel.Controls.Add(Me.lblVerse)
        Me.ClientPanel.Controls.Add(Me.lblAVerse)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'lblEVerse
        '
        Me.lblEVerse.BackColor = System.Drawing.Color.Cornsilk
        Me.lblEVerse.ContextMenuStrip = Me.En
        Me.lblEVerse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEVerse.Font = New System.Drawing.Font("Trebuchet MS", 18.0!)
        Me.lblEVerse.Name = "lblEVerse"
        Me.lblEVerse.TabIndex = 2
        Me.lblEVerse.Text = ""
        '
        'En
        '
        Me.En.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.En.Name = "En"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "Select All"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "Copy"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "Paste into Search"
        '
        'lblVerse
        '
        Me.lblVerse.BackColor = System.Drawing.Color.Cornsilk
        Me.lblVerse.ContextMenuStrip = Me.Ur
        Me.lblVerse.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVerse.Font = New System.Drawing.Font("Alvi Nastaleeq", 18.0!)
        Me.lblVerse.Name = "lblVerse"
        Me.lblVerse.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVerse.Size = New System.Drawing.Size(816, 222)
        Me.lblVerse.TabIndex = 1
        Me.lblVerse.Text = ""
        '
        'Ur
        '
        Me.Ur.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.Ur.Name = "Ur"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Select All"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "Copy"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "Paste into Search"
        '
        'lblAVerse
        '
        Me.lblAVerse.BackColor = System.Drawing.Color.Cornsilk
        Me.lblAVerse.ContextMenuStrip = Me.Ar
        Me.lblAVerse.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAVerse.Font = New System.Drawing.Font("Muhammadi Bold Font", 21.0!)
        Me.lblAVerse.Name = "lblAVerse"
        Me.lblAVerse.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAVerse.Size = New System.Drawing.Size(816, 222)
        Me.lblAVerse.TabIndex = 0
        Me.lblAVerse.Text = ""
        '
        'Ar
        '
        Me.Ar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.Ar.Name = "Ar"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Text = "Paste into Search"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Size = New System.Drawing.Size(1000, 62)
        Me.DockPanel1.Text = "Navigation"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.Previous)
        Me.DockPanel1_Container.Controls.Add(Me.cmbSurah)
        Me.DockPanel1_Container.Controls.Add(Me.lblSurah1)
        Me.DockPanel1_Container.Controls.Add(Me.txtVerseID)
        Me.DockPanel1_Container.Controls.Add(Me.lblAyat)
        Me.DockPanel1_Container.Controls.Add(Me.Next_)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'Previous
        '
        Me.Previous.Location = New System.Drawing.Point(8, 8)
        Me.Previous.Name = "Previous"
        Me.Previous.Size = New System.Drawing.Size(80, 25)
        Me.Previous.TabIndex = 0
        Me.Previous.Text = "< Previous"
        Me.Previous.UseVisualStyleBackColor = True
        '
        'cmbSurah
        '
        Me.cmbSurah.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSurah.FormattingEnabled = True
        Me.cmbSurah.Location = New System.Drawing.Point(98, 8)
        Me.cmbSurah.Name = "cmbSurah"
        Me.cmbSurah.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbSurah.Size = New System.Drawing.Size(220, 24)
        Me.cmbSurah.TabIndex = 1
        '
        'lblSurah1
        '
        Me.lblSurah1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurah1.Location = New System.Drawing.Point(328, 10)
        Me.lblSurah1.Name = "lblSurah1"
        Me.lblSurah1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSurah1.Size = New System.Drawing.Size(160, 22)
        Me.lblSurah1.TabIndex = 2
        '
        'txtVerseID
        '
        Me.txtVerseID.Location = New System.Drawing.Point(498, 9)
        Me.txtVerseID.Name = "txtVerseID"
        Me.txtVerseID.Size = New System.Drawing.Size(50, 20)
        Me.txtVerseID.TabIndex = 3
        '
        'lblAyat
        '
        Me.lblAyat.Location = New System.Drawing.Point(556, 9)
        Me.lblAyat.Name = "lblAyat"
        Me.lblAyat.ReadOnly = True
        Me.lblAyat.Size = New System.Drawing.Size(40, 20)
        Me.lblAyat.TabIndex = 4
        '
        'Next_
        '
        Me.Next_.Location = New System.Drawing.Point(604, 8)
        Me.Next_.Name = "Next_"
        Me.Next_.Size = New System.Drawing.Size(80, 25)
        Me.Next_.TabIndex = 5
        Me.Next_.Text = "Next >"
        Me.Next_.UseVisualStyleBackColor = True
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Size = New System.Drawing.Size(200, 600)
        Me.DockPanel2.Text = "Chapter List"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.lstSurah)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        '
        'lstSurah
        '
        Me.lstSurah.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSurah.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSurah.FormattingEnabled = True
        Me.lstSurah.Name = "lstSurah"
        Me.lstSurah.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lstSurah.TabIndex = 0
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Size = New System.Drawing.Size(1000, 62)
        Me.DockPanel3.Text = "Go To Verse"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl1)
        Me.DockPanel3_Container.Controls.Add(Me.TextBox1)
        Me.DockPanel3_Container.Controls.Add(Me.Button1)
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl2)
        Me.DockPanel3_Container.Controls.Add(Me.LabelControl3)
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Verse number"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(98, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(166, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Go"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(230, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Digits only."
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(310, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(240, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Enter or Go shows the verse of this chapter."
        '
        'DockPanel5
        '
        Me.DockPanel5.Controls.Add(Me.DockPanel5_Container)
        Me.DockPanel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel5.Name = "DockPanel5"
        Me.DockPanel5.Size = New System.Drawing.Size(240, 600)
        Me.DockPanel5.Text = "Search"
        '
        'DockPanel5_Container
        '
        Me.DockPanel5_Container.Controls.Add(Me.txtSearch)
        Me.DockPanel5_Container.Controls.Add(Me.GroupBox1)
        Me.DockPanel5_Container.Controls.Add(Me.btnSearch)
        Me.DockPanel5_Container.Controls.Add(Me.LinkLabel1)
        Me.DockPanel5_Container.Name = "DockPanel5_Container"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(8, 8)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSearch.Size = New System.Drawing.Size(220, 27)
        Me.txtSearch.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(220, 95)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search in"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Quran"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 43)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Urdu"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 66)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "English"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(8, 150)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(100, 27)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(120, 157)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Show results"
        '
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.Size = New System.Drawing.Size(1000, 220)
        Me.DockPanel4.Text = "Search Results"
        Me.DockPanel4.Visible = False
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Controls.Add(Me.Label1)
        Me.DockPanel4_Container.Controls.Add(Me.rows)
        Me.DockPanel4_Container.Controls.Add(Me.lblsrch)
        Me.DockPanel4_Container.Controls.Add(Me.TextBox2)
        Me.DockPanel4_Container.Controls.Add(Me.testbox)
        Me.DockPanel4_Container.Controls.Add(Me.dgQuran)
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Row"
        '
        'rows
        '
        Me.rows.Location = New System.Drawing.Point(45, 6)
        Me.rows.Name = "rows"
        Me.rows.ReadOnly = True
        Me.rows.Size = New System.Drawing.Size(50, 20)
        Me.rows.TabIndex = 1
        '
        'lblsrch
        '
        Me.lblsrch.Location = New System.Drawing.Point(105, 6)
        Me.lblsrch.Name = "lblsrch"
        Me.lblsrch.ReadOnly = True
        Me.lblsrch.Size = New System.Drawing.Size(200, 20)
        Me.lblsrch.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(315, 6)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(50, 20)
        Me.TextBox2.TabIndex = 3
        '
        'testbox
        '
        Me.testbox.Location = New System.Drawing.Point(375, 6)
        Me.testbox.Name = "testbox"
        Me.testbox.Size = New System.Drawing.Size(50, 20)
        Me.testbox.TabIndex = 4
        Me.testbox.Visible = False
        '
        'dgQuran
        '
        Me.dgQuran.AllowUserToAddRows = False
        Me.dgQuran.AllowUserToDeleteRows = False
        Me.dgQuran.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgQuran.AutoGenerateColumns = False
        Me.dgQuran.BackgroundColor = System.Drawing.Color.Honeydew
        Me.dgQuran.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SurahIDDataGridViewTextBoxColumn, Me.SurahNameDataGridViewTextBoxColumn, Me.VerseIDDataGridViewTextBoxColumn, Me.VerseDataGridViewTextBoxColumn})
        Me.dgQuran.Location = New System.Drawing.Point(0, 32)
        Me.dgQuran.MultiSelect = False
        Me.dgQuran.Name = "dgQuran"
        Me.dgQuran.ReadOnly = True
        Me.dgQuran.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.dgQuran.RowHeadersVisible = False
        Me.dgQuran.RowTemplate.Height = 30
        Me.dgQuran.Size = New System.Drawing.Size(998, 166)
        Me.dgQuran.TabIndex = 5
        '
        'SurahIDDataGridViewTextBoxColumn
        '
        Me.SurahIDDataGridViewTextBoxColumn.DataPropertyName = "surahID"
        Me.SurahIDDataGridViewTextBoxColumn.HeaderText = "surahID"
        Me.SurahIDDataGridViewTextBoxColumn.Name = "SurahIDDataGridViewTextBoxColumn"
        Me.SurahIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.SurahIDDataGridViewTextBoxColumn.Visible = False
        '
        'SurahNameDataGridViewTextBoxColumn
        '
        Me.SurahNameDataGridViewTextBoxColumn.DataPropertyName = "surahName"
        Me.SurahNameDataGridViewTextBoxColumn.HeaderText = "سورۃ"
        Me.SurahNameDataGridViewTextBoxColumn.Name = "SurahNameDataGridViewTextBoxColumn"
        Me.SurahNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VerseIDDataGridViewTextBoxColumn
        '
        Me.VerseIDDataGridViewTextBoxColumn.DataPropertyName = "verseID"
        Me.VerseIDDataGridViewTextBoxColumn.HeaderText = "آیت نمبر"
        Me.VerseIDDataGridViewTextBoxColumn.Name = "VerseIDDataGridViewTextBoxColumn"
        Me.VerseIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VerseDataGridViewTextBoxColumn
        '
        Me.VerseDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VerseDataGridViewTextBoxColumn.DataPropertyName = "Verse"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Muhammadi Bold Font", 12.0!)
        Me.VerseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.VerseDataGridViewTextBoxColumn.HeaderText = "آیت"
        Me.VerseDataGridViewTextBoxColumn.Name = "VerseDataGridViewTextBoxColumn"
        Me.VerseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DockPanel6
        '
        Me.DockPanel6.Controls.Add(Me.DockPanel6_Container)
        Me.DockPanel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel6.Name = "DockPanel6"
        Me.DockPanel6.Size = New System.Drawing.Size(200, 600)
        Me.DockPanel6.Text = "Bookmarks"
        Me.DockPanel6.Visible = False
        '
        'DockPanel6_Container
        '
        Me.DockPanel6_Container.Controls.Add(Me.bmrkList)
        Me.DockPanel6_Container.Name = "DockPanel6_Container"
        '
        'bmrkList
        '
        Me.bmrkList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bmrkList.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmrkList.FormattingEnabled = True
        Me.bmrkList.Name = "bmrkList"
        Me.bmrkList.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.bmrkList.TabIndex = 0
        '
        'Quran_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 740)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.DockPanel5)
        Me.Controls.Add(Me.DockPanel6)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "Quran_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Al-Quran Project"
        Me.ClientPanel.ResumeLayout(False)
        Me.En.ResumeLayout(False)
        Me.Ur.ResumeLayout(False)
        Me.Ar.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel3.ResumeLayout(False)
        Me.DockPanel3_Container.ResumeLayout(False)
        Me.DockPanel3_Container.PerformLayout()
        Me.DockPanel5.ResumeLayout(False)
        Me.DockPanel5_Container.ResumeLayout(False)
        Me.DockPanel5_Container.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.DockPanel4.ResumeLayout(False)
        Me.DockPanel4_Container.ResumeLayout(False)
        Me.DockPanel4_Container.PerformLayout()
        CType(Me.dgQuran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel6.ResumeLayout(False)
        Me.DockPanel6_Container.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents lblEVerse As System.Windows.Forms.RichTextBox
    Friend WithEvents lblVerse As System.Windows.Forms.RichTextBox
    Friend WithEvents lblAyat As System.Windows.Forms.TextBox
    Friend WithEvents txtVerseID As System.Windows.Forms.TextBox
    Friend WithEvents cmbSurah As System.Windows.Forms.ComboBox
    Friend WithEvents lblSurah1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents QuranBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Next_ As System.Windows.Forms.Button
    Friend WithEvents Previous As System.Windows.Forms.Button
    Friend WithEvents lblAVerse As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Ar As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dgQuran As System.Windows.Forms.DataGridView
    Friend WithEvents DockPanel5 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents testbox As System.Windows.Forms.TextBox
    Friend WithEvents Ur As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents En As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SurahIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurahNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VerseIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VerseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rows As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstSurah As System.Windows.Forms.ListBox
    Friend WithEvents lblsrch As System.Windows.Forms.TextBox
    Friend WithEvents DockPanel6 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel6_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents bmrkList As System.Windows.Forms.ListBox
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
End Class
