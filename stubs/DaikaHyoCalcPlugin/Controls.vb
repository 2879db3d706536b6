' Stand-in for the host plug-in library's controls: each is the Janus control beneath it plus the
' properties that the plug-in's designers set. Message shows in MessageLabelCommand while the control
' has the mouse or the focus.
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports Janus.Windows.Ribbon

Friend Module ucMessage
    Friend Sub Attach(ByVal control As Control, ByVal message As Func(Of String), ByVal label As Func(Of LabelCommand))
        Dim WkShow As EventHandler = Sub() If label() IsNot Nothing Then label().Text = message()
        Dim WkHide As EventHandler = Sub() If label() IsNot Nothing Then label().Text = ""
        AddHandler control.MouseEnter, WkShow
        AddHandler control.Enter, WkShow
        AddHandler control.MouseLeave, WkHide
        AddHandler control.Leave, WkHide
    End Sub
End Module

Public Class ucButton
    Inherits Janus.Windows.EditControls.UIButton

    Public Sub New()
        ucMessage.Attach(Me, Function() Message, Function() MessageLabelCommand)
    End Sub

    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
    Public Property DualText As String
    Public Property DualTextFont As Font
    Public Property DualTextLocation As Point
    ''' <summary>A filler: clicking it does nothing.</summary>
    Public Property DummyButton As Boolean

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        If Not DummyButton Then MyBase.OnClick(e)
    End Sub
End Class

Public Class ucComboBox
    Inherits Janus.Windows.EditControls.UIComboBox

    Public Enum Action
        Tab
        SelectAll
    End Enum

    Public Sub New()
        ucMessage.Attach(Me, Function() Message, Function() MessageLabelCommand)
    End Sub

    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
    Public Property ForcusAction As Action
    Public Property Initialize As Boolean

    ''' <summary>Selects the first item.</summary>
    Public Sub SelectStdItem()
        SelectedIndex = 0
    End Sub

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        MyBase.OnEnter(e)
        If ForcusAction = Action.SelectAll Then SelectAll()
    End Sub
End Class

Public Class ucNumericEditBox
    Inherits Janus.Windows.GridEX.EditControls.NumericEditBox

    Public Enum Action
        Tab
        SelectAll
    End Enum

    Public Sub New()
        ucMessage.Attach(Me, Function() Message, Function() MessageLabelCommand)
    End Sub

    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
    Public Property ForcusAction As Action
    Public Property SkipByLength As Boolean

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        MyBase.OnEnter(e)
        If ForcusAction = Action.SelectAll Then SelectAll()
    End Sub
End Class

Public Class ucGroupBox
    Inherits Janus.Windows.EditControls.UIGroupBox

    Public Property FadeIn As Boolean
    Public Property MinimumHeight As Integer
    Public Property MinimumWidth As Integer
    Public Property SizeStep As Integer
    Public Property TimeStep As Integer
    Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle
    Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
End Class

Public Class ucPanelAutoFit
    Inherits Panel
End Class

''' <summary>A tab that records the pages shown, from InitPageRecord on, so that PrevPage goes back.</summary>
Public Class ucTab
    Inherits Janus.Windows.UI.Tab.UITab

    Private ReadOnly WkRecord As New List(Of Janus.Windows.UI.Tab.UITabPage)
    Private WkGoingBack As Boolean

    Public Sub InitPageRecord()
        WkRecord.Clear()
        WkRecord.Add(SelectedTab)
    End Sub

    ''' <summary>Goes back to the page shown before the current one; nothing when there is none.</summary>
    Public Sub PrevPage()
        If WkRecord.Count < 2 Then Exit Sub
        WkRecord.RemoveAt(WkRecord.Count - 1)
        WkGoingBack = True
        Try
            SelectedTab = WkRecord(WkRecord.Count - 1)
        Finally
            WkGoingBack = False
        End Try
    End Sub

    Protected Overrides Sub OnSelectedTabChanged(ByVal e As Janus.Windows.UI.Tab.TabEventArgs)
        If Not WkGoingBack Then WkRecord.Add(e.Page)
        MyBase.OnSelectedTabChanged(e)
    End Sub
End Class

''' <summary>
''' A grid that shows its rows in the order of its SortID column, moves the current row up and down by
''' swapping SortIDs, and raises EditExistingRow on a double-click or Enter on a row.
''' </summary>
Public Class ucGridEx
    Inherits Janus.Windows.GridEX.GridEX

    Public Event EditExistingRow()

    Public Sub New()
        ucMessage.Attach(Me, Function() Message, Function() MessageLabelCommand)
    End Sub

    Public Property Message As String
    Public Property MessageLabelCommand As LabelCommand
    Public Property MessageObject As Object
    Public Property MessageToolStripStatusLabel As ToolStripStatusLabel
    Public Property SortID As String
    Public Property CtrlColumn As Object
    Public Property DataFont As Font
    Public Property HeaderFont As Font
    Public Property HeaderPrint As Boolean
    Public Property LeftMargin As Single
    Public Property TopMargin As Single
    Public Property PrintHeight As Single
    Public Property PrintWidth As Single
    Public Property RowHeight As Integer
    Public Property TagCount As Integer
    Public Property TagLine As Boolean

    Public Sub UpRowBySortID()
        SwapSortID(-1)
    End Sub

    Public Sub DownRowBySortID()
        SwapSortID(1)
    End Sub

    ''' <summary>Swaps the current row's SortID with that of the row offset from it; nothing past either end.</summary>
    Private Sub SwapSortID(ByVal offset As Integer)
        Dim WkRow As Janus.Windows.GridEX.GridEXRow = GetRow()
        If WkRow Is Nothing Then Exit Sub
        Dim WkIndex As Integer = Enumerable.Range(0, RowCount).First(Function(i) GetRow(i) Is WkRow) + offset
        If WkIndex < 0 OrElse WkIndex >= RowCount Then Exit Sub
        Dim WkOther As DataRow = GetRow(WkIndex).DataRow
        Dim WkSortID As Object = WkRow.DataRow(SortID)
        WkRow.DataRow(SortID) = WkOther(SortID)
        WkOther(SortID) = WkSortID
    End Sub

    Protected Overrides Function GetView() As DataView
        Dim WkView As DataView = MyBase.GetView()
        If WkView IsNot Nothing AndAlso Not String.IsNullOrEmpty(SortID) AndAlso WkView.Table.Columns.Contains(SortID) Then WkView.Sort = SortID
        Return WkView
    End Function

    Protected Overrides Sub OnRowActivated()
        RaiseEvent EditExistingRow()
    End Sub
End Class
