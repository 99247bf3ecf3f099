' Stand-in for the DevExpress ribbon, bar, docking and editor controls, which no registry here serves.
' It is not the vendor's library: it holds only the members that Quran_Main and its designer use,
' built on plain Windows Forms controls so that the window and its jobs run.

Namespace DevExpress.XtraBars.Ribbon

    ''' <summary>The main window's base class: a plain form.</summary>
    Public Class RibbonForm
        Inherits Form
    End Class

    ''' <summary>The ribbon: a strip of tabs along the top of the form, one tab a page.</summary>
    Public Class RibbonControl
        Inherits TabControl

        Public Sub New()
            Dock = DockStyle.Top
            Height = 104
        End Sub

        Public ReadOnly Property Pages() As TabPageCollection
            Get
                Return TabPages
            End Get
        End Property
    End Class

    ''' <summary>A ribbon page, its groups side by side from the left.</summary>
    Public Class RibbonPage
        Inherits TabPage
        Private ReadOnly groupPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}

        Public Sub New()
            Controls.Add(groupPanel)
        End Sub

        Public ReadOnly Property Groups() As ControlCollection
            Get
                Return groupPanel.Controls
            End Get
        End Property
    End Class

    ''' <summary>A captioned group of buttons on a ribbon page.</summary>
    Public Class RibbonPageGroup
        Inherits GroupBox
        Private ReadOnly itemPanel As New FlowLayoutPanel With {.Location = New Point(3, 16), .AutoSize = True, .WrapContents = False}

        Public Sub New()
            AutoSize = True
            Controls.Add(itemPanel)
        End Sub

        Public ReadOnly Property ItemLinks() As ControlCollection
            Get
                Return itemPanel.Controls
            End Get
        End Property
    End Class

    Public Class RibbonStatusBar
        Inherits Component
    End Class

    Public Class ApplicationMenu
        Inherits Component
    End Class

End Namespace

Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A ribbon button: a click raises ItemClick.</summary>
    Public Class BarButtonItem
        Inherits Button

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            MinimumSize = New Size(0, 40)
        End Sub

        Public Property Caption() As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs())
        End Sub
    End Class

    Public Class BarAndDockingController
        Inherits Component
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking

    Public Class DockManager
        Inherits Component
    End Class

    ''' <summary>
    ''' A panel docked to a side of the form under a caption bar. The bar's close button hides the
    ''' panel; Show() brings it back in the same place.
    ''' </summary>
    Public Class DockPanel
        Inherits Panel
        Private ReadOnly captionBar As New Label With {.Dock = DockStyle.Top, .Height = 20, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly closeButton As New Button With {.Dock = DockStyle.Right, .Width = 22, .Text = "x", .FlatStyle = FlatStyle.Flat}

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            captionBar.Controls.Add(closeButton)
            Controls.Add(captionBar)
            AddHandler closeButton.Click, Sub() Hide()
        End Sub

        Public Overrides Property Text() As String
            Get
                Return captionBar.Text
            End Get
            Set(ByVal value As String)
                captionBar.Text = value
            End Set
        End Property

        ' The caption bar goes to the back so that it is docked before the container fills the rest.
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            captionBar.SendToBack()
        End Sub
    End Class

    ''' <summary>The client area of a DockPanel.</summary>
    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class PanelControl
        Inherits Panel
    End Class

    Public Class LabelControl
        Inherits Label
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class DefaultLookAndFeel
        Inherits Component
    End Class

End Namespace
