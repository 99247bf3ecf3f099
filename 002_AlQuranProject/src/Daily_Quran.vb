''' <summary>
''' Fills a surah combo box from QuranCore's surah list, with a placeholder at index 0, and shows
''' the chosen surah's name, ayat count and a verse in two labels. Choosing a surah or editing the
''' verse number refreshes the display. The combo index is used directly as the surah number, so the
''' placeholder keeps item i matched to surahList row i.
''' </summary>
Public Class Daily_Quran

    Private Sub Daily_Quran_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        onStart()
    End Sub

    Private Sub onStart()
        ' The surah list must be loaded before fillSurahList reads surahList.
        QuranCore.QuranCore.getSurahList()
        fillSurahList()
    End Sub

    Private Sub fillSurahList()
        'Initial Value
        cmbSurah.Items.Insert(0, "سورۃ")
        cmbSurah.SelectedIndex = 0
        'Fill all SurahName
        For i As Integer = 1 To 114
            ' Filling stops at the first empty name, so the combo may hold fewer than 114 surahs.
            If QuranCore.QuranCore.surahList(i, 1) = "" Then
                Exit For
            Else
                cmbSurah.Items.Insert(i, QuranCore.QuranCore.surahList(i, 1))
            End If
        Next
    End Sub
    Private Sub getSurahInfo()
        lblSurah.Text = QuranCore.QuranCore.surahList(cmbSurah.SelectedIndex, 1)
        lblAyat.Text = QuranCore.QuranCore.surahList(cmbSurah.SelectedIndex, 2)
    End Sub
    Private Sub getAyat()
        'getAyat
        Try
            ' Empty or non-numeric verse text makes Convert.ToInt32 throw, so both labels keep
            ' their old text.
            lblAVerse.Text = QuranCore.QuranCore.getAAyat(cmbSurah.SelectedIndex, Convert.ToInt32(txtVerseID.Text))
            lblVerse.Text = QuranCore.QuranCore.getAyat(cmbSurah.SelectedIndex, Convert.ToInt32(txtVerseID.Text))
        Catch e As Exception
            Debug.WriteLine(e.Message)
        End Try
    End Sub
    Private Sub cmbSurah_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSurah.SelectedIndexChanged

        If cmbSurah.SelectedIndex = 0 Then
            txtVerseID.Text = ""

        Else
            getSurahInfo()

            If txtVerseID.Text = "" Then
                txtVerseID.Text = "1"
                txtVerseID.Focus()
            End If
            getAyat()

        End If

    End Sub
    Private Sub txtVerseID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVerseID.TextChanged
        getAyat()
    End Sub

End Class
