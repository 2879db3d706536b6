' A five-step wizard form that restores saved inputs and soil rows, then computes line-item
' quantities for the estimate grid. On load it fills each item combo from the plugin settings,
' restores control values and soil rows from the saved setting rows, and then calls the derivation
' routines. Back and Next walk the tabs in a fixed order. Entering the last tab runs every
' quantity calculation, and each one writes an amount scaled by SekisanSuryo / StdSuryo into
' SekoLineItemEditTable under the text of its combo. Every add, edit or delete of a soil row in
' DstDoshitsu1 reruns CalcTm and CalcL.
Imports DaikaHyoCalcPlugin.modStdFunction
Imports DaikaHyoCalcPlugin.modPluginFunction
Imports DaikaHyoCalcPlugin


Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx


    Private Sub frmPlugin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting both the minimum and the maximum to the designer size keeps the window from
        ' being resized.
        Me.MinimumSize = Me.Size
        Me.MaximumSize = Me.Size
        ' With the tab headers hidden, pages change only through the code in the button handlers
        ' below.
        Me.tabStep.ShowTabs = False
        Me.tabMessage.ShowTabs = False
        ' Plugin must exist before Plugin.Name and Plugin.PluginName are read further down.
        Me.Plugin = New Plugin
        Me.Text = Me.Plugin.Name
        tabStep.InitPageRecord()

        ' The grid shows the default view of SekoLineItemEditTable, which is the table
        ' UpDateSekoLineItem later writes quantities into.
        grdSekoLineItem.SetDataBinding(SekoLineItemEditTable.DefaultView, Nothing)

        Dim WkAryString() As String
        Dim WkElement As String

        ' The settings must be read first, because every SetComboBox call below takes
        ' DstPluginSetting1.
        ReadPluginSetting(Me.DstPluginSetting1)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbSewayaku, PluginCompare.人件費.土木一般世話役)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbTobikou, PluginCompare.人件費.とび工)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbCoreMaterial, PluginCompare.材料費.芯材)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbMullMaterial, PluginCompare.材料費.混練材)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbCrawlerTypeEarthAuger, PluginCompare.運転単価.クローラ式アースオーガ運転)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbCrawlerCrane, PluginCompare.運転単価.クローラクレーン運転)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbBackhoe, PluginCompare.運転単価.バックホウ運転)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbFullAutomaticMortarPlant, PluginCompare.運転単価.全自動モルタルプラント運転)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbChurningScrew, PluginCompare.運転単価.撹拌スクリュー損料)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbChurningHead, PluginCompare.運転単価.撹拌ヘッド損料)
        SetComboBox(DstPluginSetting1, grdSekoLineItem, cmbChurningRod, PluginCompare.運転単価.撹拌ロッド損料)

        ' Each item holds a factor (0.98 or 0.49) behind its text. CalcCoreMaterial branches on
        ' the text, so changing the wording changes its result.
        cmbTi.Items.Clear()
        cmbTi.Items.Add("全数建込む場合", 0.98)
        cmbTi.Items.Add("1本おきに建込む場合", 0.49)

        ' Each saved row is matched by ItemName against a control's Name. If a control is renamed,
        ' its saved value is silently not restored.
        SettingValueRow = GetSettingValueRow(SettingValue, Me.Plugin.PluginName)

        For Each WkRow As DataRow In SettingValueRow
            OrValidate(WkRow)

            ' An ItemName that matches no case is ignored.
            Select Case WkRow("ItemName")
                Case cmbTi.Name
                    cmbTi.Text = CStr(WkRow("Value"))
                Case numNs.Name
                    numNs.Value = WkRow("Value")
                Case numN.Name
                    numN.Value = WkRow("Value")
                Case numN1.Name
                    numN1.Value = WkRow("Value")
                Case numN2.Name
                    numN2.Value = WkRow("Value")
                Case "Doshitsu"
                    ' The value holds lines of "sortId,Doshitsu,Length". Lines without a comma,
                    ' such as an empty trailing line, are skipped.
                    For Each WkElement In Split(CStr(WkRow("Value")), vbCrLf)
                        WkAryString = WkElement.Split(","c)
                        If WkAryString.Length > 1 Then
                            Dim WkDoshitsuRow As dstDoshitsu.DoshitsuRow

                            WkDoshitsuRow = DstDoshitsu1.Doshitsu.NewRow
                            ' The string fields are converted to the typed columns. For example,
                            ' the line "1,3,2.5" gives sortId 1, Doshitsu 3 and Length 2.5.
                            WkDoshitsuRow.sortId = WkAryString(0)
                            WkDoshitsuRow.Doshitsu = WkAryString(1)
                            WkDoshitsuRow.Length = WkAryString(2)
                            DstDoshitsu1.Doshitsu.Rows.Add(WkDoshitsuRow)
                        End If
                    Next
            End Select
        Next

        ' These run after the loop so they see the restored inputs and soil rows. Ts is derived here
        ' too, since an ns of 0 raises no ValueChanged.
        numNs_ValueChanged(numNs, EventArgs.Empty)
        CalcTi()
        CalcL()
        CalcTm()
    End Sub

    Private Sub grdSekoLineItem_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdSekoLineItem.LoadingRow
        ' Row formatting is handed to the shared module routine, together with this form's
        ' SekoItem.
        modPluginFunction.grdSekoLineItem_LoadingRow(Me.SekoItem, e)
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.tabStep.PrevPage()
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' The page order is fixed. On the last tab Next does nothing, and it is disabled there
        ' anyway.
        Select Case Me.tabStep.SelectedTab.Name
            Case tabJinkenhi.Name
                tabStep.SelectedTab = tabZairyohi
            Case tabZairyohi.Name
                tabStep.SelectedTab = tabUntentanka
            Case tabUntentanka.Name
                tabStep.SelectedTab = tabCalc
            Case tabCalc.Name
                tabStep.SelectedTab = tabShowGrid
            Case tabShowGrid.Name
        End Select
    End Sub

    ''' <summary>
    ''' All step labels are greyed before one is highlighted. lblStep6 is reset too, although no tab
    ''' here highlights it.
    ''' </summary>
    Private Sub ResetStepMessage()
        lblStep1.ForeColor = Color.Gray
        lblStep2.ForeColor = Color.Gray
        lblStep3.ForeColor = Color.Gray
        lblStep4.ForeColor = Color.Gray
        lblStep5.ForeColor = Color.Gray
        lblStep6.ForeColor = Color.Gray
    End Sub

    ''' <summary>
    ''' Back is disabled only on the first page. OK is enabled and Next disabled only on the grid
    ''' page.
    ''' </summary>
    Private Sub tabStep_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabStep.SelectedTabChanged
        Call ResetStepMessage()

        Select Case Me.tabStep.SelectedTab.Name
            Case tabJinkenhi.Name
                lblStep1.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = False
                btnNext.Enabled = True
            Case tabZairyohi.Name
                lblStep2.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabUntentanka.Name
                lblStep3.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabCalc.Name
                lblStep4.ForeColor = SystemColors.ControlText
                btnOK.Enabled = False
                btnBack.Enabled = True
                btnNext.Enabled = True
            Case tabShowGrid.Name
                lblStep5.ForeColor = SystemColors.ControlText
                btnOK.Enabled = True
                btnBack.Enabled = True
                btnNext.Enabled = False
                ' Quantities are recomputed every time the grid page is entered, so edits made on
                ' earlier pages are always reflected.
                CalcSekoSuryo()
        End Select
    End Sub

    ''' <summary>
    ''' Each calculation reads only controls and the two shared amounts, so their order does not
    ''' change any result.
    ''' </summary>
    Private Sub CalcSekoSuryo()
        CalcSewayaku()
        CalcTobikou()
        CalcTokushuSagyoin()
        CalcFutsuSagyoin()
        CalcCoreMaterial()
        CalcMullMaterial()
        CalcCrawlerTypeEarthAuger()
        CalcCrawlerCrane()
        CalcBackhoe()
        CalcFullAutomaticMortarPlant()
        CalcChurningScrew()
        CalcChurningHead()
        CalcChurningRod()
    End Sub

    ''' <summary>
    ''' The quantity is the per-standard amount times SekisanSuryo / StdSuryo. For example, Td 2
    ''' with SekisanSuryo 50 and StdSuryo 100 gives 2 * 1 * 50 / 100 = 1. A Td of 0 writes 0
    ''' explicitly.
    ''' </summary>
    Private Sub CalcSewayaku()
        Dim WkSuryo As Single

        If numTd.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSewayaku.Text, 0)
        Else
            WkSuryo = numTd.Value * 1
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbSewayaku.Text, WkSuryo * SekisanSuryo / StdSuryo)
        End If
    End Sub

    ''' <summary>
    ''' Same as the supervisor calculation, but with a factor of 2. Td 2 with 50 / 100 gives 4 * 0.5
    ''' = 2.
    ''' </summary>
    Private Sub CalcTobikou()
        Dim WkSuryo As Single

        If numTd.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTobikou.Text, 0)
        Else
            WkSuryo = numTd.Value * 2
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTobikou.Text, WkSuryo * SekisanSuryo / StdSuryo)
        End If
    End Sub

    ''' <summary>
    ''' Factor 1, the same formula as the supervisor calculation.
    ''' </summary>
    Private Sub CalcTokushuSagyoin()
        Dim WkSuryo As Single

        If numTd.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTokushuSagyoin.Text, 0)
        Else
            WkSuryo = numTd.Value * 1
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbTokushuSagyoin.Text, WkSuryo * SekisanSuryo / StdSuryo)
        End If
    End Sub

    ''' <summary>
    ''' Factor 1, the same formula as the supervisor calculation.
    ''' </summary>
    Private Sub CalcFutsuSagyoin()
        Dim WkSuryo As Single

        If numTd.Value = 0 Then
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbFutsuSagyoin.Text, 0)
        Else
            WkSuryo = numTd.Value * 1
            UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbFutsuSagyoin.Text, WkSuryo * SekisanSuryo / StdSuryo)
        End If
    End Sub

    ''' <summary>
    ''' Only the exact text for alternate insertion gives 10. Any other text, including an empty
    ''' one, gives 20. With 50 / 100, 20 becomes 10.
    ''' </summary>
    Private Sub CalcCoreMaterial()
        Dim q As Single

        Select Case cmbTi.Text
            Case "1本おきに建込む場合"
                q = 10
            Case Else
                q = 20
        End Select
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbCoreMaterial.Text, q * SekisanSuryo / StdSuryo)
    End Sub

    ''' <summary>
    ''' Ten times numQ, then scaled. For example, Q 1.5 with 50 / 100 gives 15 * 0.5 = 7.5.
    ''' </summary>
    Private Sub CalcMullMaterial()
        Dim WkSuryo As Single = numQ.Value * 10
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbMullMaterial.Text, WkSuryo * SekisanSuryo / StdSuryo)
    End Sub

    ''' <summary>
    ''' Auger and plant time follow numTk, while crane and backhoe time follow numTd. Neither has a
    ''' zero branch.
    ''' </summary>
    Private Sub CalcCrawlerTypeEarthAuger()
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbCrawlerTypeEarthAuger.Text, (numTk.Value * SekisanSuryo) / StdSuryo)
    End Sub

    Private Sub CalcCrawlerCrane()
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbCrawlerCrane.Text, (numTd.Value * SekisanSuryo) / StdSuryo)
    End Sub

    Private Sub CalcBackhoe()
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbBackhoe.Text, (numTd.Value * SekisanSuryo) / StdSuryo)
    End Sub

    Private Sub CalcFullAutomaticMortarPlant()
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbFullAutomaticMortarPlant.Text, (numTk.Value * SekisanSuryo) / StdSuryo)
    End Sub

    ''' <summary>
    ''' Tk times 3 times the N1 count. For example, Tk 2 and N1 4 give 24, and with 50 / 100 that
    ''' becomes 12.
    ''' </summary>
    Private Sub CalcChurningScrew()
        Dim WkSuryo As Single = (numTk.Value * 3) * numN1.Value
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbChurningScrew.Text, WkSuryo * SekisanSuryo / StdSuryo)
    End Sub

    ''' <summary>
    ''' Tk times 3, with no count factor.
    ''' </summary>
    Private Sub CalcChurningHead()
        Dim WkSuryo As Single = numTk.Value * 3
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbChurningHead.Text, WkSuryo * SekisanSuryo / StdSuryo)
    End Sub

    ''' <summary>
    ''' The same formula as the screw, but with the N2 count.
    ''' </summary>
    Private Sub CalcChurningRod()
        Dim WkSuryo As Single = (numTk.Value * 3) * numN2.Value
        UpDateSekoLineItem(SekoLineItemEditTable, grdSekoLineItem, cmbChurningRod.Text, WkSuryo * SekisanSuryo / StdSuryo)
    End Sub

    Private Sub btnAddDoshitsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDoshitsu.Click

        Dim frmDoshitsu As New frmDoshitsu
        Dim WkRow As dstDoshitsu.DoshitsuRow

        ' A new row's sortId comes from getNewID over the sortId column. CalcTm and CalcL rerun
        ' even when the dialog is cancelled.
        frmDoshitsu.edit(11, 0)
        If frmDoshitsu.ShowDialog = Windows.Forms.DialogResult.OK Then
            WkRow = DstDoshitsu1.Doshitsu.NewRow
            WkRow.sortId = getNewID(DstDoshitsu1.Doshitsu, DstDoshitsu1.Doshitsu.sortIdColumn.ColumnName)
            WkRow.Doshitsu = frmDoshitsu.cmbDoshitsu.SelectedValue
            WkRow.Length = frmDoshitsu.numLength.Value
            DstDoshitsu1.Doshitsu.Rows.Add(WkRow)
        End If
        CalcTm()
        CalcL()
    End Sub

    Private Sub btnDeleteDoshitsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteDoshitsu.Click
        Dim WkRows() As dstDoshitsu.DoshitsuRow
        Dim WkSortID As Integer

        ' With no selected grid row the handler exits before deleting anything or recalculating.
        If (IsNothing(grdDoshitsuTm.GetRow)) Then
            Exit Sub
        End If

        WkSortID = CInt(grdDoshitsuTm.GetRow.Cells("sortId").Value())
        ' The selected grid row is found in the table by its sortId. Delete only marks the row,
        ' and Select skips deleted rows afterwards.
        WkRows = DstDoshitsu1.Doshitsu.Select("sortId = " & WkSortID)
        If WkRows.Length > 0 Then
            WkRows(0).Delete()
        End If

        CalcTm()
        CalcL()
    End Sub

    Private Sub btnUpDoshitsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpDoshitsu.Click
        ' Rebinding to Nothing and then to the default view makes the grid redisplay rows in their
        ' new sortId order. Moving a row does not rerun CalcTm or CalcL.
        grdDoshitsuTm.UpRowBySortID()

        grdDoshitsuTm.SetDataBinding(Nothing, Nothing)
        grdDoshitsuTm.SetDataBinding(DstDoshitsu1.Doshitsu.DefaultView, Nothing)
    End Sub

    Private Sub btnDownDoshitsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownDoshitsu.Click
        grdDoshitsuTm.DownRowBySortID()

        grdDoshitsuTm.SetDataBinding(Nothing, Nothing)
        grdDoshitsuTm.SetDataBinding(DstDoshitsu1.Doshitsu.DefaultView, Nothing)
    End Sub

    ''' <summary>
    ''' The dialog opens preloaded with the row's soil value and length. With no selected row the
    ''' handler exits without recalculating.
    ''' </summary>
    Private Sub grdDoshitsuTm_EditExistingRow() Handles grdDoshitsuTm.EditExistingRow
        Dim WkRows() As dstDoshitsu.DoshitsuRow
        Dim WkSortID As Integer
        If (IsNothing(grdDoshitsuTm.GetRow)) Then
            Exit Sub
        End If

        WkSortID = CInt(grdDoshitsuTm.GetRow.Cells("sortId").Value())
        WkRows = DstDoshitsu1.Doshitsu.Select("sortId = " & WkSortID)
        If WkRows.Length > 0 Then
            Dim WkDoshitsu As New frmDoshitsu
            WkDoshitsu.edit(CSng(WkRows(0)("Doshitsu")), CSng(WkRows(0)("Length")))

            ' A cancelled dialog leaves the row unchanged, but CalcTm and CalcL still run below.
            If WkDoshitsu.ShowDialog = Windows.Forms.DialogResult.OK Then
                WkRows(0).Doshitsu = CDbl(WkDoshitsu.cmbDoshitsu.SelectedValue)
                WkRows(0).Length = CSng(WkDoshitsu.numLength.Value)
            End If
        End If

        CalcTm()
        CalcL()
    End Sub

End Class
