Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("بِسْمِ اللّٰهِ الرَّحْمٰنِ الرَّحِيْمِ     Ǻ۝")>  _
        Public Property lblAVerse() As String
            Get
                Return CType(Me("lblAVerse"),String)
            End Get
            Set
                Me("lblAVerse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("اللہ کے نام سے جو رحمان و رحیم ہے۔ (1)")>  _
        Public Property lblVerse() As String
            Get
                Return CType(Me("lblVerse"),String)
            End Get
            Set
                Me("lblVerse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("In the name of Allah, the Merciful, the Compassionate")>  _
        Public Property lblEVerse() As String
            Get
                Return CType(Me("lblEVerse"),String)
            End Get
            Set
                Me("lblEVerse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property lblAyat() As String
            Get
                Return CType(Me("lblAyat"),String)
            End Get
            Set
                Me("lblAyat") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1 - الفاتحة")>  _
        Public Property cmbSurah() As String
            Get
                Return CType(Me("cmbSurah"),String)
            End Get
            Set
                Me("cmbSurah") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1 - الفاتحة")>  _
        Public Property lstSurah() As String
            Get
                Return CType(Me("lstSurah"),String)
            End Get
            Set
                Me("lstSurah") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property txtVerseID() As String
            Get
                Return CType(Me("txtVerseID"),String)
            End Get
            Set
                Me("txtVerseID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Muhammadi Bold Font, 21pt")>  _
        Public Property lblAVerse_font() As Global.System.Drawing.Font
            Get
                Return CType(Me("lblAVerse_font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("lblAVerse_font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Alvi Nastaleeq, 18pt")>  _
        Public Property lblVerse_font() As Global.System.Drawing.Font
            Get
                Return CType(Me("lblVerse_font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("lblVerse_font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Trebuchet MS, 18pt")>  _
        Public Property lblEVerse_font() As Global.System.Drawing.Font
            Get
                Return CType(Me("lblEVerse_font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("lblEVerse_font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property lblAVerse_color() As Global.System.Drawing.Color
            Get
                Return CType(Me("lblAVerse_color"),Global.System.Drawing.Color)
            End Get
            Set
                Me("lblAVerse_color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property lblVerse_color() As Global.System.Drawing.Color
            Get
                Return CType(Me("lblVerse_color"),Global.System.Drawing.Color)
            End Get
            Set
                Me("lblVerse_color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property lblEVerse_color() As Global.System.Drawing.Color
            Get
                Return CType(Me("lblEVerse_color"),Global.System.Drawing.Color)
            End Get
            Set
                Me("lblEVerse_color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000, 740")>  _
        Public Property MainFormSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("MainFormSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("MainFormSize") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Al_Quran_Project.My.MySettings
            Get
                Return Global.Al_Quran_Project.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
