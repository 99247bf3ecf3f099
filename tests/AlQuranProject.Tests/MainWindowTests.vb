''' <summary>The jobs of the main window, Quran_Main, and the rules they rest on.</summary>
Public Class MainWindowTests

    ''' <summary>
    ''' A verse counts as shown only when five things agree: the combo index, the verse box and all
    ''' three labels, each checked against its lookup. The combo index equals the chapter number
    ''' because index 0 is a header entry.
    ''' </summary>
    Private Shared Sub AssertVerse(ByVal form As Quran_Main, ByVal chapter As Integer, ByVal verse As Integer)
        Assert.Equal(chapter, form.cmbSurah.SelectedIndex)
        Assert.Equal(verse.ToString(), form.txtVerseID.Text)
        Assert.Equal(getAAyat(chapter, verse), form.lblAVerse.Text)
        Assert.Equal(getAyat(chapter, verse), form.lblVerse.Text)
        Assert.Equal(getEAyat(chapter, verse), form.lblEVerse.Text)
    End Sub

    <Fact>
    Public Sub Start_ShowsBothListsAndTheFirstVerse()
        Prepare()
        ' The application object is built here instead of through Main(), so the form comes from
        ' the real start path. OnCreateMainForm and MainForm are not public on
        ' WindowsFormsApplicationBase, hence the reflection with NonPublic flags.
        Dim app As New Al_Quran_Project.My.MyApplication()
        Dim base = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        base.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form = CType(base.GetProperty("MainForm", flags).GetValue(app), Quran_Main)
        form.Show()
        ' Being the same object proves the start creates the My.Forms default instance, which
        ' every other test reaches through Main().
        Assert.Same(Main(), form)
        ' 115 entries are 114 chapters plus the header at index 0, so entry 114 is the last
        ' chapter.
        Assert.Equal(115, form.cmbSurah.Items.Count)
        Assert.Equal(115, form.lstSurah.Items.Count)
        Assert.Equal("114 - الناس", form.lstSurah.Items(114))
        Assert.Equal("بِسْمِ اللّٰهِ الرَّحْمٰنِ الرَّحِيْمِ     Ǻ۝", form.lblAVerse.Text)
        Assert.Equal("اللہ کے نام سے جو رحمان و رحیم ہے۔ (1)", form.lblVerse.Text)
        Assert.Equal("In the name of Allah, the Merciful, the Compassionate", form.lblEVerse.Text)
        Assert.Equal("الفاتحة", form.lblSurah1.Text)
        ' After the start, chapter 1 verse 1 is shown, with the chapter's name and its verse count
        ' of 7.
        Assert.Equal("7", form.lblAyat.Text)
    End Sub

    <Fact>
    Public Sub ChoosingAChapterInTheComboShowsItsFirstVerse_AndTheHeaderClearsTheVerseBox()
        ' Starting at verse 3 rather than 1 shows that a new chapter picked in the combo resets
        ' the verse to 1.
        Dim form = MainAt(1, 3)
        form.cmbSurah.SelectedIndex = 112
        Assert.Equal("الإخلاص", form.lblSurah1.Text)
        Assert.Equal("4", form.lblAyat.Text)
        AssertVerse(form, 112, 1)
        ' The header entry has no verses, so choosing it empties the verse box.
        form.cmbSurah.SelectedIndex = 0
        Assert.Equal("", form.txtVerseID.Text)
    End Sub

    <Fact>
    Public Sub ChoosingAChapterInTheListMovesTheComboAndShowsVerseOne()
        Dim form = MainAt(1, 4)
        ' A choice in the list moves the combo too, and the verse drops from 4 back to 1.
        form.lstSurah.SelectedIndex = 113
        Assert.Equal("الفلق", form.lblSurah1.Text)
        AssertVerse(form, 113, 1)
    End Sub

    <Fact>
    Public Sub TypingAVerseNumberShowsIt_AnEmptyOrNonNumericBoxLeavesTheLabels()
        Dim form = MainAt(1, 3)
        AssertVerse(form, 1, 3)
        ' Neither an empty box nor a non-number shows anything. The English label keeps the text
        ' of 1:3 that AssertVerse checked above.
        form.txtVerseID.Text = ""
        form.txtVerseID.Text = "x"
        Assert.Equal("the Merciful, the Compassionate", form.lblEVerse.Text)
    End Sub

    <Fact>
    Public Sub GoToVerse_ButtonAndEnterShowTheVerseAndClearTheBox()
        Dim form = MainAt(1, 1)
        ' TextBox1 is the go-to box: both the button and Enter show that verse in the current
        ' chapter and then empty the box.
        form.TextBox1.Text = "6"
        Click(form.Button1)
        AssertVerse(form, 1, 6)
        Assert.Equal("", form.TextBox1.Text)
        form.TextBox1.Text = "2"
        Key(form.TextBox1, Keys.Enter)
        AssertVerse(form, 1, 2)
        Assert.Equal("", form.TextBox1.Text)
        ' A number typed and not yet sent does not take over the verse that Next shows.
        form.TextBox1.Text = "5"
        Click(form.Next_)
        ' Clearing the box keeps the leftover number from reaching later tests, which share this
        ' one form.
        form.TextBox1.Clear()
        AssertVerse(form, 1, 3)
    End Sub

    <Fact>
    Public Sub GoToVerse_LettersAreSwallowedAndDigitsPass()
        Dim form = Main()
        Dim letter As New KeyPressEventArgs("a"c)
        Dim digit As New KeyPressEventArgs("7"c)
        ' A handled KeyPress never reaches the text, so a letter is dropped and a digit gets
        ' through.
        Fire(form.TextBox1, "OnKeyPress", letter)
        Fire(form.TextBox1, "OnKeyPress", digit)
        Assert.True(letter.Handled)
        Assert.False(digit.Handled)
    End Sub

    <Fact>
    Public Sub NextAndPrevious_StepVersesAndCrossChapters()
        Dim form = MainAt(1, 6)
        ' Chapter 1 has 7 verses. From 1:6, Next goes to 1:7, then crosses to 2:1, and the list
        ' follows.
        Click(form.Next_)
        AssertVerse(form, 1, 7)
        Click(form.Next_)
        AssertVerse(form, 2, 1)
        Assert.Equal(2, form.lstSurah.SelectedIndex)
        ' Previous from a chapter's first verse goes to the last verse of the chapter before, 1:7,
        ' and the count label shows 7.
        Click(form.Previous)
        AssertVerse(form, 1, 7)
        Assert.Equal("7", form.lblAyat.Text)
    End Sub

    <Fact>
    Public Sub NextAndPrevious_StopAtTheEndsOfTheBook()
        ' Chapter 114 has 6 verses, so 114:6 is the last verse of the book and Next leaves it in
        ' place.
        Dim form = MainAt(114, 6)
        Click(form.Next_)
        AssertVerse(form, 114, 6)
        form = MainAt(1, 1)
        Click(form.Previous)
        AssertVerse(form, 1, 1)
        Assert.Equal(1, form.lstSurah.SelectedIndex)
        ' An emptied verse box, or the header entry that empties it, is no verse to step from.
        form.txtVerseID.Text = ""
        Click(form.Next_)
        form.cmbSurah.SelectedIndex = 0
        ' The verse box stays empty and the English label still holds 1:1, so neither button
        ' stepped.
        Click(form.Previous)
        Assert.Equal("", form.txtVerseID.Text)
        Assert.Equal(getEAyat(1, 1), form.lblEVerse.Text)
    End Sub

    <Fact>
    Public Sub Keys_LeftRightStepVerses_UpDownMoveTheChapter()
        Dim form = MainAt(1, 7)
        ' Key raises OnKeyDown, so the arrows work from the labels and from the verse box alike.
        ' Right crosses from 1:7 to 2:1, just as Next does.
        Key(form.lblVerse, Keys.Right)
        AssertVerse(form, 2, 1)
        Key(form.lblAVerse, Keys.Left)
        AssertVerse(form, 1, 7)
        Key(form.txtVerseID, Keys.Down)
        AssertVerse(form, 2, 1)
        Assert.Equal(2, form.lstSurah.SelectedIndex)
        ' Up moves one chapter and shows its verse 1, unlike Left, which lands on the chapter's
        ' last verse.
        Key(form.lblEVerse, Keys.Up)
        AssertVerse(form, 1, 1)
        form.txtVerseID.Text = ""
        Key(form.lblVerse, Keys.Right)
        Key(form.lblVerse, Keys.Left)
        Assert.Equal("", form.txtVerseID.Text)
        Assert.Equal(getEAyat(1, 1), form.lblEVerse.Text)
    End Sub

    <Fact>
    Public Sub AChapterChosenInTheComboMovesTheList_SoPreviousUpAndNextCrossFromIt()
        Dim form = MainAt(1, 1)
        ' Setting the combo also moves the list, so Previous steps back from 2:1 to 1:7.
        form.cmbSurah.SelectedIndex = 2
        Assert.Equal(2, form.lstSurah.SelectedIndex)
        Click(form.Previous)
        AssertVerse(form, 1, 7)
        form.cmbSurah.SelectedIndex = 114
        ' Up counts from chapter 114 as just set in the combo: it goes to 113:1.
        Key(form.txtVerseID, Keys.Up)
        AssertVerse(form, 113, 1)
        form.cmbSurah.SelectedIndex = 112
        ' Chapter 112 has 4 verses, so Next from 112:4 crosses to 113:1, and the list follows.
        form.txtVerseID.Text = "4"
        Click(form.Next_)
        AssertVerse(form, 113, 1)
        Assert.Equal(113, form.lstSurah.SelectedIndex)
    End Sub

    <Fact>
    Public Sub Search_InEachLanguageFillsTheResults()
        Dim form = Main()
        ' The results panel is hidden first, so the Visible check proves that a search opens it
        ' again.
        form.DockPanel4.Hide()
        form.RadioButton1.Checked = True
        form.txtSearch.Text = "اللہ"
        Click(form.btnSearch)
        Assert.True(form.DockPanel4.Visible)
        ' An Arabic search rewrites the term before it runs. testbox holds the rewritten form,
        ' which differs from what was typed.
        Assert.Equal("الله", form.testbox.Text)
        Assert.Equal(3, form.dgQuran.RowCount)
        ' The label puts two spaces between the count and the word.
        Assert.Equal("3  results found!", form.lblsrch.Text)
        ' Mono draws no cell text taller than its row.
        Dim verse = TextRenderer.MeasureText(form.dgQuran.Item(3, 0).Value, form.dgQuran.Columns(3).DefaultCellStyle.Font)
        Assert.True(form.dgQuran.Rows(0).Height >= verse.Height)
        form.RadioButton2.Checked = True
        form.txtSearch.Text = "رب"
        ' Enter in the search box runs the search just as the button does. RadioButton2 searches
        ' the third language, Urdu.
        Key(form.txtSearch, Keys.Enter)
        Assert.Equal(4, form.dgQuran.RowCount)
        form.RadioButton3.Checked = True
        form.txtSearch.Text = "Lord"
        Click(form.btnSearch)
        Assert.Equal(3, form.dgQuran.RowCount)
        ' With no match the grid has zero rows, and the label still shows the count.
        form.txtSearch.Text = "nowhere"
        Key(form.txtSearch, Keys.Enter)
        Assert.Equal("0  results found!", form.lblsrch.Text)
    End Sub

    <Fact>
    Public Sub Search_ArabicRewritesUrduKeyboardLetters()
        Dim form = Main()
        form.RadioButton1.Checked = True
        ' A term typed with Urdu-keyboard letters is rewritten into Arabic letters, so it still
        ' finds its verse.
        form.txtSearch.Text = "یکن"
        Click(form.btnSearch)
        Assert.Equal("يكن", form.testbox.Text)
        Assert.Equal(1, form.dgQuran.RowCount)
        ' Column 0 holds the chapter number and column 2 the verse number of each hit: here 112
        ' and 4.
        Assert.Equal("112", form.dgQuran.Item(0, 0).Value)
        Assert.Equal("4", form.dgQuran.Item(2, 0).Value)
    End Sub

    <Fact>
    Public Sub OpeningAResultShowsItsVerseAndHighlightsTheMatch()
        Dim form = MainAt(1, 1)
        form.RadioButton3.Checked = True
        form.txtSearch.Text = "refuge"
        Click(form.btnSearch)
        ' Clicking the verse cell of the first result opens 113:1 and moves the list along with
        ' it.
        Fire(form.dgQuran, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
        AssertVerse(form, 113, 1)
        Assert.Equal(113, form.lstSurah.SelectedIndex)
        Assert.Equal("1", form.rows.Text)
        ' Selecting the six characters of "refuge" reads back a light green background, so the
        ' opened verse marks each match.
        form.lblEVerse.Select(form.lblEVerse.Text.IndexOf("refuge"), 6)
        Assert.Equal(Color.LightGreen, form.lblEVerse.SelectionBackColor)
    End Sub

    <Fact>
    Public Sub Bookmarks_ListTheTableAndShowTheChosenOne()
        Dim form = MainAt(1, 1)
        form.DockPanel6.Hide()
        ' BarButtonItem25 opens the bookmark panel. The list holds a header, then one entry for
        ' each bookmark row.
        Click(form.BarButtonItem25)
        Assert.True(form.DockPanel6.Visible)
        Assert.Equal(New Object() {"بک مارک", "الفاتحہ", "البقرۃ", "الناس"}, form.bmrkList.Items.Cast(Of Object)().ToArray())
        ' Entry 2 is the bookmark for 2:3. Choosing the header afterwards leaves that verse in
        ' place.
        form.bmrkList.SelectedIndex = 2
        AssertVerse(form, 2, 3)
        form.bmrkList.SelectedIndex = 0
        AssertVerse(form, 2, 3)
    End Sub

    ''' <summary>
    ''' The ribbon's Copy and Cut take the Arabic, English and Urdu labels in turn; under Mono a copy
    ''' with nothing selected empties the clipboard, so the Urdu label, taken last, holds the selection.
    ''' </summary>
    <Fact>
    Public Sub CopyCutAndPaste_FromTheRibbonAndTheContextMenus()
        Dim form = MainAt(112, 1)
        form.lblVerse.SelectAll()
        ' The Urdu label's text is all selected, so BarButtonItem1 copies it and BarButtonItem3
        ' pastes it into the search box.
        Click(form.BarButtonItem1)
        form.txtSearch.Clear()
        Click(form.BarButtonItem3)
        Assert.Equal(form.lblVerse.Text, form.txtSearch.Text)
        ' Cut with the whole text selected empties the Urdu label.
        Click(form.BarButtonItem2)
        Assert.Equal("", form.lblVerse.Text)
        form.txtSearch.Clear()
        ' Run in order, these three context-menu items leave the English text of 112:1 in the
        ' search box.
        form.ToolStripMenuItem4.PerformClick()
        form.ToolStripMenuItem5.PerformClick()
        form.ToolStripMenuItem6.PerformClick()
        Assert.Equal("Say: He is Allah, the One", form.txtSearch.Text)
        form.txtSearch.Clear()
        ' The other context menu does the same with the Arabic label: select all, copy, paste.
        form.SelectAllToolStripMenuItem.PerformClick()
        form.CopyToolStripMenuItem.PerformClick()
        form.PasteToolStripMenuItem.PerformClick()
        Assert.Equal(form.lblAVerse.Text, form.txtSearch.Text)
        ' Restore Default refills the cut label and puts the shared form back at 1:1 for the tests
        ' that follow.
        Click(form.BarButtonItem8)
    End Sub

    <Fact>
    Public Sub Zoom_GrowsAndShrinksTheThreeLabels()
        Dim form = Main()
        form.lblVerse.Font = New Font(form.lblVerse.Font.Name, 18)
        form.lblAVerse.Font = New Font(form.lblAVerse.Font.Name, 21)
        form.lblEVerse.Font = New Font(form.lblEVerse.Font.Name, 18)
        ' Zoom In adds 1 point to each label: 18, 21, 18 become 19, 22, 19. Zoom Out twice takes
        ' them to 17, 20, 17.
        Click(form.BarButtonItem5)
        Assert.Equal(New Single() {19, 22, 19}, {form.lblVerse.Font.Size, form.lblAVerse.Font.Size, form.lblEVerse.Font.Size})
        Click(form.BarButtonItem6)
        Click(form.BarButtonItem6)
        Assert.Equal(New Single() {17, 20, 17}, {form.lblVerse.Font.Size, form.lblAVerse.Font.Size, form.lblEVerse.Font.Size})
    End Sub

    <Fact>
    Public Sub Zoom_StopsAtItsLimits()
        Dim form = Main()
        form.lblVerse.Font = New Font(form.lblVerse.Font.Name, 36)
        form.lblAVerse.Font = New Font(form.lblAVerse.Font.Name, 20)
        ' With the Urdu label at 36, Zoom In changes nothing. Even the Arabic label at 20 stays
        ' put, so a limit on the Urdu label stops the step for the others too. The same holds at 1
        ' for Zoom Out.
        Click(form.BarButtonItem5)
        Assert.Equal(36, form.lblVerse.Font.Size)
        Assert.Equal(20, form.lblAVerse.Font.Size)
        form.lblVerse.Font = New Font(form.lblVerse.Font.Name, 1)
        Click(form.BarButtonItem6)
        Assert.Equal(1, form.lblVerse.Font.Size)
        Assert.Equal(20, form.lblAVerse.Font.Size)
    End Sub

    <Fact>
    Public Sub DefaultFontsAndRestoreDefault()
        Dim form = MainAt(113, 2)
        form.lblAVerse.Font = New Font(form.lblAVerse.Font.Name, 30)
        form.lblVerse.ForeColor = Color.Red
        form.lblEVerse.BackColor = Color.White
        ' BarButtonItem9 resets the fonts and text colours: Arabic goes back to 21 and Urdu to
        ' black. The English background stays as set.
        Click(form.BarButtonItem9)
        Assert.Equal(21, form.lblAVerse.Font.Size)
        Assert.Equal(Color.Black, form.lblVerse.ForeColor)
        Assert.Equal(Color.White, form.lblEVerse.BackColor)
        ' Restore Default resets everything, the background and the position at 1:1 included.
        Click(form.BarButtonItem8)
        AssertVerse(form, 1, 1)
        Assert.Equal(1, form.lstSurah.SelectedIndex)
        Assert.Equal("7", form.lblAyat.Text)
        Assert.Equal(Color.Cornsilk, form.lblEVerse.BackColor)
    End Sub

    <Fact>
    Public Sub Layouts_ShowTheChosenLabels()
        Dim form = Main()
        ' BarButtonItem11 shows Arabic with Urdu, BarButtonItem12 shows Arabic with English, and
        ' BarButtonItem10 shows all three.
        Click(form.BarButtonItem11)
        Assert.Equal({True, True, False}, {form.lblAVerse.Visible, form.lblVerse.Visible, form.lblEVerse.Visible})
        Click(form.BarButtonItem12)
        Assert.Equal({True, False, True}, {form.lblAVerse.Visible, form.lblVerse.Visible, form.lblEVerse.Visible})
        Click(form.BarButtonItem10)
        Assert.Equal({True, True, True}, {form.lblAVerse.Visible, form.lblVerse.Visible, form.lblEVerse.Visible})
    End Sub

    <Fact>
    Public Sub PanelButtons_ShowTheirClosedPanels()
        Dim form = Main()
        Dim pairs = New Control()() {
            New Control() {form.BarButtonItem23, form.DockPanel1}, New Control() {form.BarButtonItem22, form.DockPanel2},
            New Control() {form.BarButtonItem7, form.DockPanel3}, New Control() {form.BarButtonItem21, form.DockPanel4},
            New Control() {form.BarButtonItem24, form.DockPanel5}}
        For Each pair In pairs
            pair(1).Hide()
            Click(pair(0))
            ' If an assert fails, the panel's name tells which pair broke.
            Assert.True(pair(1).Visible, pair(1).Name)
        Next
        form.DockPanel4.Hide()
        ' The first link of LinkLabel1 reopens the results panel too.
        Fire(form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0)))
        Assert.True(form.DockPanel4.Visible)
    End Sub

    ''' <summary>
    ''' Tested up to the hand-over: this Mono fails inside Process.Start before it runs xdg-open.
    ''' </summary>
    <Fact>
    Public Sub WebsiteAndContact_HandTheAddressToTheSystemOpener()
        Dim form = Main()
        For Each item In {form.BarButtonItem14, form.BarButtonItem13}
            ' Click invokes through reflection, which wraps the handler's exception, hence
            ' InnerException. The stack trace shows the item's own handler reached
            ' Process.Start(String).
            Dim thrown = Assert.ThrowsAny(Of Exception)(Sub() Click(item)).InnerException
            Assert.Contains("System.Diagnostics.Process.Start (System.String fileName)", thrown.StackTrace)
            Assert.Contains("Quran_Main." & item.Name & "_ItemClick", thrown.StackTrace)
        Next
    End Sub

    <Fact>
    Public Sub About_OpensTheAboutWindow()
        Dim form = Main()
        Click(form.BarButtonItem15)
        ' The About window is the My.Forms default instance. Closing it lets the next access build
        ' a fresh one.
        Dim about = Al_Quran_Project.My.MyProject.Forms.About
        Assert.True(about.Visible)
        about.Close()
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheMainWindow()
        Dim form = Main()
        ' Exit hides the main window.
        Click(form.BarButtonItem17)
        Assert.False(form.Visible)
        ' Application.Exit leaves a quit message that would end the next message loop on this thread.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Settings_SavedOnCloseComeBackOnTheNextStart()
        Dim form = MainAt(113, 4)
        form.lblEVerse.Font = New Font(form.lblEVerse.Font.Name, 20)
        form.lblAVerse.ForeColor = Color.DarkGreen
        ' Closing the window saves the position, fonts and colours. Main() then builds a new
        ' default instance, which reads them back on load.
        form.Close()
        Assert.Equal("4", Al_Quran_Project.My.MySettings.Default.txtVerseID)
        form = Main()
        AssertVerse(form, 113, 4)
        Assert.Equal(113, form.lstSurah.SelectedIndex)
        Assert.Equal(20, form.lblEVerse.Font.Size)
        ' The colours are compared as ARGB because a colour read back from settings need not equal
        ' the named Color.DarkGreen under Color's equality.
        Assert.Equal(Color.DarkGreen.ToArgb(), form.lblAVerse.ForeColor.ToArgb())
        ' Restoring defaults before closing leaves default settings saved for later starts.
        Click(form.BarButtonItem8)
        form.Close()
    End Sub

    <Fact>
    Public Sub SearchLanguageButtons_SetTheSearchAndEnglishFonts()
        Dim form = Main()
        ' RadioButton1 comes first so that RadioButton2 really changes state, which is what sets
        ' the search font to 12.
        form.RadioButton1.Checked = True
        form.txtSearch.Font = New Font(form.txtSearch.Font.Name, 9)
        form.RadioButton2.Checked = True
        Assert.Equal(12, form.txtSearch.Font.Size)
        form.lblEVerse.Font = New Font(form.lblEVerse.Font.Name, 9)
        ' RadioButton3 sets the English label's font to 16.
        form.RadioButton3.Checked = True
        Assert.Equal(16, form.lblEVerse.Font.Size)
    End Sub
End Class
