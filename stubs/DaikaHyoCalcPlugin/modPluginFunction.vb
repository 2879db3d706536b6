' Stand-in for the host plug-in library's modPluginFunction. The host's tables it works on:
' SekoLineItem (ID, SekoItemID, Quantity), SekoItem (ID, Name, Unit) and
' SettingValue (PluginName, ItemName, Value, SekoItemID).
Imports System.Data
Imports System.IO
Imports Janus.Windows.GridEX

Public Module modPluginFunction

    ''' <summary>The host's settings file, beside the host program.</summary>
    Private ReadOnly SettingFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PluginSetting.xml")

    Public Sub ReadPluginSetting(ByVal ds As dstPluginSetting)
        If File.Exists(SettingFile) Then ds.ReadXml(SettingFile)
    End Sub

    Public Sub WritePluginSetting(ByVal ds As dstPluginSetting)
        ds.WriteXml(SettingFile)
    End Sub

    ''' <summary>Lists the names of the line items the grid shows, and selects the one saved for the role.</summary>
    Public Sub SetComboBox(ByVal ds As dstPluginSetting, ByVal grid As ucGridEx, ByVal combo As ucComboBox, ByVal role As [Enum])
        combo.Items.Clear()
        For WkIndex As Integer = 0 To grid.RowCount - 1
            combo.Items.Add(grid.GetRow(WkIndex).Cells("Name").Value, grid.GetRow(WkIndex).Cells("ID").Value)
        Next
        Dim WkRow As DataRow = ds.Tables("PluginSetting").Rows.Find(RoleKey(role))
        If WkRow IsNot Nothing Then combo.Text = WkRow("ItemName")
    End Sub

    Public Sub RecordComboBox(ByVal ds As dstPluginSetting, ByVal combo As ucComboBox, ByVal role As [Enum])
        Dim WkTable As DataTable = ds.Tables("PluginSetting")
        Dim WkRow As DataRow = WkTable.Rows.Find(RoleKey(role))
        If WkRow Is Nothing Then
            WkTable.Rows.Add(RoleKey(role), combo.Text)
        Else
            WkRow("ItemName") = combo.Text
        End If
    End Sub

    ''' <summary>The roles of different groups may share a number, so a role is keyed by its group and name.</summary>
    Private Function RoleKey(ByVal role As [Enum]) As String
        Return role.GetType().Name & "." & role.ToString()
    End Function

    Public Function GetSettingValueRow(ByVal table As DataTable, ByVal pluginName As String) As DataRow()
        Return table.Rows.Cast(Of DataRow)().Where(Function(r) Equals(r("PluginName"), pluginName)).ToArray()
    End Function

    ''' <summary>Sets the value of the plug-in's row of that item, or adds one.</summary>
    Public Sub RecordSettingValue(ByVal table As DataTable, ByVal rows As DataRow(), ByVal pluginName As String, ByVal itemName As String, ByVal value As Object, ByVal sekoItemID As Integer)
        Dim WkRow As DataRow = rows.FirstOrDefault(Function(r) Equals(r("ItemName"), itemName))
        If WkRow Is Nothing Then
            table.Rows.Add(pluginName, itemName, If(value, DBNull.Value), sekoItemID)
        Else
            WkRow("Value") = If(value, DBNull.Value)
        End If
    End Sub

    ''' <summary>Sets the quantity of the line items of that name in the table the grid shows.</summary>
    Public Sub UpDateSekoLineItem(ByVal table As DataTable, ByVal grid As ucGridEx, ByVal itemName As String, ByVal quantity As Decimal)
        For WkIndex As Integer = 0 To grid.RowCount - 1
            If Equals(grid.GetRow(WkIndex).Cells("Name").Value, itemName) Then
                table.Rows.Find(grid.GetRow(WkIndex).Cells("ID").Value)("Quantity") = quantity
            End If
        Next
    End Sub

    ''' <summary>Fills a line item row's name and unit from its item.</summary>
    Public Sub grdSekoLineItem_LoadingRow(ByVal sekoItem As DataTable, ByVal e As RowLoadEventArgs)
        Dim WkItem As DataRow = sekoItem.Rows.Find(e.Row.Cells("SekoItemID").Value)
        If WkItem Is Nothing Then Exit Sub
        e.Row.Cells("Name").Value = WkItem("Name")
        e.Row.Cells("Unit").Value = WkItem("Unit")
    End Sub
End Module
