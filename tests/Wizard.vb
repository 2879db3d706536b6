Imports System.Data
Imports System.IO
Imports System.Windows.Forms
Imports ContinuationUndergroundWallPillarSequence

''' <summary>Opens the wizard as the host does, on a fresh copy of the sample data file, and answers its soil dialog.</summary>
Friend Module Wizard

    Friend ReadOnly SettingFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PluginSetting.xml")

    ''' <summary>A fresh copy of the sample data file, with no plug-in settings saved yet.</summary>
    Friend Function NewDataFile() As String
        Dim WkPath As String = Path.GetTempFileName()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.xml"), WkPath, True)
        File.Delete(SettingFile)
        Return WkPath
    End Function

    Friend Function Show(ByVal path As String, Optional ByVal savedLayers As String = Nothing) As frmPlugin
        Dim WkForm As frmPlugin = Host.Host.Open(path)
        If savedLayers IsNot Nothing Then WkForm.SettingValue.Rows.Add(New Plugin().PluginName, "Doshitsu", savedLayers, 100)
        WkForm.Show()
        Return WkForm
    End Function

    Friend Function Roles(ByVal form As frmPlugin) As ComboBox()
        Return {form.cmbSewayaku, form.cmbTobikou, form.cmbTokushuSagyoin, form.cmbFutsuSagyoin, form.cmbCoreMaterial, form.cmbMullMaterial,
                form.cmbCrawlerTypeEarthAuger, form.cmbCrawlerCrane, form.cmbBackhoe, form.cmbFullAutomaticMortarPlant,
                form.cmbChurningScrew, form.cmbChurningHead, form.cmbChurningRod}
    End Function

    ''' <summary>Matches each role with the sample's line item of the same place, the way a user picks them.</summary>
    Friend Sub ChooseRoles(ByVal form As frmPlugin)
        Dim WkRoles As ComboBox() = Roles(form)
        For WkIndex As Integer = 0 To WkRoles.Length - 1
            WkRoles(WkIndex).SelectedIndex = WkIndex
        Next
    End Sub

    ''' <summary>Does what opens the soil dialog, answering it with the code and length, then OK or キャンセル.</summary>
    Friend Sub WithDialog(ByVal open As Action, ByVal code As Integer, ByVal length As String, Optional ByVal ok As Boolean = True)
        Dim WkTimer As New Timer With {.Interval = 20}
        AddHandler WkTimer.Tick,
            Sub()
                Dim WkDialog As frmDoshitsu = Application.OpenForms.OfType(Of frmDoshitsu)().FirstOrDefault()
                If WkDialog Is Nothing OrElse Not WkDialog.Visible Then Exit Sub
                WkTimer.Stop()
                WkDialog.cmbDoshitsu.SelectedValue = code
                WkDialog.numLength.Text = length
                If ok Then WkDialog.btnOK.PerformClick() Else WkDialog.btnCancel.PerformClick()
            End Sub
        WkTimer.Start()
        open()
        WkTimer.Dispose()
    End Sub

    Friend Sub AddLayer(ByVal form As frmPlugin, ByVal code As Integer, ByVal length As String)
        WithDialog(AddressOf form.btnAddDoshitsu.PerformClick, code, length)
    End Sub

    ''' <summary>Makes a row of the grid current, as a click on it does.</summary>
    Friend Sub SelectRow(ByVal grid As Control, ByVal index As Integer)
        Dim WkGrid As DataGridView = CType(grid.Controls(0), DataGridView)
        WkGrid.CurrentCell = WkGrid.Rows(index).Cells(0)
    End Sub

    ''' <summary>Double-clicks a row of the grid.</summary>
    Friend Sub DoubleClickRow(ByVal grid As Control, ByVal index As Integer)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(grid.Controls(0), {New DataGridViewCellEventArgs(0, index)})
    End Sub

    Friend Function Cell(ByVal grid As DaikaHyoCalcPlugin.ucGridEx, ByVal index As Integer, ByVal key As String) As Object
        Return grid.GetRow(index).Cells(key).Value
    End Function

    ''' <summary>Clicks 次へ until the step of that number (1 to 5) shows.</summary>
    Friend Sub GoToStep(ByVal form As frmPlugin, ByVal number As Integer)
        For WkStep As Integer = 2 To number
            form.btnNext.PerformClick()
        Next
    End Sub

    ''' <summary>The quantity of the sample's line item of that id.</summary>
    Friend Function Quantity(ByVal form As frmPlugin, ByVal id As Integer) As Decimal
        Return form.SekoLineItemEditTable.Rows.Find(id)("Quantity")
    End Function
End Module
