''' <summary>
''' Lets the user restyle the three verse labels on Quran_Main, each through its own FontDialog, and
''' lists each label's font in a matching text box. On Load, onStart fills the text boxes from the
''' labels and disables Apply. Each font button and the defaults button write to the labels at once
''' and enable Apply, so the labels themselves are the shared state. Apply only closes the form,
''' while Cancel closes it and copies the saved text, font and colour back from My.Settings.
''' </summary>
Public Class Fonts
    ''' <summary>
    ''' Builds a new Fonts form and runs a message loop with it as the main form; Application.Run
    ''' blocks until the form closes and throws if the calling thread already runs a loop.
    ''' </summary>
    Public Shared Sub Zaltemex()
        Dim frmMain As Windows.Forms.Form
        frmMain = New Fonts()
        System.Windows.Forms.Application.Run(frmMain)
    End Sub

    Private Sub Fonts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        onStart()
    End Sub

    Private Sub onStart()
        Load_Fonts()
        ' Apply starts disabled because nothing has changed yet; only the font buttons and the
        ' defaults button enable it.
        Button4.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog is seeded with the label's current font and colour, so it opens on what the
        ' label shows, and OK with no edits reapplies the same values.
        Dim fnt As FontDialog = New FontDialog()
        Dim newline As String
        fnt.ShowColor = True
        fnt.Font = Quran_Main.lblAVerse.Font
        fnt.Color = Quran_Main.lblAVerse.ForeColor
        newline = vbNewLine
        ' When the dialog is cancelled, the label, TextBox1 and the state of Apply are all left as
        ' they were.
        If fnt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Quran_Main.lblAVerse.Font = fnt.Font
            Quran_Main.lblAVerse.ForeColor = fnt.Color
            Button4.Enabled = True
            ' Clearing first stops repeated choices from stacking up, and the lines then match
            ' Load_Fonts: a 20 point bold pick gives " , Bold: True" and " , Size: 20".
            TextBox1.Text = ""
            ' The & operator turns Bold, Italic, Underline and Size into text, so the flags appear
            ' as True or False.
            TextBox1.AppendText("" & fnt.Font.Name)
            TextBox1.AppendText(newline)
            TextBox1.AppendText(" , Bold: " & fnt.Font.Bold)
            TextBox1.AppendText(newline)
            TextBox1.AppendText(" , Italic: " & fnt.Font.Italic)
            TextBox1.AppendText(newline)
            TextBox1.AppendText(" , Size: " & fnt.Font.Size)
            TextBox1.AppendText(newline)
            TextBox1.AppendText(" , Underline: " & fnt.Font.Underline)
            TextBox1.AppendText(newline)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Button1_Click, but for lblVerse, with its summary written to TextBox2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim fnt As FontDialog = New FontDialog()
        fnt.ShowColor = True
        fnt.Font = Quran_Main.lblVerse.Font
        fnt.Color = Quran_Main.lblVerse.ForeColor
        If fnt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Quran_Main.lblVerse.Font = fnt.Font
            Quran_Main.lblVerse.ForeColor = fnt.Color
            Button4.Enabled = True
            Dim newline As String
            newline = vbNewLine
            TextBox2.Text = ""
            TextBox2.AppendText("" & fnt.Font.Name)
            TextBox2.AppendText(newline)
            TextBox2.AppendText(" , Bold: " & fnt.Font.Bold)
            TextBox2.AppendText(newline)
            TextBox2.AppendText(" , Italic: " & fnt.Font.Italic)
            TextBox2.AppendText(newline)
            TextBox2.AppendText(" , Size: " & fnt.Font.Size)
            TextBox2.AppendText(newline)
            TextBox2.AppendText(" , Underline: " & fnt.Font.Underline)
            TextBox2.AppendText(newline)
        End If
    End Sub

    ''' <summary>
    ''' Same flow again for lblEVerse, with its summary written to TextBox3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim fnt As FontDialog = New FontDialog()
        fnt.ShowColor = True
        fnt.Font = Quran_Main.lblEVerse.Font
        fnt.Color = Quran_Main.lblEVerse.ForeColor
        If fnt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Quran_Main.lblEVerse.Font = fnt.Font
            Quran_Main.lblEVerse.ForeColor = fnt.Color
            Button4.Enabled = True
            Dim newline As String
            newline = vbNewLine
            TextBox3.Text = ""
            TextBox3.AppendText("" & fnt.Font.Name)
            TextBox3.AppendText(newline)
            TextBox3.AppendText(" , Bold: " & fnt.Font.Bold)
            TextBox3.AppendText(newline)
            TextBox3.AppendText(" , Italic: " & fnt.Font.Italic)
            TextBox3.AppendText(newline)
            TextBox3.AppendText(" , Size: " & fnt.Font.Size)
            TextBox3.AppendText(newline)
            TextBox3.AppendText(" , Underline: " & fnt.Font.Underline)
            TextBox3.AppendText(newline)
        End If
    End Sub

    ''' <summary>
    ''' Shows the fonts Quran_Main's labels hold now, not the saved settings: TextBox1 for lblAVerse,
    ''' TextBox2 for lblVerse and TextBox3 for lblEVerse. For an 18 point regular font the parts
    ''' read "Trebuchet MS", " , Bold: False" and so on, up to " , Size: 18".
    ''' </summary>
    Private Sub Load_Fonts()
        Dim newline As String
        newline = vbNewLine

        ' Each box is cleared before its lines are appended, so calling this again after
        ' default_Fonts replaces the old summary instead of adding to it.
        TextBox1.Text = ""
        TextBox1.AppendText("" & Quran_Main.lblAVerse.Font.Name)
        TextBox1.AppendText(newline)
        TextBox1.AppendText(" , Bold: " & Quran_Main.lblAVerse.Font.Bold)
        TextBox1.AppendText(newline)
        TextBox1.AppendText(" , Italic: " & Quran_Main.lblAVerse.Font.Italic)
        TextBox1.AppendText(newline)
        TextBox1.AppendText(" , Size: " & Quran_Main.lblAVerse.Font.Size)
        TextBox1.AppendText(newline)
        TextBox1.AppendText(" , Underline: " & Quran_Main.lblAVerse.Font.Underline)
        TextBox1.AppendText(newline)

        TextBox2.Text = ""
        TextBox2.AppendText("" & Quran_Main.lblVerse.Font.Name)
        TextBox2.AppendText(newline)
        TextBox2.AppendText(" , Bold: " & Quran_Main.lblVerse.Font.Bold)
        TextBox2.AppendText(newline)
        TextBox2.AppendText(" , Italic: " & Quran_Main.lblVerse.Font.Italic)
        TextBox2.AppendText(newline)
        TextBox2.AppendText(" , Size: " & Quran_Main.lblVerse.Font.Size)
        TextBox2.AppendText(newline)
        TextBox2.AppendText(" , Underline: " & Quran_Main.lblVerse.Font.Underline)
        TextBox2.AppendText(newline)

        TextBox3.Text = ""
        TextBox3.AppendText("" & Quran_Main.lblEVerse.Font.Name)
        TextBox3.AppendText(newline)
        TextBox3.AppendText(" , Bold: " & Quran_Main.lblEVerse.Font.Bold)
        TextBox3.AppendText(newline)
        TextBox3.AppendText(" , Italic: " & Quran_Main.lblEVerse.Font.Italic)
        TextBox3.AppendText(newline)
        TextBox3.AppendText(" , Size: " & Quran_Main.lblEVerse.Font.Size)
        TextBox3.AppendText(newline)
        TextBox3.AppendText(" , Underline: " & Quran_Main.lblEVerse.Font.Underline)
        TextBox3.AppendText(newline)

    End Sub

    ''' <summary>
    ''' Each choice was applied to Quran_Main's labels as soon as it was made, so Apply only has to close
    ''' the dialog and keep them.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Nothing is written to My.Settings here, so the settings still hold the values that
        ' Cancel copies back.
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The defaults take effect on Quran_Main at once, so Apply is enabled to keep them. Cancel
        ' reverts them like any other change.
        default_Fonts()
        ' Load_Fonts runs after default_Fonts so the text boxes read the new default fonts from
        ' the labels.
        Load_Fonts()
        Button4.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets all three labels to 18 point fonts in black. It changes only the labels and leaves
    ''' My.Settings alone, which is why Cancel can still bring back the saved styles.
    ''' </summary>
    Private Sub default_Fonts()
        Quran_Main.lblVerse.Font = New Font("Alvi Nastaleeq", 18)
        Quran_Main.lblVerse.ForeColor = Color.Black
        Quran_Main.lblAVerse.Font = New Font("Muhammadi Bold Font", 18)
        Quran_Main.lblAVerse.ForeColor = Color.Black
        Quran_Main.lblEVerse.Font = New Font("Trebuchet MS", 18)
        Quran_Main.lblEVerse.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Cancel undoes the live edits. The font buttons write straight to Quran_Main's labels, so the saved
    ''' text, font and colour are copied back from My.Settings. Close does not end this handler, so
    ''' the restore still runs after it.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()

        ' The text is restored as well, although this form never changes it, so any label text
        ' that differs from the saved value is also reverted.
        Quran_Main.lblAVerse.Text = My.Settings.lblAVerse
        Quran_Main.lblAVerse.Font = My.Settings.lblAVerse_font
        Quran_Main.lblAVerse.ForeColor = My.Settings.lblAVerse_color

        Quran_Main.lblEVerse.Text = My.Settings.lblEVerse
        Quran_Main.lblEVerse.Font = My.Settings.lblEVerse_font
        Quran_Main.lblEVerse.ForeColor = My.Settings.lblEVerse_color

        Quran_Main.lblVerse.Text = My.Settings.lblVerse
        Quran_Main.lblVerse.Font = My.Settings.lblVerse_font
        Quran_Main.lblVerse.ForeColor = My.Settings.lblVerse_color

    End Sub
End Class
