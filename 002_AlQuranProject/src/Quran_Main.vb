' Main ribbon window of a verse reader. The user picks a chapter in cmbSurah or lstSurah, and the
' two follow each other. The number in txtVerseID then drives getAyat, which fills the three
' rich-text verse boxes from lookups in the imported core module. The shared arrays surahList and
' bmarklist come from that module, and each list item's index equals the row and chapter number
' used for lookups. Any chapter change resets the verse to 1, so every path that jumps to a verse
' sets the chapter first and the verse second. Search results are bound to dgQuran, and clicking a
' result navigates to that verse and highlights the matches. Layout, fonts and the current
' position are saved to My.Settings on closing and restored on load.
Imports QuranCore.QuranCore
Imports System.Data.SQLite
Partial Public Class Quran_Main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub Quran_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Test.Close()
        ' onStart fills the chapter lists and selects chapter 1 before the saved values are
        ' applied, so the saved texts below overwrite what that first selection loaded.
        onStart()

        lblAVerse.Text = My.Settings.lblAVerse
        lblAVerse.Font = My.Settings.lblAVerse_font
        lblAVerse.ForeColor = My.Settings.lblAVerse_color


        lblEVerse.Text = My.Settings.lblEVerse
        lblEVerse.Font = My.Settings.lblEVerse_font
        lblEVerse.ForeColor = My.Settings.lblEVerse_color

        
        lblVerse.Text = My.Settings.lblVerse
        lblVerse.Font = My.Settings.lblVerse_font
        lblVerse.ForeColor = My.Settings.lblVerse_color


        lblAyat.Text = My.Settings.lblAyat


        ' Assigning text that equals a list entry selects that entry, which fires the chapter
        ' handlers and resets the verse to 1. The saved verse number is therefore assigned last.
        cmbSurah.Text = My.Settings.cmbSurah
        lstSurah.Text = My.Settings.lstSurah
        ' A changed value raises TextChanged, which calls getAyat and reloads the three verse
        ' boxes for the restored chapter and verse.
        txtVerseID.Text = My.Settings.txtVerseID


    End Sub

    Private Sub Quran_Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any failure while saving is swallowed, so the form still closes and simply keeps the
        ' earlier settings.
        Try
            My.Settings.MainFormSize = Me.Size
            My.Settings.lblVerse = lblVerse.Text
            My.Settings.lblVerse_font = lblVerse.Font
            My.Settings.lblVerse_color = lblVerse.ForeColor


            My.Settings.lblAVerse = lblAVerse.Text
            My.Settings.lblAVerse_font = lblAVerse.Font
            My.Settings.lblAVerse_color = lblAVerse.ForeColor

            My.Settings.lblEVerse = lblEVerse.Text
            My.Settings.lblEVerse_font = lblEVerse.Font
            My.Settings.lblEVerse_color = lblEVerse.ForeColor

            My.Settings.lblAyat = lblAyat.Text

            My.Settings.cmbSurah = cmbSurah.Text
            My.Settings.lstSurah = lstSurah.Text
            My.Settings.txtVerseID = txtVerseID.Text

            My.Settings.Save()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Startup order matters: surahList must be filled by getSurahList before fillSurahList reads
    ''' it, and both lists must be filled before an index can be selected.
    ''' </summary>
    Private Sub onStart()

        RadioButton1.Select()
        getSurahList()
        fillSurahList()

        ' Index 0 is a header entry, so index 1 is the first chapter. Selecting it runs
        ' cmbSurah_SelectedIndexChanged, which also sets lstSurah and loads verse 1.
        cmbSurah.SelectedIndex = 1
        lstSurah.SelectedIndex = 1
        txtVerseID.Select()
        txtVerseID.Focus()
    End Sub

    ''' <summary>
    ''' Each list gets a header at index 0 and then one entry per surahList row, so item i shows row
    ''' i. The rest of the form passes SelectedIndex straight through as the chapter number on that
    ''' basis.
    ''' </summary>
    Private Sub fillSurahList()
        cmbSurah.Items.Insert(0, "سورۃ")
        lstSurah.Items.Insert(0, "فھرست سورۃ")

        For i As Integer = 1 To 114
            ' Rows are read until the first row with an empty column 0, so a shorter table yields
            ' shorter lists. No more than 114 rows are read.
            If surahList(i, 0) = "" Then Exit For
            cmbSurah.Items.Insert(i, surahList(i, 0) & " - " & surahList(i, 1))
            lstSurah.Items.Insert(i, surahList(i, 0) & " - " & surahList(i, 1))

        Next
    End Sub

    ''' <summary>
    ''' Column 1 of the selected row goes to lblSurah1, and column 2 goes to lblAyat as the
    ''' chapter's verse count. Next, Previous and the arrow keys compare against that count. A key
    ''' other than 1 or 2 leaves both labels unchanged.
    ''' </summary>
    Private Sub getSurahInfo(ByVal key As Integer)

        'To select Surah number from List
        If (key = 1) Then
            lblSurah1.Text = surahList(cmbSurah.SelectedIndex, 1)
            lblAyat.Text = surahList(cmbSurah.SelectedIndex, 2)



            'To select Surah number from List Box
        ElseIf (key = 2) Then
            lblSurah1.Text = surahList(lstSurah.SelectedIndex, 1)

            lblAyat.Text = surahList(lstSurah.SelectedIndex, 2)

        End If

    End Sub

    ''' <summary>
    ''' A bookmark row holds chapter text in column 1 and a verse number in column 2. The chapter is
    ''' assigned first because selecting it resets the verse to 1. The bookmark's verse would be
    ''' lost if it were assigned before the chapter.
    ''' </summary>
    Private Sub getbmarkInfo()
        cmbSurah.Text = bmarklist(bmrkList.SelectedIndex, 1)
        ' lblAyat is read after cmbSurah.Text so that it uses the newly selected chapter's row.
        lblAyat.Text = surahList(cmbSurah.SelectedIndex, 2)

        txtVerseID.Text = bmarklist(bmrkList.SelectedIndex, 2)


    End Sub

    ''' <summary>
    ''' The chapter is cmbSurah.SelectedIndex and the verse is the parsed txtVerseID. An empty or
    ''' non-numeric verse box makes Convert.ToInt32 throw; the message goes to debug output and the
    ''' boxes keep their previous text.
    ''' </summary>
    Private Sub getAyat()
        Try
            lblAVerse.Text = getAAyat(cmbSurah.SelectedIndex, Convert.ToInt32(txtVerseID.Text))
            lblEVerse.Text = getEAyat(cmbSurah.SelectedIndex, Convert.ToInt32(txtVerseID.Text))
            ' The core's getAyat is fully qualified because, inside this class, the bare name
            ' resolves to this form's own getAyat method.
            lblVerse.Text = QuranCore.QuranCore.getAyat(cmbSurah.SelectedIndex, Convert.ToInt32(txtVerseID.Text))

        Catch ex As Exception
            Debug.WriteLine(ex.Message)
        End Try


    End Sub

   

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        DockPanel4.Show()
    End Sub


   

    ''' <summary>
    ''' Every change to the verse box, typed or set by code, reloads the verses. Assigning the same
    ''' text again raises no event, which is why several callers also call getAyat directly.
    ''' </summary>
    Private Sub txtVerseID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVerseID.TextChanged
        getAyat()
    End Sub


    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Clipboard.Clear()
        lblAVerse.Cut()
        lblEVerse.Cut()
        lblVerse.Cut()
        txtSearch.Cut()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        txtSearch.Paste()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Clipboard.Clear()
        lblAVerse.Copy()
        lblEVerse.Copy()
        lblVerse.Copy()


    End Sub
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        New_Fonts.Show()
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' Each box is checked against the cap by its own current size. For example, if lblVerse is
        ' 20 and lblAVerse is 36, lblVerse grows to 21 and the method stops before lblAVerse and
        ' lblEVerse.
        If lblVerse.Font.Size > 35 Then
            Exit Sub
        Else
            ' Font(name, size) builds a regular-style font in points, so any bold or italic style
            ' on the box is dropped each time.
            lblVerse.Font = New Font(lblVerse.Font.Name, lblVerse.Font.Size + 1)
            If lblAVerse.Font.Size > 35 Then
                Exit Sub
            End If

            lblAVerse.Font = New Font(lblAVerse.Font.Name, lblAVerse.Font.Size + 1)
            If lblEVerse.Font.Size > 35 Then
                Exit Sub
            End If
            lblEVerse.Font = New Font(lblEVerse.Font.Name, lblEVerse.Font.Size + 1)
            txtVerseID.Focus()
        End If
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' The floor check keeps sizes positive. A box at 2 goes to 1, and the next click stops
        ' because 1 is below 2.
        If lblVerse.Font.Size < 2 Then
            Exit Sub
        Else
            lblVerse.Font = New Font(lblVerse.Font.Name, lblVerse.Font.Size - 1)
            If lblAVerse.Font.Size < 2 Then
                Exit Sub
            End If

            lblAVerse.Font = New Font(lblAVerse.Font.Name, lblAVerse.Font.Size - 1)
            If lblEVerse.Font.Size < 2 Then
                Exit Sub
            End If

            lblEVerse.Font = New Font(lblEVerse.Font.Name, lblEVerse.Font.Size - 1)
            txtVerseID.Focus()
        End If
    End Sub

    Private Sub default_Fonts()
        lblVerse.Font = New Font("Alvi Nastaleeq", 18)
        lblVerse.ForeColor = Color.Black

        lblAVerse.Font = New Font("Muhammadi Bold Font", 21)
        lblAVerse.ForeColor = Color.Black

        lblEVerse.Font = New Font("Trebuchet MS", 18)
        lblEVerse.ForeColor = Color.Black

    End Sub

    Private Sub Restore_default()
        lblVerse.Font = New Font("Alvi Nastaleeq", 18)
        lblVerse.ForeColor = Color.Black

        lblAVerse.Font = New Font("Muhammadi Bold Font", 21)
        lblAVerse.ForeColor = Color.Black

        lblEVerse.Font = New Font("Trebuchet MS", 18)
        lblEVerse.ForeColor = Color.Black
        ' Selecting chapter 1 loads verse 1 through the chapter handler. The fixed texts below
        ' then replace what was loaded.
        cmbSurah.SelectedIndex = 1
        lstSurah.SelectedIndex = 1
        lblAVerse.Text = "بِسْمِ اللّٰهِ الرَّحْمٰنِ الرَّحِيْمِ     Ǻ۝"
        lblEVerse.Text = "In the name of Allah, the Merciful, the Compassionate"
        lblVerse.Text = "اللہ کے نام سے جو رحمان و رحیم ہے۔ (1)"
        ' Assigning "1" when the box already shows 1 raises no TextChanged, so the fixed texts
        ' stay.
        txtVerseID.Text = 1
        ' The fixed count of 7 is what Next and Previous compare against until another chapter is
        ' chosen.
        lblAyat.Text = 7
        lblEVerse.BackColor = Color.Cornsilk
        lblAVerse.BackColor = Color.Cornsilk
        lblVerse.BackColor = Color.Cornsilk


    End Sub
    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Restore_default()


    End Sub

    ''' <summary>
    ''' Shows lblAVerse and lblVerse and hides lblEVerse. Top-docked boxes take the height from
    ''' Size, and the Fill box takes the remaining space.
    ''' </summary>
    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        lblAVerse.Show()
        lblAVerse.Size = New Size(816, 292)
        lblAVerse.Dock = DockStyle.Top
        lblVerse.Show()
        lblVerse.Size = New Size(816, 292)
        lblVerse.Dock = DockStyle.Fill
        lblEVerse.Hide()
        lblEVerse.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' The comparison is textual: with lblAyat "7" and the verse box "7", the list moves to the
    ''' next chapter, whose handlers set verse 1. A verse box of "07" does not match and steps on to
    ''' 8 instead.
    ''' </summary>
    Private Sub Next__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Next_.Click
        If txtVerseID.Text = lblAyat.Text Then
            ' 114 is the last chapter index, so Next stops there instead of running past the list.
            If lstSurah.SelectedIndex = 114 Then Exit Sub
            lstSurah.SelectedIndex += 1
        Else
            If Not Integer.TryParse(txtVerseID.Text, Nothing) Then Exit Sub
            ' With Option Strict off, the integer sum is stored back into Text as a string, which
            ' fires TextChanged and reloads the verses.
            txtVerseID.Text = Convert.ToInt32(txtVerseID.Text) + 1
            txtVerseID.Focus()
           
        End If

    End Sub

    Private Sub Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Previous.Click
       

        ' Comparing the text to the number 1 converts the text, so an empty or non-numeric verse
        ' box, which would throw there, leaves the verse as it is.
        If Not Integer.TryParse(txtVerseID.Text, Nothing) Then Exit Sub
        If txtVerseID.Text = 1 Then
            If lstSurah.SelectedIndex = 1 Then Exit Sub
            ' Moving the list also moves cmbSurah and refreshes lblAyat for the earlier chapter.
            ' The verse is read from lblAyat afterwards, so it lands on that chapter's last verse.
            lstSurah.SelectedIndex -= 1
            txtVerseID.Text = Convert.ToInt32(lblAyat.Text)

        Else
            txtVerseID.Text = Convert.ToInt32(txtVerseID.Text) - 1
            txtVerseID.Focus()
           
        End If

    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick

        ' Process.Start with a web address opens it in the system's default browser.
        Process.Start("http://www.versereader.example/Contact.asp")

    End Sub

    ''' <summary>
    ''' Shows lblAVerse and lblEVerse and hides lblVerse. This is the counterpart of
    ''' BarButtonItem11's layout.
    ''' </summary>
    Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        lblAVerse.Show()
        lblAVerse.Size = New Size(816, 292)
        lblAVerse.Dock = DockStyle.Top

        lblVerse.Hide()
        lblVerse.Dock = DockStyle.Top

        lblEVerse.Show()
        lblEVerse.Size = New Size(816, 292)
        lblEVerse.Dock = DockStyle.Fill

    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Process.Start("http://www.versereader.example/")


    End Sub

    Private Sub cmbSurah_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSurah.SelectedIndexChanged
        ' Assigning lstSurah makes its handler assign cmbSurah back. That index is unchanged, so
        ' no further event fires and the two handlers stop after one round.
        lstSurah.SelectedIndex = cmbSurah.SelectedIndex

        ' The header entry has no chapter row. Clearing the verse box makes getAyat fail to parse
        ' it, and the verse boxes keep their old text.
        If cmbSurah.SelectedIndex = 0 Then
            txtVerseID.Text = ""
            Exit Sub
        End If
        getSurahInfo(1)
        txtVerseID.Text = "1"
        If txtVerseID.Text = "" Then
            txtVerseID.Text = "1"
            txtVerseID.Focus()
        End If
        ' getAyat is called directly because the verse box may already have shown "1", in which
        ' case the assignment above raised no TextChanged.
        getAyat()
        txtVerseID.Focus()


    End Sub

    ''' <summary>
    ''' cmbSurah follows the list, so the verse box and getAyat see the same chapter.
    ''' </summary>
    Private Sub lstSurah_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSurah.SelectedIndexChanged
        ' This assignment runs cmbSurah_SelectedIndexChanged, which resets the verse to 1 and
        ' loads it.
        cmbSurah.SelectedIndex = lstSurah.SelectedIndex
        getSurahInfo(2)
    End Sub

    ''' <summary>
    ''' Entry i of bmrkList is row i of bmarklist, after a header entry at 0 as in fillSurahList.
    ''' </summary>
    Private Sub BarButtonItem25_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        ' bmarklist is reloaded on every click. The list is cleared before the header is added, so
        ' repeated clicks do not pile up entries. Reading stops at the first row with an empty
        ' name, and at most 114 rows are read.
        getBookmarksList()
        bmrkList.Items.Clear()
        bmrkList.Items.Add("بک مارک")
        For i As Integer = 1 To 114
            If bmarklist(i, 0) = "" Then Exit For
            bmrkList.Items.Add(bmarklist(i, 0))
        Next
        DockPanel6.Show()
    End Sub

    Private Sub bmrkList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bmrkList.SelectedIndexChanged
        ' Index 0 is the header and -1 means no selection; neither has a bookmark row.
        If bmrkList.SelectedIndex > 0 Then getbmarkInfo()
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        DockPanel3.Show()
    End Sub

    ''' <summary>
    ''' The checked radio button picks which of the three core searches runs. If none is checked,
    ''' the empty list is bound and the grid shows no rows.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Dim matchedList As New List(Of Quran) 'This will hold the matched Quran Search Results

        If RadioButton1.Checked = True Then
            Dim temp As String
            temp = txtSearch.Text

            ' Urdu letter forms in the query are mapped to their Arabic forms before the search.
            ' For example, "ی" becomes "ى" here and then "ي" a few lines down, so both end as "ي".
            temp = temp.Replace("ۃ", "ة")
            temp = temp.Replace("ی", "ى")
            temp = temp.Replace("ک", "ك")
            temp = temp.Replace("ڪ", "ك")
            temp = temp.Replace("ہ", "ه")
            temp = temp.Replace("ە", "ه")
            temp = temp.Replace("ي", "ي")
            temp = temp.Replace("ى", "ي")
            temp = temp.Replace("ۂ", "ۀ")

            ' testbox keeps the mapped query because dgQuran_CellContentClick highlights with
            ' testbox.Text in this mode, not the raw search text.
            testbox.Text = temp
            matchedList = globalInfo.searchResults_Q(temp)
            ' Column 3 must already exist in dgQuran. The other two modes keep the column's
            ' current size and only change its font family.
            dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Muhammadi Bold Font", 12)
            TextBox2.Text = dgQuran.RowCount.ToString()
            lblsrch.Text = dgQuran.RowCount.ToString()
        End If
        If RadioButton2.Checked = True Then
            
            matchedList = globalInfo.searchResults_U(txtSearch.Text)
            dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Alvi Nastaleeq", dgQuran.Columns(3).DefaultCellStyle.Font.Size)
        End If
        If RadioButton3.Checked = True Then
            
            matchedList = globalInfo.searchResults_E(txtSearch.Text)
            dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Arial", dgQuran.Columns(3).DefaultCellStyle.Font.Size)
        End If

        'Just bind the datagridview to the same object which returned the results above
        dgQuran.DataSource = matchedList
        DockPanel4.Show()

        ' The counts are taken again after binding, so they reflect the new results.
        TextBox2.Text = dgQuran.Rows.Count.ToString()
        lblsrch.Text = dgQuran.RowCount.ToString + "  results found!"
    End Sub


    Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        default_Fonts()
    End Sub

    ''' <summary>
    ''' Shows all three boxes: lblAVerse and lblVerse are stacked at the top at height 222, and
    ''' lblEVerse fills the rest.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick

        lblAVerse.Show()
        lblAVerse.Size = New Size(816, 222)
        lblAVerse.Dock = DockStyle.Top

        lblVerse.Show()
        lblVerse.Size = New Size(816, 222)
        lblVerse.Dock = DockStyle.Top

        lblEVerse.Show()
        lblEVerse.Size = New Size(816, 222)
        lblEVerse.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Setting txtVerseID already reloads through TextChanged. The direct getAyat call covers the
    ''' case where the number is unchanged.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtVerseID.Text = TextBox1.Text
        getAyat()
        TextBox1.Clear()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Only digits and Backspace are accepted as typed keys. Text pasted into the box is not
        ' filtered here.
        Dim numbers As String = "0123456789" & ControlChars.Back
        If (numbers.IndexOf(e.KeyChar) = -1) Then
            e.Handled = True
        End If
    End Sub


    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            txtVerseID.Text = TextBox1.Text
            getAyat()
            TextBox1.Clear()
        End If
    End Sub

    Private Sub BarButtonItem15_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        About.Show()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        lblAVerse.SelectAll()
        lblVerse.DeselectAll()
        lblEVerse.DeselectAll()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Clipboard.Clear()
        lblAVerse.Copy()

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        txtSearch.Paste()
    End Sub

    Private Sub BarButtonItem16_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        Search.Show()
    End Sub

    Private Sub BarButtonItem18_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        Daily_Quran.Show()
    End Sub

    Private Sub BarButtonItem17_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        ' Application.Exit raises FormClosing for open forms, so the settings are saved on this
        ' path too.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Column 0 of a result row is the chapter number and column 2 is the verse. Any exception,
    ''' such as a failed conversion, is reported in a message box.
    ''' </summary>
    Private Sub dgQuran_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgQuran.CellContentClick
        Try
            Dim StartLocation As Integer
            Dim text_search As String

            If dgQuran.RowCount > 0 Then
                ' The chapter is set before the verse because selecting a chapter resets the verse
                ' to 1.
                cmbSurah.SelectedIndex = dgQuran.Item(0, e.RowIndex).Value
                lstSurah.SelectedIndex = dgQuran.Item(0, e.RowIndex).Value

                txtVerseID.Text = dgQuran.Item(2, e.RowIndex).Value
                ' With Option Strict off, the string plus 1 is added as a number: row index 0
                ' gives "0" + 1 = 1, the row's 1-based position.
                rows.Text = dgQuran.CurrentRow.Index.ToString() + 1
                lblVerse.SelectionBackColor = Color.Cornsilk
                lblVerse.BackColor = Color.Cornsilk
            End If
            If RadioButton1.Checked = True Then
                ' This color applies only to whatever is selected at this moment, before the
                ' search below moves the selection.
                lblAVerse.SelectionBackColor = Color.Cornsilk
                StartLocation = 0
                Dim strt As Integer
              
                ' strt starts at 0, so the loop runs at least once. Find selects each match it
                ' returns, and coloring the selection marks that match. Starting the next search
                ' one character past the last match also finds overlapping matches, and the loop
                ' ends when Find returns -1.
                While strt <> -1
                    strt = lblAVerse.Find(testbox.Text, StartLocation, RichTextBoxFinds.None)
                    If strt <> -1 Then
                        StartLocation = strt + 1
                        lblAVerse.SelectionBackColor = Color.LightGreen

                    End If
                End While

            ElseIf RadioButton2.Checked Then
                lblVerse.BackColor = Color.Cornsilk
                StartLocation = 0
                
                text_search = Trim(txtSearch.Text)
                Dim strt As Integer
                While strt <> -1

                    ' In this mode matches must agree in case and stand as whole words, and the
                    ' query is trimmed first.
                    strt = lblVerse.Find(text_search, StartLocation, RichTextBoxFinds.MatchCase Or RichTextBoxFinds.WholeWord)
                    If strt <> -1 Then
                        StartLocation = strt + 1
                        lblVerse.SelectionBackColor = Color.LightGreen

                    End If
                End While

            ElseIf RadioButton3.Checked Then

                lblEVerse.SelectionBackColor = Color.Cornsilk
                StartLocation = 0
                Dim strt As Integer
                While strt <> -1
                    strt = lblEVerse.Find(txtSearch.Text, StartLocation, RichTextBoxFinds.None)
                    If strt <> -1 Then
                        StartLocation = strt + 1
                        lblEVerse.SelectionBackColor = Color.LightGreen

                    End If
                End While

                TextBox2.Text = dgQuran.RowCount.ToString()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' This handler is shared by the three verse boxes and the verse number box. Left and Right
    ''' step one verse and cross into the neighbouring chapter at either end. Up and Down move the
    ''' chapter in cmbSurah, which lstSurah follows.
    ''' </summary>
    Private Sub Quran_Main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lblEVerse.KeyDown, lblVerse.KeyDown, txtVerseID.KeyDown, lblAVerse.KeyDown
        If e.KeyCode = Keys.Left Then
            If Not Integer.TryParse(txtVerseID.Text, Nothing) Then Exit Sub
            If txtVerseID.Text = 1 Then
                If lstSurah.SelectedIndex = 1 Then Exit Sub
                lstSurah.SelectedIndex -= 1
                txtVerseID.Text = Convert.ToInt32(lblAyat.Text)
                ' Focus moves to lblVerse, one of the controls this handler listens on, so further
                ' arrow keys keep arriving here.
                lblVerse.Focus()
            Else
                txtVerseID.Text = Convert.ToInt32(txtVerseID.Text) - 1
                lblVerse.Focus()
            End If
        ElseIf e.KeyCode = Keys.Right Then
            ' As in Next__Click, a textual match with the verse count crosses into the next
            ' chapter at verse 1, and chapter 114 stops the step.
            If txtVerseID.Text = lblAyat.Text Then
                If lstSurah.SelectedIndex = 114 Then Exit Sub
                lstSurah.SelectedIndex += 1
            Else
                If Not Integer.TryParse(txtVerseID.Text, Nothing) Then Exit Sub
                txtVerseID.Text = Convert.ToInt32(txtVerseID.Text) + 1

            End If

        ElseIf e.KeyCode = Keys.Up Then
            ' cmbSurah alone is moved; lstSurah follows it. Up from chapter 1 reaches the header at
            ' index 0, and Down does nothing while cmbSurah is on the header or its last entry.
            If cmbSurah.SelectedIndex = 0 Then Exit Sub
            cmbSurah.SelectedIndex -= 1
        ElseIf e.KeyCode = Keys.Down Then
            If cmbSurah.SelectedIndex = 0 OrElse cmbSurah.SelectedIndex = cmbSurah.Items.Count - 1 Then Exit Sub
            cmbSurah.SelectedIndex += 1
        End If
    End Sub

    ''' <summary>
    ''' Enter runs the same steps as btnSearch_Click, including the letter mapping and testbox. The
    ''' two paths are written separately, so a change to one does not reach the other.
    ''' </summary>
    Private Sub txtSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim matchedList As New List(Of Quran) 'This will hold the matched Quran Search Results

            If RadioButton1.Checked = True Then
                Dim temp As String
                temp = txtSearch.Text

                temp = temp.Replace("ۃ", "ة")
                temp = temp.Replace("ی", "ى")
                temp = temp.Replace("ک", "ك")
                temp = temp.Replace("ڪ", "ك")
                temp = temp.Replace("ہ", "ه")
                temp = temp.Replace("ە", "ه")
                temp = temp.Replace("ي", "ي")
                temp = temp.Replace("ى", "ي")
                temp = temp.Replace("ۂ", "ۀ")

                testbox.Text = temp
                matchedList = globalInfo.searchResults_Q(temp)
                dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Muhammadi Bold Font", 12)
                TextBox2.Text = dgQuran.RowCount.ToString()
            End If
            If RadioButton2.Checked = True Then

                matchedList = globalInfo.searchResults_U(txtSearch.Text)
                dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Alvi Nastaleeq", dgQuran.Columns(3).DefaultCellStyle.Font.Size)
                TextBox2.Text = dgQuran.RowCount.ToString()
            End If
            If RadioButton3.Checked = True Then

                matchedList = globalInfo.searchResults_E(txtSearch.Text)
                dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Arial", dgQuran.Columns(3).DefaultCellStyle.Font.Size)
            End If

            'Just bind the datagridview to the same object which returned the results above
            dgQuran.DataSource = matchedList
            DockPanel4.Show()

            TextBox2.Text = dgQuran.Rows.Count.ToString()
            lblsrch.Text = dgQuran.RowCount.ToString + "  results found!"
        End If
    End Sub

    Private Sub BarButtonItem22_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem22.ItemClick
        DockPanel2.Show()
    End Sub

    Private Sub BarButtonItem23_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem23.ItemClick
        DockPanel1.Show()
    End Sub

    Private Sub BarButtonItem24_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        DockPanel5.Show()
    End Sub

    Private Sub BarButtonItem21_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem21.ItemClick
        DockPanel4.Show()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button is unchecked as well as checked, so switching modes runs
    ''' two of these three handlers.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        txtSearch.Font = New Drawing.Font("Attari_Quraan_Word", 12)
        txtSearch.Focus()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        txtSearch.Font = New Drawing.Font("Alvi Nastaleeq", 12)
        txtSearch.Focus()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        lblEVerse.Font = New Drawing.Font("Trebuchet MS", 16)
        txtSearch.Focus()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The other two boxes are deselected so that only this box holds a selection when copying.
        lblVerse.SelectAll()
        lblAVerse.DeselectAll()
        lblEVerse.DeselectAll()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        lblEVerse.SelectAll()
        lblAVerse.DeselectAll()
        lblVerse.DeselectAll()
    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Clipboard.Clear()
        ' The clipboard is cleared first, so nothing from an earlier copy remains if this box
        ' copies nothing.
        lblVerse.Copy()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Clipboard.Clear()
        lblEVerse.Copy()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        txtSearch.Paste()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        txtSearch.Paste()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        rows.Text = dgQuran.CurrentRow.Index.ToString() + 1
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

   
End Class
