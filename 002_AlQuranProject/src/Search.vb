''' <summary>
''' Searches the Quran text in one of three languages, chosen by radio buttons, and lists the
''' matches in dgQuran. Clicking a result moves the main Quran_Main form to that verse.
''' btnSearch_Click gets a list from globalInfo, binds it to the grid and sets the font of the text
''' column. dgQuran_CellContentClick reads the surah from column 0 and the verse from column 2 of
''' that bound list.
''' </summary>
Public Class Search

    Private Sub Search_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        onStart()
    End Sub

    Private Sub onStart()
        ' Selecting RadioButton1 at load makes it the default, so an immediate search goes through
        ' searchResults_Q.
        RadioButton1.Select()
    End Sub


    Private Sub dgQuran_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgQuran.CellContentClick
        Try
            If (dgQuran.RowCount > 0) Then
                ' Column 0 is used directly as the combo box index, so its values must line up
                ' with the order of cmbSurah's items.
                Quran_Main.cmbSurah.SelectedIndex = CInt(dgQuran.Item(0, e.RowIndex).Value)
                Quran_Main.txtVerseID.Text = CStr(dgQuran.Item(2, e.RowIndex).Value)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' If no radio button is checked, this empty list is bound and the grid is cleared.
        Dim quranList As New List(Of Quran)
        If RadioButton1.Checked = True Then
            quranList = globalInfo.searchResults_Q(txtSearch.Text)
            dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Muhammadi Bold Font", dgQuran.Columns(3).DefaultCellStyle.Font.Size)
        End If
        If RadioButton2.Checked = True Then
            quranList = globalInfo.searchResults_U(txtSearch.Text)
            dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Alvi Nastaleeq", dgQuran.Columns(3).DefaultCellStyle.Font.Size)
        End If
        If RadioButton3.Checked = True Then
            quranList = globalInfo.searchResults_E(txtSearch.Text)
            dgQuran.Columns(3).DefaultCellStyle.Font = New Font("Arial", dgQuran.Columns(3).DefaultCellStyle.Font.Size)
        End If
        dgQuran.DataSource = quranList
    End Sub


    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
