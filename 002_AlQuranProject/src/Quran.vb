''' <summary>
''' Holds one verse record as four plain strings: surah and verse identifiers, surah name and verse
''' text, with no validation or conversion. Because the IDs are strings, they compare as text, so
''' "10" sorts before "9".
''' </summary>
Public Class Quran
        Private _surahID As String
        Private _verseID As String
        Private _surahName As String
        Private _Verse As String

        Public Property surahID() As String
            Get
                ' Assigning to the property name sets the Get's return value, the older Visual
                ' Basic form of Return; the other getters work the same way.
                surahID = _surahID
            End Get
            Set(ByVal Value As String)
                _surahID = Value
            End Set
        End Property

        Public Property verseID() As String
            Get
                verseID = _verseID
            End Get
            Set(ByVal Value As String)
                _verseID = Value
            End Set
        End Property

        Public Property surahName() As String
            Get
                surahName = _surahName
            End Get
            Set(ByVal Value As String)
                _surahName = Value
            End Set
        End Property

        Public Property Verse() As String
            Get
                Verse = _Verse
            End Get
            Set(ByVal Value As String)
                _Verse = Value
            End Set
        End Property
    End Class
