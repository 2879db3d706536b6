' Stand-in for the Janus.Windows.GridEX grid library, which no registry serves: only the members that
' the plug-in and the host-library stand-in use, built on the Windows Forms DataGridView and TextBox.
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

Namespace GridEX

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum HideSelection
        Highlight
    End Enum

    Public Enum VisualStyle
        OfficeXP
        Office2007
    End Enum

    Public Enum Office2007ColorScheme
        Black
    End Enum

    Public Class GridEXFormatStyle
        Public Property BackColor As Color
    End Class

    ''' <summary>
    ''' The grid's columns. LayoutString holds one column a line, "Key=Caption"; a key that the bound
    ''' data has not got is an unbound column, filled per row by LoadingRow.
    ''' </summary>
    Public Class GridEXLayout
        Public Property LayoutString As String
    End Class

    Public Class GridEXCell
        Public Property Value As Object
    End Class

    Public Class GridEXRow
        Private ReadOnly WkCells As New Dictionary(Of String, GridEXCell)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal dataRow As DataRow)
            Me.DataRow = dataRow
        End Sub

        ''' <summary>The bound row this grid row shows.</summary>
        Public ReadOnly Property DataRow As DataRow

        Public ReadOnly Property Cells(ByVal key As String) As GridEXCell
            Get
                If Not WkCells.ContainsKey(key) Then WkCells(key) = New GridEXCell
                Return WkCells(key)
            End Get
        End Property
    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs

        Public Sub New(ByVal row As GridEXRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridEXRow
    End Class

    ''' <summary>
    ''' Shows a bound DataView, one grid row a data row, reloaded whenever the view changes. The
    ''' current row is kept across reloads, rebinding included, while it is still in the data.
    ''' </summary>
    Public Class GridEX
        Inherits UserControl
        Implements ISupportInitialize

        Public Event LoadingRow(ByVal sender As Object, ByVal e As RowLoadEventArgs)

        Private ReadOnly WkGrid As New InnerGrid
        Private ReadOnly WkRows As New List(Of GridEXRow)
        Private WkKeys As String() = {}
        Private WkView As DataView
        Private WkDataSource As Object
        Private WkDataMember As String
        Private WkLayout As GridEXLayout
        Private WkCurrent As DataRow
        Private WkPosition As Integer = -1
        Private WkInitializing As Boolean
        Private WkLoading As Boolean

        Public Sub New()
            WkGrid.Dock = DockStyle.Fill
            WkGrid.ReadOnly = True
            WkGrid.AllowUserToAddRows = False
            WkGrid.AllowUserToDeleteRows = False
            WkGrid.RowHeadersVisible = False
            WkGrid.MultiSelect = False
            WkGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            WkGrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            AddHandler WkGrid.CurrentCellChanged, AddressOf WkGrid_CurrentCellChanged
            AddHandler WkGrid.CellDoubleClick, Sub(sender, e) If e.RowIndex >= 0 Then OnRowActivated()
            Controls.Add(WkGrid)
        End Sub

        ''' <summary>
        ''' These settings are only stored in this stub and change nothing, and the grid stays
        ''' read-only with a single full-row selection whatever AllowEdit holds; in the library they
        ''' govern editing, row colours, column sizing, the group-by box and the look of the grid.
        ''' </summary>
        Public Property AllowEdit As InheritableBoolean
        Public Property AlternatingColors As Boolean
        Public ReadOnly Property AlternatingRowFormatStyle As New GridEXFormatStyle
        Public Property ColumnAutoResize As Boolean
        Public Property ColumnSetHeaders As InheritableBoolean
        Public Property EmptyRows As Boolean
        Public Property GroupByBoxVisible As Boolean
        Public Property HideSelection As HideSelection
        Public Property Hierarchical As Boolean
        Public ReadOnly Property SelectedFormatStyle As New GridEXFormatStyle
        Public Property VisualStyle As VisualStyle
        Public Property Office2007ColorScheme As Office2007ColorScheme

        Public Property DataSource As Object
            Get
                Return WkDataSource
            End Get
            Set(ByVal value As Object)
                WkDataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return WkDataMember
            End Get
            Set(ByVal value As String)
                WkDataMember = value
                Rebind()
            End Set
        End Property

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return WkLayout
            End Get
            Set(ByVal value As GridEXLayout)
                WkLayout = value
                WkGrid.Columns.Clear()
                Dim WkKeyList As New List(Of String)
                For Each WkLine As String In value.LayoutString.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    Dim WkPair As String() = WkLine.Split("="c)
                    WkKeyList.Add(WkPair(0).Trim())
                    WkGrid.Columns.Add(WkPair(0).Trim(), WkPair(1).Trim())
                Next
                WkKeys = WkKeyList.ToArray()
                Rebind()
            End Set
        End Property

        Public Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            WkDataSource = dataSource
            WkDataMember = dataMember
            Rebind()
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return WkRows.Count
            End Get
        End Property

        Public Function GetRow(ByVal index As Integer) As GridEXRow
            Return WkRows(index)
        End Function

        ''' <summary>The current row, or Nothing when there is none.</summary>
        Public Function GetRow() As GridEXRow
            If WkPosition < 0 Then Return Nothing
            Return WkRows(WkPosition)
        End Function

        ''' <summary>The view the grid shows: a DataView, or a DataSet's table named by DataMember (its first table when none is named).</summary>
        Protected Overridable Function GetView() As DataView
            Dim WkSet As DataSet = TryCast(WkDataSource, DataSet)
            If WkSet Is Nothing Then Return TryCast(WkDataSource, DataView)
            If String.IsNullOrEmpty(WkDataMember) Then
                If WkSet.Tables.Count = 0 Then Return Nothing
                Return WkSet.Tables(0).DefaultView
            End If
            Return WkSet.Tables(WkDataMember).DefaultView
        End Function

        ''' <summary>A double-click on a row, or Enter on the current row.</summary>
        Protected Overridable Sub OnRowActivated()
        End Sub

        Private Sub Rebind()
            If WkInitializing Then Exit Sub
            If WkView IsNot Nothing Then RemoveHandler WkView.ListChanged, AddressOf WkView_ListChanged
            WkView = GetView()
            If WkView IsNot Nothing Then AddHandler WkView.ListChanged, AddressOf WkView_ListChanged
            LoadRows()
        End Sub

        Private Sub WkView_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            LoadRows()
        End Sub

        Private Sub LoadRows()
            WkRows.Clear()
            If WkView IsNot Nothing Then
                For Each WkRowView As DataRowView In WkView
                    Dim WkRow As New GridEXRow(WkRowView.Row)
                    For Each WkColumn As DataColumn In WkView.Table.Columns
                        WkRow.Cells(WkColumn.ColumnName).Value = WkRowView(WkColumn.ColumnName)
                    Next
                    RaiseEvent LoadingRow(Me, New RowLoadEventArgs(WkRow))
                    WkRows.Add(WkRow)
                Next
            End If
            WkPosition = WkRows.FindIndex(Function(r) r.DataRow Is WkCurrent)
            If WkPosition < 0 AndAlso WkRows.Count > 0 Then WkPosition = 0
            If WkPosition >= 0 Then WkCurrent = WkRows(WkPosition).DataRow
            WkLoading = True
            Try
                WkGrid.Rows.Clear()
                If WkKeys.Length = 0 Then Exit Sub
                For Each WkRow As GridEXRow In WkRows
                    WkGrid.Rows.Add(Array.ConvertAll(WkKeys, Function(k) WkRow.Cells(k).Value))
                Next
                If WkPosition >= 0 Then WkGrid.CurrentCell = WkGrid.Rows(WkPosition).Cells(0)
            Finally
                WkLoading = False
            End Try
        End Sub

        Private Sub WkGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If WkLoading OrElse WkGrid.CurrentCell Is Nothing Then Exit Sub
            WkPosition = WkGrid.CurrentCell.RowIndex
            WkCurrent = WkRows(WkPosition).DataRow
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            WkInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            WkInitializing = False
            Rebind()
        End Sub

        ''' <summary>The grid on screen; Enter on it activates the current row.</summary>
        Private Class InnerGrid
            Inherits DataGridView

            Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
                If keyData = Keys.Enter AndAlso CurrentRow IsNot Nothing Then
                    CType(Parent, GridEX).OnRowActivated()
                    Return True
                End If
                Return MyBase.ProcessCmdKey(msg, keyData)
            End Function
        End Class
    End Class

End Namespace

Namespace GridEX.EditControls

    ''' <summary>A text box holding a Decimal Value, 0 when emptied; ValueChanged follows every change, typed or set by code.</summary>
    Public Class NumericEditBox
        Inherits TextBox

        Public Event ValueChanged As EventHandler

        Private WkValue As Decimal
        Private WkSyncing As Boolean

        Public Property VisualStyle As VisualStyle
        Public Property Office2007ColorScheme As Office2007ColorScheme

        Public Property Value As Decimal
            Get
                Return WkValue
            End Get
            Set(ByVal value As Decimal)
                Dim WkChanged As Boolean = value <> WkValue
                WkValue = value
                If Not WkSyncing Then
                    WkSyncing = True
                    Try
                        Text = value.ToString()
                    Finally
                        WkSyncing = False
                    End Try
                End If
                If WkChanged Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim WkTyped As Decimal
            If WkSyncing OrElse Not (Text = "" OrElse Decimal.TryParse(Text, WkTyped)) Then Exit Sub
            WkSyncing = True
            Try
                Value = WkTyped
            Finally
                WkSyncing = False
            End Try
        End Sub
    End Class

End Namespace
