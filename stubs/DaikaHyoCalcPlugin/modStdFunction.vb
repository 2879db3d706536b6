' Stand-in for the host plug-in library's modStdFunction.
Imports System.Data

Public Module modStdFunction

    ''' <summary>Rounds half away from zero to the given decimal places.</summary>
    Public Function OrRound(ByVal value As Decimal, ByVal digits As Integer) As Decimal
        Return Math.Round(value, digits, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>Replaces the row's nulls with an empty text or zero, so that it can be read as it is.</summary>
    Public Sub OrValidate(ByVal row As DataRow)
        For Each WkColumn As DataColumn In row.Table.Columns
            If row.IsNull(WkColumn) Then
                row(WkColumn) = If(WkColumn.DataType Is GetType(String), "", Activator.CreateInstance(WkColumn.DataType))
            End If
        Next
    End Sub

    ''' <summary>The next free id of the column: its largest value plus one, or 1 in an empty table.</summary>
    Public Function getNewID(ByVal table As DataTable, ByVal column As String) As Integer
        Dim WkMax As Object = table.Compute("Max(" & column & ")", Nothing)
        Return If(IsDBNull(WkMax), 1, CInt(WkMax) + 1)
    End Function
End Module
