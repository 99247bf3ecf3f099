''' <summary>The font windows, Daily_Quran, Search and the QuranCore calls.</summary>
Public Class OtherWindowsTests

    <Fact>
    Public Sub FontDialog_ShowsTheLabelsFonts_DefaultAndApplyKeep_CancelRestoresTheSaved()
        Dim form = MainAt(1, 1)
        ' Restoring defaults first makes the saved font settings the defaults that Cancel returns
        ' to.
        Click(form.BarButtonItem8)
        Click(form.BarButtonItem4)
        Dim dialog = Al_Quran_Project.My.MyProject.Forms.New_Fonts
        Assert.True(dialog.Visible)
        ' TextBox3 describes the English label's font, starting with its name. Apply (Button4)
        ' stays disabled until something changes.
        Assert.StartsWith(form.lblEVerse.Font.Name & vbCrLf & " , Bold: False", dialog.TextBox3.Text)
        Assert.False(dialog.Button4.Enabled)
        ' Button5 sets the Arabic label to 28 and enables Apply.
        Click(dialog.Button5)
        Assert.Equal(28, form.lblAVerse.Font.Size)
        Assert.True(dialog.Button4.Enabled)
        ' Cancel (Button6) closes the dialog and puts the saved Arabic size back.
        Click(dialog.Button6)
        Assert.False(dialog.Visible)
        Assert.Equal(Al_Quran_Project.My.MySettings.Default.lblAVerse_font.Size, form.lblAVerse.Font.Size)
        Click(form.BarButtonItem4)
        dialog = Al_Quran_Project.My.MyProject.Forms.New_Fonts
        ' Reopened, the dialog sets 28 again, and Apply keeps it when the dialog closes.
        Click(dialog.Button5)
        Click(dialog.Button4)
        Assert.False(dialog.Visible)
        Assert.Equal(28, form.lblAVerse.Font.Size)
        Click(form.BarButtonItem8)
    End Sub

    <Fact>
    Public Sub FontsWindow_RunsInItsOwnMessageLoopWithItsOwnDefaults()
        Dim form = MainAt(1, 1)
        Dim summary As String = Nothing
        ' Zaltemex blocks in its own message loop, so the window is driven from Application.Idle.
        ' The summary check makes the handler act only once.
        Dim onIdle As EventHandler =
            Sub(sender, e)
                Dim window = Application.OpenForms.OfType(Of Fonts)().FirstOrDefault()
                If summary IsNot Nothing OrElse window Is Nothing OrElse Not window.Visible Then Exit Sub
                summary = window.TextBox1.Text
                Click(window.Button5)
                Click(window.Button4)
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            Fonts.Zaltemex()
        Finally
            ' The handler comes off in Finally, so later message loops never fire it.
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.StartsWith(form.lblAVerse.Font.Name, summary)
        ' The Fonts window's default button leaves the Arabic label at 18, not the 21 used
        ' elsewhere.
        Assert.Equal(18, form.lblAVerse.Font.Size)
        Click(form.BarButtonItem8)
    End Sub

    <Fact>
    Public Sub DailyQuran_FromItsButton_ShowsTheChosenChapterAndVerse()
        Click(Main().BarButtonItem18)
        Using daily = Al_Quran_Project.My.MyProject.Forms.Daily_Quran
            Assert.True(daily.Visible)
            Assert.Equal(115, daily.cmbSurah.Items.Count)
            ' Chapter 112 reports 4 verses and shows verse 1. Typing 3 shows verse 3.
            daily.cmbSurah.SelectedIndex = 112
            Assert.Equal("4", daily.lblAyat.Text)
            Assert.Equal(getAAyat(112, 1), daily.lblAVerse.Text)
            Assert.Equal(getAyat(112, 1), daily.lblVerse.Text)
            daily.txtVerseID.Text = "3"
            Assert.Equal(getAAyat(112, 3), daily.lblAVerse.Text)
            Assert.Equal(getAyat(112, 3), daily.lblVerse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SearchWindow_FromItsButton_FindsInEachLanguage_AndOpensAResultInTheMainWindow()
        Dim form = MainAt(113, 1)
        Click(form.BarButtonItem16)
        Using search = Al_Quran_Project.My.MyProject.Forms.Search
            Assert.True(search.Visible)
            search.RadioButton1.Checked = True
            search.txtSearch.Text = "الله"
            Click(search.btnSearch)
            Assert.Equal(3, search.dgQuran.RowCount)
            search.RadioButton2.Checked = True
            search.txtSearch.Text = "رب"
            Click(search.btnSearch)
            Assert.Equal(4, search.dgQuran.RowCount)
            search.RadioButton3.Checked = True
            search.txtSearch.Text = "Lord"
            Click(search.btnSearch)
            Assert.Equal(3, search.dgQuran.RowCount)
            ' Clicking row 0 of the "Lord" results opens 1:2 in the main window, even though that
            ' window stood at chapter 113.
            Fire(search.dgQuran, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
        End Using
        Assert.Equal(1, form.cmbSurah.SelectedIndex)
        Assert.Equal("2", form.txtVerseID.Text)
        Assert.Equal("All praise belongs to Allah, Lord of all the worlds", form.lblEVerse.Text)
    End Sub

    <Fact>
    Public Sub QuranCore_ListsChaptersAndBookmarks_AndLooksUpVerses()
        Prepare()
        ' Each surahList row holds a number, a name and a verse count. Each bmarklist row holds a
        ' display name, a chapter entry and a verse.
        getSurahList()
        Assert.Equal({"114", "الناس", "6"}, {surahList(114, 0), surahList(114, 1), surahList(114, 2)})
        getBookmarksList()
        Assert.Equal({"البقرۃ", "2 - البقرة", "3"}, {bmarklist(2, 0), bmarklist(2, 1), bmarklist(2, 2)})
        Assert.Equal("الم", getAAyat(2, 1))
        Assert.Equal("الف لام میم۔ (1)", getAyat(2, 1))
        Assert.Equal("Alif Lam Mim", getEAyat(2, 1))
        ' A verse the data does not hold, in any of the three languages, comes back as an empty
        ' string.
        Assert.Equal({"", "", ""}, {getAyat(1, 8), getAAyat(115, 1), getEAyat(2, 6)})
    End Sub
End Class
