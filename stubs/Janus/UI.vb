' Stand-in for the Janus.Windows.UI library (tabs, panels and their styles), which no registry serves:
' only the members that the plug-in and the host-library stand-in use, built on Windows Forms panels.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace UI

    Public Enum Office2007ColorScheme
        Black
        Blue
        Silver
    End Enum

    Public Enum VisualStyle
        Office2003
        Office2007
    End Enum

End Namespace

Namespace UI.Dock

    Public Enum PanelVisualStyle
        Office2003
    End Enum

End Namespace

Namespace UI.Tab

    Public Enum TabVisualStyle
        VisualStudio2005
        Office2007
    End Enum

    Public Class TabEventArgs
        Inherits EventArgs

        Public Sub New(ByVal page As UITabPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As UITabPage
    End Class

    Public Class UITabPage
        Inherits Panel
    End Class

    Public Class UITabPageCollection
        Inherits ObjectModel.Collection(Of UITabPage)

        Private ReadOnly WkOwner As UITab

        Friend Sub New(ByVal owner As UITab)
            WkOwner = owner
        End Sub

        Public Sub AddRange(ByVal pages As UITabPage())
            For Each WkPage As UITabPage In pages
                Add(WkPage)
                WkOwner.AddPage(WkPage)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Shows one page at a time under a row of page headers. The first page added becomes selected,
    ''' once initialisation has ended, and that raises SelectedTabChanged like any other change.
    ''' </summary>
    Public Class UITab
        Inherits Panel
        Implements ISupportInitialize

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs)

        Private ReadOnly WkHeaders As New ToolStrip
        Private WkSelected As UITabPage
        Private WkInitializing As Boolean

        Public Sub New()
            TabPages = New UITabPageCollection(Me)
            WkHeaders.GripStyle = ToolStripGripStyle.Hidden
            Controls.Add(WkHeaders)
        End Sub

        Public ReadOnly Property TabPages As UITabPageCollection
        ''' <summary>
        ''' VisualStyle and Office2007ColorScheme are only stored in this stub and leave the plain
        ''' ToolStrip headers as they are; in the library they set how the tabs are drawn.
        ''' </summary>
        Public Property VisualStyle As TabVisualStyle
        Public Property Office2007ColorScheme As UI.Office2007ColorScheme

        Public Property ShowTabs As Boolean
            Get
                Return WkHeaders.Visible
            End Get
            Set(ByVal value As Boolean)
                WkHeaders.Visible = value
            End Set
        End Property

        Public Property SelectedTab As UITabPage
            Get
                Return WkSelected
            End Get
            Set(ByVal value As UITabPage)
                If value Is WkSelected Then Exit Property
                WkSelected = value
                For Each WkPage As UITabPage In TabPages
                    WkPage.Visible = WkPage Is value
                Next
                OnSelectedTabChanged(New TabEventArgs(value))
            End Set
        End Property

        Protected Overridable Sub OnSelectedTabChanged(ByVal e As TabEventArgs)
            RaiseEvent SelectedTabChanged(Me, e)
        End Sub

        Friend Sub AddPage(ByVal page As UITabPage)
            page.Dock = DockStyle.Fill
            page.Visible = False
            Controls.Add(page)
            page.BringToFront()
            WkHeaders.Items.Add(New ToolStripButton(page.Text, Nothing, Sub() SelectedTab = page))
            If Not WkInitializing AndAlso WkSelected Is Nothing Then SelectedTab = page
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            WkInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            WkInitializing = False
            If WkSelected Is Nothing AndAlso TabPages.Count > 0 Then SelectedTab = TabPages(0)
        End Sub
    End Class

End Namespace
