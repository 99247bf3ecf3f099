''' <summary>
''' Lets the user restyle the three verse labels on Quran_Main while they watch. Each of three
''' buttons opens a font-and-colour dialog seeded from one label, writes the choice straight back to
''' that label and echoes it into a paired text box. Load_Fonts fills all three text boxes from the
''' labels' current fonts on load and after a reset, so the boxes keep mirroring the labels. Button4
''' starts disabled and is enabled by any applied change or reset. Button6 instead closes and puts
''' the labels back from My.Settings, undoing the changes.
''' </summary>
Public Class New_Fonts
    ''' <summary>
    ''' Runs a new Fonts form as the message loop on the calling thread; Application.Run blocks
    ''' until that form closes.
    ''' </summary>
    Public Shared Sub Zaltemex()
        Dim frm As Form
        frm = New Fonts
        Application.Run(frm)
    End Sub
    Private Sub New_Fonts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        call onStart()
    End Sub
    Private Sub onStart()
        Call Load_Fonts()
        ' Button4 stays disabled until a font is applied or the defaults are restored, so it
        ' cannot close the form before anything has changed.
        Button4.Enabled = False
    End Sub
    ''' <summary>
    ''' Pairs lblAVerse with TextBox1; Button2 does the same for lblVerse and TextBox2, and Button3
    ''' for lblEVerse and TextBox3.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg As New FontDialog
        dlg.ShowColor = True
        ' Seeding the dialog with the label's current font and colour means pressing OK without
        ' edits reapplies the same style.
        dlg.Font = Quran_Main.lblAVerse.Font
        dlg.Color = Quran_Main.lblAVerse.ForeColor

        Dim vbLine As String
        vbLine = ControlChars.CrLf


        ' On Cancel the label, TextBox1 and Button4 are all left as they were.
        If dlg.ShowDialog() = DialogResult.OK Then
            Quran_Main.lblAVerse.Font = dlg.Font
            Quran_Main.lblAVerse.ForeColor = dlg.Color
            Button4.Enabled = True


            ' Rebuilds the summary with one CrLf-terminated line per property; for example, a
            ' 28-point bold font gives its name, then " , Bold: True", " , Italic: False", " ,
            ' Size: 28" and " , Underline: False".
            TextBox1.Text = ""
            TextBox1.AppendText("" & dlg.Font.Name)
            TextBox1.AppendText(vbLine)
            TextBox1.AppendText(" , Bold: " & dlg.Font.Bold)
            TextBox1.AppendText(vbLine)
            TextBox1.AppendText(" , Italic: " & dlg.Font.Italic)
            TextBox1.AppendText(vbLine)
            TextBox1.AppendText(" , Size: " & dlg.Font.Size)
            TextBox1.AppendText(vbLine)
            TextBox1.AppendText(" , Underline: " & dlg.Font.Underline)
            TextBox1.AppendText(vbLine)

        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dlg As New FontDialog
        dlg.ShowColor = True
        dlg.Font = Quran_Main.lblVerse.Font
        dlg.Color = Quran_Main.lblVerse.ForeColor


        ' Cancel leaves lblVerse and TextBox2 untouched.
        If dlg.ShowDialog() = DialogResult.OK Then
            Quran_Main.lblVerse.Font = dlg.Font
            Quran_Main.lblVerse.ForeColor = dlg.Color
            Button4.Enabled = True

            Dim vbLine As String
            vbLine = ControlChars.CrLf

            TextBox2.Text = ""
            TextBox2.AppendText("" & dlg.Font.Name)
            TextBox2.AppendText(vbLine)
            TextBox2.AppendText(" , Bold: " & dlg.Font.Bold)
            TextBox2.AppendText(vbLine)
            TextBox2.AppendText(" , Italic: " & dlg.Font.Italic)
            TextBox2.AppendText(vbLine)
            TextBox2.AppendText(" , Size: " & dlg.Font.Size)
            TextBox2.AppendText(vbLine)
            TextBox2.AppendText(" , Underline: " & dlg.Font.Underline)
            TextBox2.AppendText(vbLine)

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dlg As New FontDialog
        dlg.ShowColor = True
        dlg.Font = Quran_Main.lblEVerse.Font
        dlg.Color = Quran_Main.lblEVerse.ForeColor


        If dlg.ShowDialog() = DialogResult.OK Then
            ' The new style shows on Quran_Main at once; only Button6 or Button5 undoes it from
            ' this form.
            Quran_Main.lblEVerse.Font = dlg.Font
            Quran_Main.lblEVerse.ForeColor = dlg.Color
            Button4.Enabled = True

            Dim vbLine As String
            vbLine = ControlChars.CrLf

            TextBox3.Text = ""
            TextBox3.AppendText("" & dlg.Font.Name)
            TextBox3.AppendText(vbLine)
            TextBox3.AppendText(" , Bold: " & dlg.Font.Bold)
            TextBox3.AppendText(vbLine)
            TextBox3.AppendText(" , Italic: " & dlg.Font.Italic)
            TextBox3.AppendText(vbLine)
            TextBox3.AppendText(" , Size: " & dlg.Font.Size)
            TextBox3.AppendText(vbLine)
            TextBox3.AppendText(" , Underline: " & dlg.Font.Underline)
            TextBox3.AppendText(vbLine)

        End If

    End Sub
    ''' <summary>
    ''' Writes each label's current font into its text box in the same five-line format the dialog
    ''' handlers use, so a change to that format must be made in all four places.
    ''' </summary>
    Private Sub Load_Fonts()
        Dim vbLine As String
        vbLine = ControlChars.CrLf

        TextBox1.Text = ""
        TextBox1.AppendText("" & Quran_Main.lblAVerse.Font.Name)
        TextBox1.AppendText(vbLine)
        TextBox1.AppendText(" , Bold: " & Quran_Main.lblAVerse.Font.Bold)
        TextBox1.AppendText(vbLine)
        TextBox1.AppendText(" , Italic: " & Quran_Main.lblAVerse.Font.Italic)
        TextBox1.AppendText(vbLine)
        TextBox1.AppendText(" , Size: " & Quran_Main.lblAVerse.Font.Size)
        TextBox1.AppendText(vbLine)
        TextBox1.AppendText(" , Underline: " & Quran_Main.lblAVerse.Font.Underline)
        TextBox1.AppendText(vbLine)

        TextBox2.Text = ""
        TextBox2.AppendText("" & Quran_Main.lblVerse.Font.Name)
        TextBox2.AppendText(vbLine)
        TextBox2.AppendText(" , Bold: " & Quran_Main.lblVerse.Font.Bold)
        TextBox2.AppendText(vbLine)
        TextBox2.AppendText(" , Italic: " & Quran_Main.lblVerse.Font.Italic)
        TextBox2.AppendText(vbLine)
        TextBox2.AppendText(" , Size: " & Quran_Main.lblVerse.Font.Size)
        TextBox2.AppendText(vbLine)
        TextBox2.AppendText(" , Underline: " & Quran_Main.lblVerse.Font.Underline)
        TextBox2.AppendText(vbLine)

        TextBox3.Text = ""
        TextBox3.AppendText("" & Quran_Main.lblEVerse.Font.Name)
        TextBox3.AppendText(vbLine)
        TextBox3.AppendText(" , Bold: " & Quran_Main.lblEVerse.Font.Bold)
        TextBox3.AppendText(vbLine)
        TextBox3.AppendText(" , Italic: " & Quran_Main.lblEVerse.Font.Italic)
        TextBox3.AppendText(vbLine)
        TextBox3.AppendText(" , Size: " & Quran_Main.lblEVerse.Font.Size)
        TextBox3.AppendText(vbLine)
        TextBox3.AppendText(" , Underline: " & Quran_Main.lblEVerse.Font.Underline)
        TextBox3.AppendText(vbLine)
    End Sub
    ''' <summary>
    ''' Closes while keeping whatever styles are now on the labels.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The reset has to run before Load_Fonts so that the text boxes show the new defaults and
        ' not the fonts being replaced.
        Call default_Fonts()
        Call Load_Fonts()
        Button4.Enabled = True
    End Sub
    Private Sub default_Fonts()
        ' Sizes are in points, and all three labels get black text.
        Quran_Main.lblVerse.Font = New Font("Alvi Nastaleeq", 18)
        Quran_Main.lblVerse.ForeColor = Color.Black

        Quran_Main.lblAVerse.Font = New System.Drawing.Font("Al Qalam Quran Publisher", 28)
        Quran_Main.lblAVerse.ForeColor = Color.Black

        Quran_Main.lblEVerse.Font = New Font("Trebuchet MS", 18)
        Quran_Main.lblEVerse.ForeColor = Color.Black
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The statements after Close still run, because Close does not leave the handler; the
        ' My.Settings values go into Quran_Main, not this form, which reverts any change made
        ' here.
        Me.Close()
        ' Reloads the text, font and colour of Quran_Main's three verse labels from My.Settings.
        With Quran_Main
            .lblAVerse.Text = My.Settings.lblAVerse
            .lblAVerse.Font = My.Settings.lblAVerse_font
            .lblAVerse.ForeColor = My.Settings.lblAVerse_color

            .lblEVerse.Text = My.Settings.lblEVerse
            .lblEVerse.Font = My.Settings.lblEVerse_font
            .lblEVerse.ForeColor = My.Settings.lblEVerse_color

            .lblVerse.Text = My.Settings.lblVerse
            .lblVerse.Font = My.Settings.lblVerse_font
            .lblVerse.ForeColor = My.Settings.lblVerse_color

        End With
    End Sub
End Class
