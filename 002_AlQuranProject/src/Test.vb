' Acts as a startup gate. It checks for the SQLite library in the 32-bit global assembly cache and
' for QuranCore.dll in the current directory. If either is missing, it shows an error and closes;
' only when both exist does it hide itself and show Quran_Main.
Imports System.IO

Public Class Test

    Private Sub Test_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        DetermineIfFileExists()
    End Sub
    Private Function DetermineIfFileExists() As Integer

        ' The root is taken from the system folder, so the path follows whichever drive holds
        ' Windows.
        Dim toolPath As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
        Dim toolRoot As String = Directory.GetDirectoryRoot(toolPath)
        Dim check_File As String = toolRoot & " \windows\assembly\GAC_32\System.Data.SQLite\1.0.66.0__db937bc2d44ff139\System.Data.SQLite.dll"
        Dim MyFile As New FileInfo(check_File)
        If MyFile.Exists = False Then
            MessageBox.Show("This software is not correctly installed.Try reinstalling or get " & vbCrLf & "proper installer for your windows from our website. http://www.scripture-reader.example", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()

        Else
            Dim AppPath As String = System.IO.Directory.GetCurrentDirectory()
            ' The path comes from the process's working directory, not the executable's folder, so
            ' launching from elsewhere fails this check.
            Dim File As String = AppPath + "\QuranCore.dll"
            Dim MyFile2 As New FileInfo(File)
            If MyFile2.Exists = True Then
                Me.Hide()
                Quran_Main.Show()

            Else
                MessageBox.Show("This application has failed to start because QuranCore.dll was not " & vbCrLf & " found.Re-installing the application may fix this problem.", "Al-Quran Project.exe - Unable To Locate Component", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End If
        End If
    End Function
End Class
