' Runs word and substring searches over SQLite verse and surah tables and returns each matching
' row as a Quran object. The four public functions share one pattern. Each builds a parameterised
' SELECT that joins tblSurah to tblVerses on surahID and filters one text column with LIKE. Each
' opens a fresh connection, copies the four columns into a list ordered by surah number, then
' closes the reader and connection. They differ only in the column they filter and the one they
' return.
Imports System.Data.SQLite

Module globalInfo
    ''' <summary>
    ''' Every call replaces these shared command and reader fields, so they only hold the objects of
    ''' the most recent search.
    ''' </summary>
    Private _sqlCmd As SQLiteCommand
    Private _sqlDr As SQLiteDataReader
    ''' <summary>
    ''' New=False tells the SQLite provider to open an existing file rather than create one, and the
    ''' relative path is resolved from the process working directory.
    ''' </summary>
    Private _conStr As String = "Data Source=../../Common Files/Microsoft Shared/QuranCore.pdp;Version=3;New=False;"


    ''' <summary>
    ''' Matches on either of two columns but returns AVerse, so the text shown can differ from the
    ''' text searched.
    ''' </summary>
    Public Function searchResults_Q(ByVal srhStr As String) As List(Of Quran)
        _sqlCmd = New SQLiteCommand()
        _sqlCmd.CommandType = CommandType.Text
        ' The QAVerse pattern needs a space before the term and allows anything after it, while
        ' the QArVerse pattern matches the term anywhere. For example, with an empty term the
        ' QArVerse test becomes LIKE '%%', which matches every row whose QArVerse is not null.
        Dim qry As String = "SELECT s.surahID as 'Surah No' ,s.surahName as 'Surah Name',v.verseID as 'Verse No',v.AVerse as 'AVerse' FROM tblSurah s,tblVerses v WHERE s.surahID=v.surahID AND (QAVerse LIKE '% ' || @srhStr || '%' OR QArVerse LIKE '%' || @srhStr || '%') ORDER BY s.surahID;"
        _sqlCmd.CommandText = qry
        ' A Nothing argument becomes an empty string, so the concatenated pattern is never built
        ' from a null parameter.
        _sqlCmd.Parameters.AddWithValue("@srhStr", If(srhStr, String.Empty))

        Dim sqlConn As SQLiteConnection = New SQLiteConnection(_conStr)
        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim quranList As List(Of Quran) = New List(Of Quran)()
        Dim _quran As Quran = Nothing
        ' Columns are read by position 0 to 3, so the SELECT order must stay surah number, surah
        ' name, verse number, verse text. Convert.ToString turns a database null into an empty
        ' string.
        While _sqlDr.Read()
            _quran = New Quran()

            _quran.surahID = Convert.ToString(_sqlDr(0))
            _quran.surahName = Convert.ToString(_sqlDr(1))
            _quran.verseID = Convert.ToString(_sqlDr(2))
            _quran.Verse = Convert.ToString(_sqlDr(3))

            quranList.Add(_quran)
        End While
        ' The reader is closed before its connection, and the list is returned only after every
        ' row has been copied.
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
        Return quranList
    End Function
    ''' <summary>
    ''' Filters QArVerse but returns ArVerse. The term must have a space on both sides, so a match
    ''' on 'abc' needs ' abc ' inside the column.
    ''' </summary>
    Public Function searchResults_Q_wo(ByVal srhStr As String) As List(Of Quran)
        _sqlCmd = New SQLiteCommand()
        _sqlCmd.CommandType = CommandType.Text
        Dim qry As String = "SELECT s.surahID as 'Surah No' ,s.surahName as 'Surah Name',v.verseID as 'Verse No',v.ArVerse as 'ArVerse' FROM tblSurah s,tblVerses v WHERE s.surahID=v.surahID AND QArVerse LIKE '% ' || @srhStr || ' %' ORDER BY s.surahID;"
        _sqlCmd.CommandText = qry
        _sqlCmd.Parameters.AddWithValue("@srhStr", If(srhStr, String.Empty))

        Dim sqlConn As SQLiteConnection = New SQLiteConnection(_conStr)
        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim quranList As List(Of Quran) = New List(Of Quran)()
        Dim _quran As Quran = Nothing
        While _sqlDr.Read()
            _quran = New Quran()

            _quran.surahID = Convert.ToString(_sqlDr(0))
            _quran.surahName = Convert.ToString(_sqlDr(1))
            _quran.verseID = Convert.ToString(_sqlDr(2))
            _quran.Verse = Convert.ToString(_sqlDr(3))

            quranList.Add(_quran)
        End While
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
        Return quranList
    End Function
    ''' <summary>
    ''' Filters and returns the same Verse column, with the same space-on-both-sides rule.
    ''' </summary>
    Public Function searchResults_U(ByVal srhStr As String) As List(Of Quran)
        _sqlCmd = New SQLiteCommand()
        _sqlCmd.CommandType = CommandType.Text
        Dim qry As String = "SELECT s.surahID as 'Surah No' ,s.surahName as 'Surah Name',v.verseID as 'Verse No',v.Verse as 'Verse' FROM tblSurah s,tblVerses v WHERE s.surahID=v.surahID AND Verse LIKE '% ' || @srhStr || ' %' ORDER BY s.surahID;"
        _sqlCmd.CommandText = qry
        _sqlCmd.Parameters.AddWithValue("@srhStr", If(srhStr, String.Empty))

        Dim sqlConn As SQLiteConnection = New SQLiteConnection(_conStr)
        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim quranList As List(Of Quran) = New List(Of Quran)()
        Dim _quran As Quran = Nothing
        While _sqlDr.Read()
            _quran = New Quran()

            _quran.surahID = Convert.ToString(_sqlDr(0))
            _quran.surahName = Convert.ToString(_sqlDr(1))
            _quran.verseID = Convert.ToString(_sqlDr(2))
            _quran.Verse = Convert.ToString(_sqlDr(3))

            quranList.Add(_quran)
        End While
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
        Return quranList
    End Function
    Public Function searchResults_E(ByVal srhStr As String) As List(Of Quran)
        _sqlCmd = New SQLiteCommand()
        _sqlCmd.CommandType = CommandType.Text
        ' SQLite LIKE ignores case only for ASCII letters, so 'Mercy' and 'mercy' match the same
        ' EVerse rows.
        Dim qry As String = "SELECT s.surahID as 'Surah No' ,s.surahName as 'Surah Name',v.verseID as 'Verse No',v.EVerse as 'EVerse' FROM tblSurah s,tblVerses v WHERE s.surahID=v.surahID AND EVerse LIKE '% ' || @srhStr || ' %' ORDER BY s.surahID;"
        _sqlCmd.CommandText = qry
        _sqlCmd.Parameters.AddWithValue("@srhStr", If(srhStr, String.Empty))

        Dim sqlConn As SQLiteConnection = New SQLiteConnection(_conStr)
        _sqlCmd.Connection = sqlConn
        _sqlCmd.Connection.Open()
        _sqlDr = _sqlCmd.ExecuteReader()
        Dim quranList As List(Of Quran) = New List(Of Quran)()
        Dim _quran As Quran = Nothing
        While _sqlDr.Read()
            _quran = New Quran()

            _quran.surahID = Convert.ToString(_sqlDr(0))
            _quran.surahName = Convert.ToString(_sqlDr(1))
            _quran.verseID = Convert.ToString(_sqlDr(2))
            _quran.Verse = Convert.ToString(_sqlDr(3))

            quranList.Add(_quran)
        End While
        _sqlDr.Close()
        sqlConn.Close()
        _sqlCmd.Connection.Close()
        Return quranList
    End Function

End Module
