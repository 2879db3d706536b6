' Stand-in for the host plug-in library's plug-in settings: the line item chosen for each role, kept
' in one settings file of the host, and the roles that this plug-in's wizard asks for.
Imports System.Data

''' <summary>The line item's name (ItemName) chosen for each role (Compare).</summary>
Public Class dstPluginSetting
    Inherits DataSet

    Public Sub New()
        Dim WkTable As DataTable = Tables.Add("PluginSetting")
        WkTable.Columns.Add("Compare", GetType(String))
        WkTable.Columns.Add("ItemName", GetType(String))
        WkTable.PrimaryKey = {WkTable.Columns("Compare")}
    End Sub
End Class

Public Class PluginCompare
    Public Enum 人件費
        土木一般世話役
        とび工
        特殊作業員
        普通作業員
    End Enum

    Public Enum 材料費
        芯材
        混練材
    End Enum

    Public Enum 運転単価
        クローラ式アースオーガ運転
        クローラクレーン運転
        バックホウ運転
        全自動モルタルプラント運転
        撹拌スクリュー損料
        撹拌ヘッド損料
        撹拌ロッド損料
    End Enum
End Class
