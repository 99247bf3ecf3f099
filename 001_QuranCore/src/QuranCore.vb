' Reads a SQLite database into two shared arrays, one of surah rows and one of bookmark rows, and
' looks up single verse texts by surah and verse number. Each method opens its own connection,
' runs one query through the module-level command and reader, and closes them before returning.
' The three verse lookups reuse the command object that getSurahList or getBookmarksList creates,
' so one of those must be called first. Callers read the public arrays after the load methods have
' filled them.
Imports System.Data.SQLite

Public Module QuranCore

#Region "Function"
    'This function will return the complete surahList in a 2D array list
    '[Surah#,SurahName,VerseCount]
    Private _conStr As String = "Data Source=../../Common Files/Microsoft Shared/QuranCore.pdp;Version=3;New=False;"
    Private _sqlCmd As SQLiteCommand
    Private _sqlDr As SQLiteDataReader
    ''' <summary>
    ''' Bounds 114 and 2 give rows 0 to 114 and columns 0 to 2. Row 0 holds a marker and table rows
    ''' fill rows 1 to 114, so a 115th row would throw.
    ''' </summary>
    Public surahList(114, 2) As String
    Public Sub getSurahList()
        _sqlCmd = New SQLiteCommand()
        _sqlCmd.CommandType = CommandType.Text
        _sqlCmd.CommandText = "SELECT surahID as 'Surah#', surahName as 'Surah Name', verseCount as 'Verse Count' FROM tblSurah;"

        Dim sqlConn As New SQLiteConnection(_conStr)

        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        ' The row counter starts at 1, so the first record lands in row 1, which matches surah
        ' numbering.
        Dim i = 1

        ' The integer 0 is stored as the string "0". Rows from an earlier call are not cleared, so
        ' a shorter result leaves older entries after the last row read.
        surahList(0, 0) = 0
        Do While _sqlDr.Read() = True
            surahList(i, 0) = Convert.ToString(_sqlDr.Item(0))
            surahList(i, 1) = Convert.ToString(_sqlDr.Item(1))
            surahList(i, 2) = Convert.ToString(_sqlDr.Item(2))
            i = i + 1
        Loop
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
    End Sub


    ''' <summary>
    ''' This array has the same shape as surahList. At most 114 bookmarks fit, in rows 1 to 114,
    ''' with columns for name, surah and verse.
    ''' </summary>
    Public bmarklist(114, 2) As String
    Public Sub getBookmarksList()
        _sqlCmd = New SQLiteCommand()
        _sqlCmd.CommandType = CommandType.Text
        _sqlCmd.CommandText = "SELECT Bname,Surah,Verse FROM bookmarks;"

        Dim sqlConn As New SQLiteConnection(_conStr)

        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim i = 1

        bmarklist(0, 0) = 0
        Do While _sqlDr.Read() = True
            bmarklist(i, 0) = Convert.ToString(_sqlDr.Item(0))
            bmarklist(i, 1) = Convert.ToString(_sqlDr.Item(1))
            bmarklist(i, 2) = Convert.ToString(_sqlDr.Item(2))
            i = i + 1
        Loop
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
    End Sub


    'This function will give you Translated Quran Ayats
    ' Input Params: Surah ID, Verse ID
    Public Function getAyat(ByVal surahID As Int32, ByVal verseID As Int32) As String
        ' This relies on _sqlCmd already existing, and it is created only in the two list loaders.
        _sqlCmd.CommandType = CommandType.Text

        _sqlCmd.CommandText = "SELECT Verse as 'Verse' FROM tblVerses WHERE surahID=@surahID AND verseID=@verseID;"
        ' Clearing drops the previous lookup's parameters, because the same command object is
        ' reused.
        _sqlCmd.Parameters.Clear()
        _sqlCmd.Parameters.AddWithValue("@surahID", surahID)
        _sqlCmd.Parameters.AddWithValue("@verseID", verseID)

        Dim sqlConn As New SQLiteConnection(_conStr)

        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim out As String = ""

        ' If several rows match, the last one wins. With no match, for a pair absent from
        ' tblVerses, the empty string is returned.
        Do While _sqlDr.Read() = True
            out = Convert.ToString(_sqlDr.Item(0))
        Loop
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
        Return out
    End Function
    ''' <summary>
    ''' This is the same lookup as getAyat, but it returns the AVerse column.
    ''' </summary>
    Public Function getAAyat(ByVal surahID As Int32, ByVal verseID As Int32) As String
        _sqlCmd.CommandType = CommandType.Text

        _sqlCmd.CommandText = "SELECT AVerse as 'AVerse' FROM tblVerses WHERE surahID=@surahID AND verseID=@verseID;"
        _sqlCmd.Parameters.Clear()
        _sqlCmd.Parameters.AddWithValue("@surahID", surahID)
        _sqlCmd.Parameters.AddWithValue("@verseID", verseID)

        Dim sqlConn As New SQLiteConnection(_conStr)

        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim out As String = ""

        Do While _sqlDr.Read() = True
            out = Convert.ToString(_sqlDr.Item(0))
        Loop
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
        Return out
    End Function
    ''' <summary>
    ''' This is the same lookup again, returning the EVerse column.
    ''' </summary>
    Public Function getEAyat(ByVal surahID As Int32, ByVal verseID As Int32) As String
        _sqlCmd.CommandType = CommandType.Text

        _sqlCmd.CommandText = "SELECT EVerse as 'EVerse' FROM tblVerses WHERE surahID=@surahID AND verseID=@verseID;"
        _sqlCmd.Parameters.Clear()
        _sqlCmd.Parameters.AddWithValue("@surahID", surahID)
        _sqlCmd.Parameters.AddWithValue("@verseID", verseID)

        Dim sqlConn As New SQLiteConnection(_conStr)

        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim out As String = ""

        Do While _sqlDr.Read() = True
            out = Convert.ToString(_sqlDr.Item(0))
        Loop
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
        Return out
    End Function
#End Region

End Module
