' Stand-in for the cost-estimate host program that loads this plug-in, which can't be had. It does
' the host's part and no more: reads the host's tables from the data file named on its command line,
' hands them to frmPlugin, shows it, and on 登録 writes the tables back to the file and prints each
' line item's name and quantity; on キャンセル it changes nothing.
Imports System.Data
Imports System.Windows.Forms
Imports ContinuationUndergroundWallPillarSequence

Public Module Host

    Public Sub Main(ByVal args As String())
        Dim WkForm As frmPlugin = Open(args(0))
        WkForm.ShowDialog()
        Finish(WkForm, args(0))
    End Sub

    ''' <summary>Creates the plug-in's wizard on the tables and values of the data file.</summary>
    Public Function Open(ByVal path As String) As frmPlugin
        Dim WkData As New DataSet
        WkData.ReadXml(path)
        Dim WkEstimate As DataRow = WkData.Tables("Estimate").Rows(0)
        Dim WkForm As New frmPlugin
        WkForm.SekoLineItemEditTable = WkData.Tables("SekoLineItem")
        WkForm.SekoItem = WkData.Tables("SekoItem")
        WkForm.SettingValue = WkData.Tables("SettingValue")
        WkForm.SekisanSuryo = WkEstimate("SekisanSuryo")
        WkForm.SekoItemID = WkEstimate("SekoItemID")
        Return WkForm
    End Function

    ''' <summary>After 登録, writes the tables back to the data file and prints the line items.</summary>
    Public Sub Finish(ByVal form As frmPlugin, ByVal path As String)
        If form.DialogResult <> DialogResult.OK Then Exit Sub
        form.SettingValue.DataSet.WriteXml(path, XmlWriteMode.WriteSchema)
        For Each WkRow As DataRow In form.SekoLineItemEditTable.Rows
            Console.WriteLine(form.SekoItem.Rows.Find(WkRow("SekoItemID"))("Name") & vbTab & WkRow("Quantity"))
        Next
    End Sub
End Module
