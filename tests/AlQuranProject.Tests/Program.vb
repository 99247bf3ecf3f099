<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lays out a working directory as the program expects it, with the database built from the
''' shipped script at ../../Common Files/Microsoft Shared/, and hands out the program's own forms.
''' </summary>
Module Program
    Private ready As Boolean

    Public Sub Prepare()
        If ready Then Exit Sub
        Dim root = Path.Combine(Path.GetTempPath(), "quran-tests-" & Guid.NewGuid().ToString("N"))
        Dim data = Path.Combine(root, "Common Files", "Microsoft Shared")
        Dim work = Path.Combine(root, "app", "bin")
        Directory.CreateDirectory(data)
        Directory.CreateDirectory(work)
        Using con As New SQLiteConnection("Data Source=" & Path.Combine(data, "QuranCore.pdp"))
            con.Open()
            Using cmd As New SQLiteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "QuranCore.sql")), con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Directory.SetCurrentDirectory(work)
        Al_Quran_Project.My.MySettings.Default.Reset()
        ready = True
    End Sub

    ''' <summary>The main window's default instance, shown and loaded as the start shows it.</summary>
    Public Function Main() As Quran_Main
        Prepare()
        Dim form = Al_Quran_Project.My.MyProject.Forms.Quran_Main
        If Not form.Visible Then form.Show()
        Return form
    End Function

    ''' <summary>Shows a chapter and verse the way the user picks them: list, then verse box.</summary>
    Public Function MainAt(ByVal chapter As Integer, ByVal verse As Integer) As Quran_Main
        Dim form = Main()
        form.lstSurah.SelectedIndex = chapter
        form.txtVerseID.Text = verse.ToString()
        Return form
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as a click or key does.</summary>
    Public Sub Fire(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    Public Sub Click(ByVal target As Control)
        Fire(target, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Key(ByVal target As Control, ByVal k As Keys)
        Fire(target, "OnKeyDown", New KeyEventArgs(k))
    End Sub
End Module
