' Stand-in for the Janus.Windows.EditControls library (buttons, combo boxes, group boxes), which no
' registry serves: only the members that the plug-in and the host-library stand-in use, built on the
' Windows Forms Button, ComboBox and GroupBox.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace EditControls

    Public Enum ImageHorizontalAlignment
        Near
        Far
    End Enum

    Public Enum ImageVerticalAlignment
        Center
        Far
    End Enum

    Public Enum ComboStyle
        DropDownList
    End Enum

    Public Class UIButton
        Inherits Button

        Private WkIcon As Icon

        Public Property ImageHorizontalAlignment As ImageHorizontalAlignment
        Public Property ImageVerticalAlignment As ImageVerticalAlignment
        Public Property ImageSize As Size
        Public Property VisualStyle As UI.VisualStyle
        Public Property Office2007ColorScheme As UI.Office2007ColorScheme

        Public Property Icon As Icon
            Get
                Return WkIcon
            End Get
            Set(ByVal value As Icon)
                WkIcon = value
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property
    End Class

    Public Class UIComboBoxItem
        Public Sub New(ByVal text As String, ByVal value As Object)
            Me.Text = text
            Me.Value = value
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property Value As Object

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class UIComboBoxItemCollection
        Private ReadOnly WkItems As ComboBox.ObjectCollection

        Friend Sub New(ByVal items As ComboBox.ObjectCollection)
            WkItems = items
        End Sub

        Public Sub Add(ByVal text As String, ByVal value As Object)
            WkItems.Add(New UIComboBoxItem(text, value))
        End Sub

        Public Sub Clear()
            WkItems.Clear()
        End Sub
    End Class

    ''' <summary>A list of text and value items; Text and SelectedValue select an item when set.</summary>
    Public Class UIComboBox
        Inherits ComboBox

        Public Shadows Event SelectedValueChanged As EventHandler

        Public Sub New()
            Items = New UIComboBoxItemCollection(MyBase.Items)
        End Sub

        Public Shadows ReadOnly Property Items As UIComboBoxItemCollection
        Public Property VisualStyle As UI.VisualStyle
        Public Property Office2007ColorScheme As UI.Office2007ColorScheme

        Public Property ComboStyle As ComboStyle
            Get
                ' The getter always gives DropDownList and the setter ignores its value, always
                ' making the list drop-down only, in this stub; the library's ComboStyle keeps and
                ' applies the style that was set.
                Return ComboStyle.DropDownList
            End Get
            Set(ByVal value As ComboStyle)
                DropDownStyle = ComboBoxStyle.DropDownList
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(SelectedItem Is Nothing, "", SelectedItem.ToString())
            End Get
            Set(ByVal value As String)
                SelectedIndex = FindStringExact(value)
            End Set
        End Property

        ''' <summary>The selected item's value; set, it selects the item whose value is numerically equal.</summary>
        Public Shadows Property SelectedValue As Object
            Get
                Return If(SelectedItem Is Nothing, Nothing, CType(SelectedItem, UIComboBoxItem).Value)
            End Get
            Set(ByVal value As Object)
                For WkIndex As Integer = 0 To MyBase.Items.Count - 1
                    If CDbl(CType(MyBase.Items(WkIndex), UIComboBoxItem).Value) = CDbl(value) Then SelectedIndex = WkIndex
                Next
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedValueChanged(Me, e)
        End Sub
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
