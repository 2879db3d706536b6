' Stand-in for the Janus.Windows.Ribbon library (status bar, its commands and the form adorner), which
' no registry serves: only the members that the plug-in and the host-library stand-in use, built on
' the Windows Forms StatusStrip.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Ribbon

    Public Enum Office2007ColorScheme
        Black
        Blue
    End Enum

    ''' <summary>A command shown on a status bar as a label of its Text.</summary>
    Public Class CommandBase
        Inherits Component

        Friend ReadOnly Item As New ToolStripStatusLabel

        Public Property Key As String
        Public Property Name As String

        Public Property Text As String
            Get
                Return Item.Text
            End Get
            Set(ByVal value As String)
                Item.Text = value
            End Set
        End Property
    End Class

    Public Class SuperTipSettings
        Public Property ImageListProvider As Object
    End Class

    Public Class LabelCommand
        Inherits CommandBase

        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
    End Class

    Public Class CommandCollection
        Inherits ObjectModel.Collection(Of CommandBase)

        Private ReadOnly WkOwner As ToolStrip

        Friend Sub New(ByVal owner As ToolStrip)
            WkOwner = owner
        End Sub

        Public Sub AddRange(ByVal commands As CommandBase())
            For Each WkCommand As CommandBase In commands
                Add(WkCommand)
                WkOwner.Items.Add(WkCommand.Item)
            Next
        End Sub
    End Class

    Public Class SuperTipComponent
        Public Property AutoPopDelay As Integer
        Public Property ImageList As ImageList
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public Sub New()
            LeftPanelCommands = New CommandCollection(Me)
        End Sub

        Public ReadOnly Property LeftPanelCommands As CommandCollection
        Public ReadOnly Property SuperTipComponent As New SuperTipComponent
        ''' <summary>
        ''' The image size, colour scheme, tool-tip and text-rendering settings are only stored in
        ''' this stub and change nothing on screen; in the library they set how the status bar is
        ''' drawn.
        ''' </summary>
        Public Property ImageSize As Size
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color
        Public Property ShowToolTips As Boolean
        Public Property UseCompatibleTextRendering As Boolean
    End Class

    Public Class OfficeFormAdorner
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As Form
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
