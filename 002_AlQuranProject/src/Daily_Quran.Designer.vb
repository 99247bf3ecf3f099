<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Daily_Quran
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSurah = New System.Windows.Forms.RichTextBox
        Me.cmbSurah = New System.Windows.Forms.ComboBox
        Me.txtVerseID = New System.Windows.Forms.TextBox
        Me.lblAyat = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblAVerse = New System.Windows.Forms.RichTextBox
        Me.lblVerse = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblSurah
        '
        Me.lblSurah.Font = New System.Drawing.Font("UL Sajid Heading", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblSurah.Location = New System.Drawing.Point(15, 216)
        Me.lblSurah.Name = "lblSurah"
        Me.lblSurah.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSurah.Size = New System.Drawing.Size(119, 45)
        Me.lblSurah.TabIndex = 2
        Me.lblSurah.Text = ""
        '
        'cmbSurah
        '
        Me.cmbSurah.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSurah.FormattingEnabled = True
        Me.cmbSurah.Location = New System.Drawing.Point(468, 12)
        Me.cmbSurah.Name = "cmbSurah"
        Me.cmbSurah.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbSurah.Size = New System.Drawing.Size(188, 24)
        Me.cmbSurah.TabIndex = 3
        '
        'txtVerseID
        '
        Me.txtVerseID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVerseID.Location = New System.Drawing.Point(344, 14)
        Me.txtVerseID.Name = "txtVerseID"
        Me.txtVerseID.Size = New System.Drawing.Size(101, 22)
        Me.txtVerseID.TabIndex = 5
        '
        'lblAyat
        '
        Me.lblAyat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAyat.Location = New System.Drawing.Point(15, 14)
        Me.lblAyat.Name = "lblAyat"
        Me.lblAyat.ReadOnly = True
        Me.lblAyat.Size = New System.Drawing.Size(36, 22)
        Me.lblAyat.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(196, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(101, 22)
        Me.TextBox1.TabIndex = 9
        '
        'lblAVerse
        '
        Me.lblAVerse.Font = New System.Drawing.Font("Muhammadi Bold Font", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAVerse.Location = New System.Drawing.Point(15, 64)
        Me.lblAVerse.Name = "lblAVerse"
        Me.lblAVerse.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAVerse.Size = New System.Drawing.Size(641, 144)
        Me.lblAVerse.TabIndex = 0
        Me.lblAVerse.Text = ""
        '
        'lblVerse
        '
        Me.lblVerse.Font = New System.Drawing.Font("Alvi Nastaleeq", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerse.Location = New System.Drawing.Point(15, 267)
        Me.lblVerse.Multiline = True
        Me.lblVerse.Name = "lblVerse"
        Me.lblVerse.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVerse.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblVerse.Size = New System.Drawing.Size(641, 157)
        Me.lblVerse.TabIndex = 10
        '
        'Daily_Quran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 458)
        Me.Controls.Add(Me.lblVerse)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblAyat)
        Me.Controls.Add(Me.txtVerseID)
        Me.Controls.Add(Me.cmbSurah)
        Me.Controls.Add(Me.lblSurah)
        Me.Controls.Add(Me.lblAVerse)
        Me.MaximizeBox = False
        Me.Name = "Daily_Quran"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daily_Quran"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSurah As System.Windows.Forms.RichTextBox
    Friend WithEvents cmbSurah As System.Windows.Forms.ComboBox
    Friend WithEvents txtVerseID As System.Windows.Forms.TextBox
    Friend WithEvents lblAyat As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAVerse As System.Windows.Forms.RichTextBox
    Friend WithEvents lblVerse As System.Windows.Forms.TextBox
End Class
