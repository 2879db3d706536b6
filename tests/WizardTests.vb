Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports ContinuationUndergroundWallPillarSequence
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the plug-in's wizard form end to end through the Wizard helpers. It checks step
''' navigation, soil-layer editing, the derived times and quantities, and what registering or
''' cancelling saves. xUnit builds a new instance for each test, so the field initializers give
''' every test its own copy of the sample data and delete the shared setting file first. Open
''' records each form it shows so Dispose can release it. Every test uses the one setting file path,
''' which is why parallel runs are turned off for the assembly.
''' </summary>
Public Class WizardTests
    Implements IDisposable

    ''' <summary>
    ''' Evaluated once per test instance, so each test starts from an unmodified sample copy with no
    ''' saved settings.
    ''' </summary>
    Private ReadOnly DataFile As String = NewDataFile()
    ''' <summary>
    ''' Holds every form Open returned, including second openings of the same file, so all are
    ''' disposed even when an assertion fails partway.
    ''' </summary>
    Private ReadOnly Forms As New List(Of Form)

    Private Function Open(Optional ByVal savedLayers As String = Nothing) As frmPlugin
        Dim WkForm As frmPlugin = Show(DataFile, savedLayers)
        Forms.Add(WkForm)
        Return WkForm
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.ForEach(Sub(f) f.Dispose())
        ' Only the temp copy is removed here; the setting file stays until the next test's
        ' NewDataFile deletes it.
        File.Delete(DataFile)
    End Sub

    <Fact>
    Public Sub Opens_with_its_name_the_line_items_and_every_role_listing_them()
        Dim WkForm As frmPlugin = Open()

        Assert.Equal(New Plugin().Name, WkForm.Text)
        Assert.Equal(13, WkForm.grdSekoLineItem.RowCount)
        Assert.Equal("土木一般世話役", Cell(WkForm.grdSekoLineItem, 0, "Name"))
        Assert.Equal("人", Cell(WkForm.grdSekoLineItem, 0, "Unit"))
        For Each WkRole As ComboBox In Roles(WkForm)
            Assert.Equal(13, WkRole.Items.Count)
            Assert.Equal("", WkRole.Text)
        Next
    End Sub

    <Fact>
    Public Sub Next_and_Back_walk_the_five_steps()
        Dim WkForm As frmPlugin = Open()
        Dim WkLabels As Label() = {WkForm.lblStep1, WkForm.lblStep2, WkForm.lblStep3, WkForm.lblStep4, WkForm.lblStep5}
        Dim WkPages As Control() = {WkForm.tabJinkenhi, WkForm.tabZairyohi, WkForm.tabUntentanka, WkForm.tabCalc, WkForm.tabShowGrid}
        ' Step indices here run 0 to 4, while GoToStep counts 1 to 5. Only the current label is
        ' ControlText, Back is off on the first step, Next is off on the last, and OK is on only
        ' on the last.
        Dim AssertStep =
            Sub(ByVal current As Integer)
                Assert.Same(WkPages(current), WkForm.tabStep.SelectedTab)
                For WkIndex As Integer = 0 To 4
                    Assert.Equal(If(WkIndex = current, SystemColors.ControlText, Color.Gray), WkLabels(WkIndex).ForeColor)
                Next
                Assert.Equal(current > 0, WkForm.btnBack.Enabled)
                Assert.Equal(current < 4, WkForm.btnNext.Enabled)
                Assert.Equal(current = 4, WkForm.btnOK.Enabled)
            End Sub

        AssertStep(0)
        For WkStep As Integer = 1 To 4
            WkForm.btnNext.PerformClick()
            AssertStep(WkStep)
        Next
        ' Walking back from the last step rechecks the same rules in reverse and ends on the first
        ' page.
        For WkStep As Integer = 3 To 0 Step -1
            WkForm.btnBack.PerformClick()
            AssertStep(WkStep)
        Next
    End Sub

    <Fact>
    Public Sub Soil_layers_are_added_edited_moved_and_deleted_with_names_Tm_and_L_following()
        Dim WkForm As frmPlugin = Open()
        Dim WkGrid As DaikaHyoCalcPlugin.ucGridEx = WkForm.grdDoshitsuTm
        GoToStep(WkForm, 4)

        AddLayer(WkForm, 12, "5")
        AddLayer(WkForm, 33, "3")
        WithDialog(AddressOf WkForm.btnAddDoshitsu.PerformClick, 44, "9", ok:=False)
        ' The cancelled third dialog adds no row. Code 12 is 0.7 per 10 m, so 5 m gives 0.35; code
        ' 33 is 1.0, so 3 m gives 0.30. That makes Tm 0.65 and L 8.
        Assert.Equal(2, WkGrid.RowCount)
        Assert.Equal(1, Cell(WkGrid, 0, "sortId"))
        Assert.Equal("砂質土・レキ質土 掘削径550mm：N値 15以上30未満", Cell(WkGrid, 0, "DoshitsuName"))
        Assert.Equal("粘性土 掘削径550mm：N値 30以上45未満", Cell(WkGrid, 1, "DoshitsuName"))
        Assert.Equal(0.65D, WkForm.numTm.Value)
        Assert.Equal(8D, WkForm.numL.Value)

        SelectRow(WkGrid, 0)
        ' Double-clicking row 0 edits it in place: code 14 at 0.9 per 10 m over 6 m gives 0.54,
        ' plus 0.30, so Tm is 0.84 and L is 9.
        WithDialog(Sub() DoubleClickRow(WkGrid, 0), 14, "6")
        Assert.Equal("砂質土・レキ質土 掘削径550mm：N値 45以上", Cell(WkGrid, 0, "DoshitsuName"))
        Assert.Equal(0.84D, WkForm.numTm.Value)
        Assert.Equal(9D, WkForm.numL.Value)

        SelectRow(WkGrid, 1)
        ' The current row follows the moved layer, so Up puts 33 on top and the Down that follows
        ' moves it back to row 1.
        WkForm.btnUpDoshitsu.PerformClick()
        Assert.Equal(33.0, Cell(WkGrid, 0, "Doshitsu"))
        Assert.Equal(14.0, Cell(WkGrid, 1, "Doshitsu"))
        WkForm.btnDownDoshitsu.PerformClick()
        Assert.Equal(14.0, Cell(WkGrid, 0, "Doshitsu"))

        ' Delete removes the current row, the 33 layer, leaving 14 over 6 m: Tm 0.54 and L 6.
        WkForm.btnDeleteDoshitsu.PerformClick()
        Assert.Equal(1, WkGrid.RowCount)
        Assert.Equal(14.0, Cell(WkGrid, 0, "Doshitsu"))
        Assert.Equal(0.54D, WkForm.numTm.Value)
        Assert.Equal(6D, WkForm.numL.Value)
    End Sub

    ''' <summary>Layers 12 of 5 m and 33 of 3 m, Ns 2, all cores set in N 3 places, N1 4 and N2 2.</summary>
    Private Sub EnterInputs(ByVal form As frmPlugin, Optional ByVal coreChoice As Integer = 0)
        GoToStep(form, 4)
        AddLayer(form, 12, "5")
        AddLayer(form, 33, "3")
        ' Inputs are set as text, the way a user types them into the numeric boxes.
        form.numNs.Text = "2"
        form.cmbTi.SelectedIndex = coreChoice
        form.numN.Text = "3"
        form.numN1.Text = "4"
        form.numN2.Text = "2"
    End Sub

    <Fact>
    Public Sub Inputs_give_Ts_Ti_Td_Tk_and_Q()
        Dim WkForm As frmPlugin = Open()

        EnterInputs(WkForm)

        Assert.Equal(1.91D, WkForm.numTs.Value)
        Assert.Equal(3.92D, WkForm.numTi.Value)
        Assert.Equal(6.48D, WkForm.numTd.Value)
        Assert.Equal(2.56D, WkForm.numTk.Value)
        Assert.Equal(3.76D, WkForm.numQ.Value)

        ' An empty Ns gives the same Ts as an untouched form, 0.87.
        WkForm.numNs.Text = ""
        Assert.Equal(0.87D, WkForm.numTs.Value)
    End Sub

    <Fact>
    Public Sub Entering_the_last_step_writes_the_quantities_into_the_chosen_line_items()
        Dim WkForm As frmPlugin = Open()
        ChooseRoles(WkForm)
        EnterInputs(WkForm)

        WkForm.btnNext.PerformClick()

        ' Each value is a multiple of Td 6.48, Tk 2.56 or Q 3.76: 129.6 is 20 × 6.48, 307.2 is 120
        ' × 2.56 and 376 is 100 × 3.76. Item 5 stays 200 because cores are set in every row.
        Dim WkExpected As Decimal() = {64.8D, 129.6D, 64.8D, 64.8D, 200D, 376D, 25.6D, 64.8D, 64.8D, 25.6D, 307.2D, 76.8D, 153.6D}
        For WkID As Integer = 1 To 13
            Assert.Equal(WkExpected(WkID - 1), Quantity(WkForm, WkID))
        Next
    End Sub

    <Fact>
    Public Sub Registering_saves_roles_inputs_and_layers_for_the_next_opening_and_cancel_saves_nothing()
        Dim WkForm As frmPlugin = Open()
        ChooseRoles(WkForm)
        EnterInputs(WkForm, coreChoice:=1)
        WkForm.btnNext.PerformClick()
        WkForm.btnOK.PerformClick()
        ' Finish writes to the data file that the next Open reads back.
        Host.Host.Finish(WkForm, DataFile)

        Dim WkAgain As frmPlugin = Open()
        For WkIndex As Integer = 0 To 12
            Assert.Equal(Roles(WkForm)(WkIndex).Text, Roles(WkAgain)(WkIndex).Text)
        Next
        Assert.Equal("1本おきに建込む場合", WkAgain.cmbTi.Text)
        ' Core choice 1 comes back as its displayed text, and each number comes back as entered.
        Assert.Equal({2D, 3D, 4D, 2D}, {WkAgain.numNs.Value, WkAgain.numN.Value, WkAgain.numN1.Value, WkAgain.numN2.Value})
        Assert.Equal(2, WkAgain.grdDoshitsuTm.RowCount)
        Assert.Equal(0.65D, WkAgain.numTm.Value)
        Assert.Equal(8D, WkAgain.numL.Value)

        ' Byte snapshots taken before a cancelled session, which changes a role and Ns, must match
        ' both files afterwards.
        Dim WkData As Byte() = File.ReadAllBytes(DataFile)
        Dim WkSettings As Byte() = File.ReadAllBytes(SettingFile)
        WkAgain.cmbSewayaku.SelectedIndex = 12
        WkAgain.numNs.Text = "5"
        WkAgain.btnCancel.PerformClick()
        Host.Host.Finish(WkAgain, DataFile)
        Assert.Equal(WkData, File.ReadAllBytes(DataFile))
        Assert.Equal(WkSettings, File.ReadAllBytes(SettingFile))
    End Sub

    <Theory>
    <InlineData(11, 0.6, "砂質土・レキ質土 掘削径550mm：N値 15未満")>
    <InlineData(12, 0.7, "砂質土・レキ質土 掘削径550mm：N値 15以上30未満")>
    <InlineData(13, 0.8, "砂質土・レキ質土 掘削径550mm：N値 30以上45未満")>
    <InlineData(14, 0.9, "砂質土・レキ質土 掘削径550mm：N値 45以上")>
    <InlineData(21, 0.6, "砂質土・レキ質土 掘削径600mm：N値 15未満")>
    <InlineData(22, 0.7, "砂質土・レキ質土 掘削径600mm：N値 15以上30未満")>
    <InlineData(23, 0.8, "砂質土・レキ質土 掘削径600mm：N値 30以上45未満")>
    <InlineData(24, 0.9, "砂質土・レキ質土 掘削径600mm：N値 45以上")>
    <InlineData(31, 0.7, "粘性土 掘削径550mm：N値 15未満")>
    <InlineData(32, 0.9, "粘性土 掘削径550mm：N値 15以上30未満")>
    <InlineData(33, 1.0, "粘性土 掘削径550mm：N値 30以上45未満")>
    <InlineData(34, 1.1, "粘性土 掘削径550mm：N値 45以上")>
    <InlineData(41, 0.7, "粘性土 掘削径600mm：N値 15未満")>
    <InlineData(42, 0.9, "粘性土 掘削径600mm：N値 15以上30未満")>
    <InlineData(43, 1.0, "粘性土 掘削径600mm：N値 30以上45未満")>
    <InlineData(44, 1.1, "粘性土 掘削径600mm：N値 45以上")>
    <InlineData(99, 1.1, "粘性土 掘削径600mm：N値 45以上")>
    Public Sub Each_soil_code_band_has_its_name_and_Tm_rate_and_an_unknown_code_the_last(ByVal code As Integer, ByVal tmOf10m As Decimal, ByVal name As String)
        ' One saved layer of 10 m makes Tm equal the band's rate per 10 m. Code 99 falls into the
        ' last band.
        Dim WkForm As frmPlugin = Open(savedLayers:="1," & code & ",10")

        Assert.Equal(name, Cell(WkForm.grdDoshitsuTm, 0, "DoshitsuName"))
        Assert.Equal(tmOf10m, WkForm.numTm.Value)
    End Sub

    <Fact>
    Public Sub A_saved_layer_line_too_short_to_read_is_skipped()
        ' The second line holds a single field and the trailing line break leaves an empty line;
        ' only the 5 m layer is loaded.
        Dim WkForm As frmPlugin = Open(savedLayers:="1,11,5" & vbCrLf & "7" & vbCrLf)

        Assert.Equal(1, WkForm.grdDoshitsuTm.RowCount)
        Assert.Equal(5D, WkForm.numL.Value)
    End Sub

    <Fact>
    Public Sub Down_moves_the_first_row_current_unclicked_and_stays_with_it_and_Up_at_the_top_and_Down_at_the_bottom_move_nothing()
        Dim WkForm As frmPlugin = Open()
        GoToStep(WkForm, 4)
        AddLayer(WkForm, 11, "5")
        AddLayer(WkForm, 22, "3")

        ' With no row clicked, the first Down moves row 0 and the current row follows it to the
        ' bottom, so the second Down moves nothing. After row 0 is selected, Up at the top moves
        ' nothing.
        WkForm.btnDownDoshitsu.PerformClick()
        WkForm.btnDownDoshitsu.PerformClick()
        SelectRow(WkForm.grdDoshitsuTm, 0)
        WkForm.btnUpDoshitsu.PerformClick()

        ' sortId is renumbered 1 and 2 in the rows' new order.
        Assert.Equal({1, 2}, {Cell(WkForm.grdDoshitsuTm, 0, "sortId"), Cell(WkForm.grdDoshitsuTm, 1, "sortId")})
        Assert.Equal({22.0, 11.0}, {Cell(WkForm.grdDoshitsuTm, 0, "Doshitsu"), Cell(WkForm.grdDoshitsuTm, 1, "Doshitsu")})
    End Sub

    <Fact>
    Public Sub Core_material_is_halved_for_alternate_rows_and_Ti_is_zero_until_a_setting_is_chosen()
        Dim WkForm As frmPlugin = Open()
        ChooseRoles(WkForm)
        GoToStep(WkForm, 5)
        ' Without a core setting Ti is 0, and item 5 keeps 200.
        Assert.Equal(0D, WkForm.numTi.Value)
        Assert.Equal(200D, Quantity(WkForm, 5))

        WkForm.btnBack.PerformClick()
        WkForm.cmbTi.SelectedIndex = 1
        WkForm.numN.Text = "1"
        WkForm.btnNext.PerformClick()

        ' Alternate rows with N 1 give Ti 0.98 and halve item 5 to 100.
        Assert.Equal(0.98D, WkForm.numTi.Value)
        Assert.Equal(100D, Quantity(WkForm, 5))
    End Sub

    <Fact>
    Public Sub With_nothing_entered_Td_is_the_Ts_of_ns_0_and_the_labour_of_it_replaces_the_old_quantity()
        Dim WkForm As frmPlugin = Open()
        ChooseRoles(WkForm)
        ' Presetting 7 shows the last step replaces quantities rather than adding to them: 8.7 and
        ' 17.4 are 10 and 20 × Td 0.87.
        For Each WkRow As Data.DataRow In WkForm.SekoLineItemEditTable.Rows
            WkRow("Quantity") = 7
        Next

        GoToStep(WkForm, 5)

        Assert.Equal(0.87D, WkForm.numTs.Value)
        Assert.Equal(0.87D, WkForm.numTd.Value)
        Assert.Equal({8.7D, 17.4D, 8.7D, 8.7D}, {Quantity(WkForm, 1), Quantity(WkForm, 2), Quantity(WkForm, 3), Quantity(WkForm, 4)})
    End Sub

    <Fact>
    Public Sub Registering_again_updates_the_saved_values_rather_than_adding_rows()
        For Each WkNs As String In {"1", "2"}
            Dim WkForm As frmPlugin = Open()
            GoToStep(WkForm, 4)
            WkForm.numNs.Text = WkNs
            WkForm.btnNext.PerformClick()
            WkForm.btnOK.PerformClick()
            Host.Host.Finish(WkForm, DataFile)
        Next

        Dim WkSaved As frmPlugin = Open()
        ' After two registrations there are six setting rows, and Ns holds the later value 2, so
        ' the second save updated the first rather than appending.
        Assert.Equal(6, WkSaved.SettingValue.Rows.Count)
        Assert.Equal(2D, WkSaved.numNs.Value)
    End Sub
End Class
