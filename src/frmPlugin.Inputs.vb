' Fills in soil-layer labels and derives linked numeric inputs for the plugin form, then saves the
' chosen settings when OK is clicked. Each value-change handler recalculates a dependent field, so
' one edit cascades: numNs sets numTs, and numTs, numTm and numTi each feed numTd, which then
' drives numTk. numL separately drives numQ. CalcTm and CalcL total the soil-layer grid's Length
' column into numTm and numL, and btnOK_Click writes the combo selections, scalar inputs and grid
' rows to the plugin settings.
Imports DaikaHyoCalcPlugin


Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    Private Sub grdDoshitsuTm_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdDoshitsuTm.LoadingRow
        ' Maps the two-digit soil code to a readable label as each row loads. The tens digit
        ' selects soil type and bore diameter (1x and 2x are sandy or gravelly soil at 550 and 600
        ' mm; 3x and 4x are clay at 550 and 600 mm), and the units digit selects the N-value band.
        Select Case e.Row.Cells("Doshitsu").Value
            Case 11
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径550mm：N値 15未満"
            Case 12
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径550mm：N値 15以上30未満"
            Case 13
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径550mm：N値 30以上45未満"
            Case 14
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径550mm：N値 45以上"

            Case 21
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径600mm：N値 15未満"
            Case 22
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径600mm：N値 15以上30未満"
            Case 23
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径600mm：N値 30以上45未満"
            Case 24
                e.Row.Cells("DoshitsuName").Value = "砂質土・レキ質土 掘削径600mm：N値 45以上"

            Case 31
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径550mm：N値 15未満"
            Case 32
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径550mm：N値 15以上30未満"
            Case 33
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径550mm：N値 30以上45未満"
            Case 34
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径550mm：N値 45以上"

            Case 41
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径600mm：N値 15未満"
            Case 42
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径600mm：N値 15以上30未満"
            Case 43
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径600mm：N値 30以上45未満"
            ' Any code not listed, including 44 or an unexpected value, falls through to the 600
            ' mm clay, N 45-or-more label.
            Case Else
                e.Row.Cells("DoshitsuName").Value = "粘性土 掘削径600mm：N値 45以上"
        End Select
    End Sub

    Private Sub numTs_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTs.ValueChanged
        CalcTd()
    End Sub

    Private Sub numTi_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numTi.ValueChanged
        CalcTd()
    End Sub

    Private Sub numTm_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numTm.ValueChanged
        CalcTd()
    End Sub

    Private Sub CalcTd()
        ' Because numTi also feeds this sum, a change to numTi raises numTd's ValueChanged in
        ' turn, and CalcTk then runs with the new numTi already in place.
        numTd.Value = numTs.Value + numTm.Value + numTi.Value
    End Sub

    Private Sub numTd_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numTd.ValueChanged
        CalcTk()
    End Sub

    Private Sub CalcTk()
        ' This works out to numTs + numTm, because numTd already includes numTi. For example, with
        ' Ts 2, Tm 1.2 and Ti 8, Td is 11.2 and Tk is 3.2.
        numTk.Value = numTd.Value - numTi.Value
    End Sub

    Private Sub numL_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numL.ValueChanged
        numQ.Value = 0.47 * numL.Value
    End Sub

    Private Sub numNs_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numNs.ValueChanged
        ' Setting numTs raises its own ValueChanged, which recomputes numTd and then numTk. For
        ' example, Ns 2 gives 0.87 + 1.04 = 1.91.
        numTs.Value = 0.87 + 0.52 * numNs.Value
    End Sub

    Private Sub CalcTm()
        Dim sngResult As Single = 0
        Dim intRow As Integer
        For intRow = 0 To Me.grdDoshitsuTm.RowCount - 1
            ' Rates pair up by N-value band across both bore diameters, so 11 and 21 share a rate,
            ' 12 and 22 share a rate, and so on. Unlisted codes, including 44, get the highest
            ' rate of 0.11. For example, a code-12 row of length 10 adds 0.7, a code-33 row of
            ' length 5 adds 0.5, and numTm becomes 1.2.
            Select Case Me.grdDoshitsuTm.GetRow(intRow).Cells("Doshitsu").Value
                Case 11, 21
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.06
                Case 12, 22
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.07
                Case 13, 23
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.08
                Case 14, 24
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.09
                Case 31, 41
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.07
                Case 32, 42
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.09
                Case 33, 43
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.1
                Case Else
                    sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value * 0.11
            End Select
        Next
        ' An exact zero total, such as an empty grid, is assigned directly and is not passed to
        ' the rounding helper.
        If sngResult = 0 Then
            numTm.Value = 0
        Else
            Me.numTm.Value = modStdFunction.OrRound(sngResult, 2)
        End If
    End Sub

    Private Sub CalcL()
        Dim sngResult As Single = 0
        Dim intRow As Integer
        For intRow = 0 To Me.grdDoshitsuTm.RowCount - 1
            ' Sums the raw lengths of every row regardless of soil code, then rounds the total to
            ' two places.
            sngResult += Me.grdDoshitsuTm.GetRow(intRow).Cells("Length").Value
        Next
        If sngResult = 0 Then
            Me.numL.Value = 0
        Else
            Me.numL.Value = modStdFunction.OrRound(sngResult, 2)
        End If
    End Sub

    Private Sub cmbTi_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTi.SelectedValueChanged
        CalcTi()
    End Sub

    Private Sub numN_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles numN.ValueChanged
        CalcTi()
    End Sub

    Private Sub CalcTi()
        ' An empty combo text means nothing is selected, so numTi becomes zero instead of reading
        ' SelectedValue.
        If Me.cmbTi.Text <> "" Then
            ' Equivalent to SelectedValue × (1 + N). For example, SelectedValue 2 and N 3 give 8.
            numTi.Value = Me.cmbTi.SelectedValue + Me.cmbTi.SelectedValue * numN.Value
        Else
            numTi.Value = 0
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        '【記録】

        '人件費
        RecordComboBox(DstPluginSetting1, cmbSewayaku, PluginCompare.人件費.土木一般世話役)
        RecordComboBox(DstPluginSetting1, cmbTobikou, PluginCompare.人件費.とび工)
        RecordComboBox(DstPluginSetting1, cmbTokushuSagyoin, PluginCompare.人件費.特殊作業員)
        RecordComboBox(DstPluginSetting1, cmbFutsuSagyoin, PluginCompare.人件費.普通作業員)

        RecordComboBox(DstPluginSetting1, cmbCoreMaterial, PluginCompare.材料費.芯材)
        RecordComboBox(DstPluginSetting1, cmbMullMaterial, PluginCompare.材料費.混練材)

        RecordComboBox(DstPluginSetting1, cmbCrawlerTypeEarthAuger, PluginCompare.運転単価.クローラ式アースオーガ運転)
        RecordComboBox(DstPluginSetting1, cmbCrawlerCrane, PluginCompare.運転単価.クローラクレーン運転)
        RecordComboBox(DstPluginSetting1, cmbBackhoe, PluginCompare.運転単価.バックホウ運転)
        RecordComboBox(DstPluginSetting1, cmbFullAutomaticMortarPlant, PluginCompare.運転単価.全自動モルタルプラント運転)
        RecordComboBox(DstPluginSetting1, cmbChurningScrew, PluginCompare.運転単価.撹拌スクリュー損料)
        RecordComboBox(DstPluginSetting1, cmbChurningHead, PluginCompare.運転単価.撹拌ヘッド損料)
        RecordComboBox(DstPluginSetting1, cmbChurningRod, PluginCompare.運転単価.撹拌ロッド損料)

        ' Stores the combo's display text rather than its SelectedValue, keyed by control name
        ' under the current SekoItemID.
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, cmbTi.Name, cmbTi.Text, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, numNs.Name, numNs.Value, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, numN.Name, numN.Value, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, numN1.Name, numN1.Value, SekoItemID)
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, numN2.Name, numN2.Value, SekoItemID)

        Dim strData As String = Nothing
        ' Serializes the soil rows in sortId order, one "sortId,Doshitsu,Length" line each. The
        ' string starts as Nothing, and &= treats that as empty text. With no rows, Nothing is
        ' recorded.
        For Each drDoshitsu As dstDoshitsu.DoshitsuRow In DstDoshitsu1.Doshitsu.Select(Nothing, "sortId")
            strData &= drDoshitsu.sortId & "," & drDoshitsu.Doshitsu & "," & drDoshitsu.Length & vbNewLine
        Next
        RecordSettingValue(SettingValue, SettingValueRow, Plugin.PluginName, "Doshitsu", strData, SekoItemID)

        ' Called after all the Record calls above have filled DstPluginSetting1 and SettingValue.
        WritePluginSetting(DstPluginSetting1)
    End Sub
End Class
