''' <summary>
''' 土質の型指定されたデータセット
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dstDoshitsu
    Inherits Global.System.Data.DataSet

    Private tableDoshitsu As DoshitsuDataTable

    Public Sub New()
        MyBase.New()
        ' The constructor builds the table and adds it to the set, so Doshitsu is never Nothing
        ' once the set exists.
        Me.InitClass()
    End Sub

    Public ReadOnly Property Doshitsu() As DoshitsuDataTable
        Get
            Return Me.tableDoshitsu
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dstDoshitsu"
        Me.tableDoshitsu = New DoshitsuDataTable()
        ' Adding the table to Tables puts it in the set's collection, alongside the Doshitsu
        ' property that returns it.
        MyBase.Tables.Add(Me.tableDoshitsu)
    End Sub

    ''' <summary>
    ''' 土質の行: 並び順 sortId、土質コード Doshitsu (11～44)、削孔長 Length (m)
    ''' </summary>
    Partial Public Class DoshitsuDataTable
        Inherits Global.System.Data.DataTable

        Private columnsortId As Global.System.Data.DataColumn

        Private columnDoshitsu As Global.System.Data.DataColumn

        Private columnLength As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New("Doshitsu")
            ' The row properties find these columns by the stored DataColumn objects, not by
            ' position, so the order of these Add calls does not matter to them.
            Me.columnsortId = MyBase.Columns.Add("sortId", GetType(Integer))
            ' Soil codes are whole numbers but are held as Double. The row's Doshitsu property
            ' reads and writes this same type.
            Me.columnDoshitsu = MyBase.Columns.Add("Doshitsu", GetType(Double))
            Me.columnLength = MyBase.Columns.Add("Length", GetType(Single))
        End Sub

        Public ReadOnly Property sortIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsortId
            End Get
        End Property

        Public ReadOnly Property DoshitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoshitsu
            End Get
        End Property

        Public ReadOnly Property LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength
            End Get
        End Property

        ''' <summary>
        ''' This override makes NewRow build a DoshitsuRow, which lets callers cast the result of
        ''' NewRow to DoshitsuRow and use its typed properties.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DoshitsuRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DoshitsuRow)
        End Function
    End Class

    Partial Public Class DoshitsuRow
        Inherits Global.System.Data.DataRow

        Private tableDoshitsu As DoshitsuDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once here so each property can reach its column without
            ' casting Table again.
            Me.tableDoshitsu = CType(Me.Table, DoshitsuDataTable)
        End Sub

        Public Property sortId() As Integer
            Get
                ' A new row's cells hold DBNull until they are set, and this CType fails on
                ' DBNull, so sortId must be assigned before it is read. The same holds for
                ' Doshitsu and Length.
                Return CType(Me(Me.tableDoshitsu.sortIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDoshitsu.sortIdColumn) = value
            End Set
        End Property

        Public Property Doshitsu() As Double
            Get
                Return CType(Me(Me.tableDoshitsu.DoshitsuColumn), Double)
            End Get
            Set(ByVal value As Double)
                Me(Me.tableDoshitsu.DoshitsuColumn) = value
            End Set
        End Property

        Public Property Length() As Single
            Get
                Return CType(Me(Me.tableDoshitsu.LengthColumn), Single)
            End Get
            Set(ByVal value As Single)
                Me(Me.tableDoshitsu.LengthColumn) = value
            End Set
        End Property
    End Class
End Class
