Partial Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlugin))
        Dim grdDoshitsuTm_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim grdSekoLineItem_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim UcGridEx1_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Me.OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tabStep = New DaikaHyoCalcPlugin.ucTab
        Me.tabJinkenhi = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox2 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbTobikou = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox10 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbTokushuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox9 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbFutsuSagyoin = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox11 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbSewayaku = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.tabZairyohi = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox13 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbMullMaterial = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.tabUntentanka = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox21 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbChurningRod = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox20 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbChurningHead = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox19 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbChurningScrew = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox18 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbFullAutomaticMortarPlant = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox14 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbBackhoe = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox7 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbCrawlerCrane = New DaikaHyoCalcPlugin.ucComboBox
        Me.UcGroupBox3 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbCrawlerTypeEarthAuger = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.tabCalc = New Janus.Windows.UI.Tab.UITabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.UcGroupBox23 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.numN2 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.UcGroupBox12 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.numN1 = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.UcGroupBox8 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.UcPanelAutoFit2 = New DaikaHyoCalcPlugin.ucPanelAutoFit
        Me.btnDownDoshitsu = New DaikaHyoCalcPlugin.ucButton
        Me.lblMessage = New Janus.Windows.Ribbon.LabelCommand
        Me.btnUpDoshitsu = New DaikaHyoCalcPlugin.ucButton
        Me.UcPanelAutoFit1 = New DaikaHyoCalcPlugin.ucPanelAutoFit
        Me.btnDeleteDoshitsu = New DaikaHyoCalcPlugin.ucButton
        Me.btnAddDoshitsu = New DaikaHyoCalcPlugin.ucButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.numTm = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.grdDoshitsuTm = New DaikaHyoCalcPlugin.ucGridEx
        Me.DstDoshitsu1 = New ContinuationUndergroundWallPillarSequence.dstDoshitsu
        Me.UcGroupBox17 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.numN = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbTi = New DaikaHyoCalcPlugin.ucComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.numTi = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.UcGroupBox5 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.numL = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.UcGroupBox22 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.numTk = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.UcGroupBox6 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.numQ = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.UcGroupBox15 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.numTd = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.UcGroupBox4 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.numNs = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.numTs = New DaikaHyoCalcPlugin.ucNumericEditBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.tabShowGrid = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox16 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.grdSekoLineItem = New DaikaHyoCalcPlugin.ucGridEx
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGridEx1 = New DaikaHyoCalcPlugin.ucGridEx
        Me.DstPluginSetting1 = New DaikaHyoCalcPlugin.dstPluginSetting
        Me.tabMessage = New DaikaHyoCalcPlugin.ucTab
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage
        Me.UcGroupBox1 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.lblStep6 = New System.Windows.Forms.Label
        Me.lblStep5 = New System.Windows.Forms.Label
        Me.lblStep4 = New System.Windows.Forms.Label
        Me.lblStep3 = New System.Windows.Forms.Label
        Me.lblStep2 = New System.Windows.Forms.Label
        Me.lblStep1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.UcButton5 = New DaikaHyoCalcPlugin.ucButton
        Me.btnCancel = New DaikaHyoCalcPlugin.ucButton
        Me.btnNext = New DaikaHyoCalcPlugin.ucButton
        Me.btnBack = New DaikaHyoCalcPlugin.ucButton
        Me.btnOK = New DaikaHyoCalcPlugin.ucButton
        Me.RibbonStatusBar1 = New Janus.Windows.Ribbon.RibbonStatusBar
        Me.UcGroupBox24 = New DaikaHyoCalcPlugin.ucGroupBox
        Me.cmbCoreMaterial = New DaikaHyoCalcPlugin.ucComboBox
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.tabStep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStep.SuspendLayout()
        Me.tabJinkenhi.SuspendLayout()
        CType(Me.UcGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox2.SuspendLayout()
        CType(Me.UcGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox10.SuspendLayout()
        CType(Me.UcGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox9.SuspendLayout()
        CType(Me.UcGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox11.SuspendLayout()
        Me.tabZairyohi.SuspendLayout()
        CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox13.SuspendLayout()
        Me.tabUntentanka.SuspendLayout()
        CType(Me.UcGroupBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox21.SuspendLayout()
        CType(Me.UcGroupBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox20.SuspendLayout()
        CType(Me.UcGroupBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox19.SuspendLayout()
        CType(Me.UcGroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox18.SuspendLayout()
        CType(Me.UcGroupBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox14.SuspendLayout()
        CType(Me.UcGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox7.SuspendLayout()
        CType(Me.UcGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox3.SuspendLayout()
        Me.tabCalc.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.UcGroupBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox23.SuspendLayout()
        CType(Me.UcGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox12.SuspendLayout()
        CType(Me.UcGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox8.SuspendLayout()
        Me.UcPanelAutoFit2.SuspendLayout()
        Me.UcPanelAutoFit1.SuspendLayout()
        CType(Me.grdDoshitsuTm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstDoshitsu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcGroupBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox17.SuspendLayout()
        CType(Me.UcGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox5.SuspendLayout()
        CType(Me.UcGroupBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox22.SuspendLayout()
        CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox6.SuspendLayout()
        CType(Me.UcGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox15.SuspendLayout()
        CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox4.SuspendLayout()
        Me.tabShowGrid.SuspendLayout()
        CType(Me.UcGroupBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox16.SuspendLayout()
        CType(Me.grdSekoLineItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTabPage2.SuspendLayout()
        CType(Me.UcGridEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstPluginSetting1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMessage.SuspendLayout()
        Me.UiTabPage1.SuspendLayout()
        CType(Me.UcGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.UcGroupBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UcGroupBox24.SuspendLayout()
        Me.SuspendLayout()
        '
        'OfficeFormAdorner1
        '
        OfficeFormAdorner1.Form = Me
        OfficeFormAdorner1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.Black
        OfficeFormAdorner1.Office2007CustomColor = System.Drawing.Color.Empty
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tabStep)
        Me.Panel1.Controls.Add(Me.tabMessage)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.RibbonStatusBar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(806, 668)
        Me.Panel1.TabIndex = 0
        '
        'tabStep
        '
        Me.tabStep.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabStep.Location = New System.Drawing.Point(200, 56)
        Me.tabStep.Name = "tabStep"
        Me.tabStep.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.tabStep.Size = New System.Drawing.Size(606, 589)
        Me.tabStep.TabIndex = 0
        Me.tabStep.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabJinkenhi, Me.tabZairyohi, Me.tabUntentanka, Me.tabCalc, Me.tabShowGrid, Me.UiTabPage2})
        Me.tabStep.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VisualStudio2005
        '
        'tabJinkenhi
        '
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox2)
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox10)
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox9)
        Me.tabJinkenhi.Controls.Add(Me.UcGroupBox11)
        Me.tabJinkenhi.Controls.Add(Me.Label14)
        Me.tabJinkenhi.Controls.Add(Me.Label13)
        Me.tabJinkenhi.Controls.Add(Me.Label12)
        Me.tabJinkenhi.Location = New System.Drawing.Point(1, 20)
        Me.tabJinkenhi.Name = "tabJinkenhi"
        Me.tabJinkenhi.Size = New System.Drawing.Size(596, 564)
        Me.tabJinkenhi.Text = "人件費突合せ"
        '
        'UcGroupBox2
        '
        Me.UcGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox2.Controls.Add(Me.cmbTobikou)
        Me.UcGroupBox2.FadeIn = False
        Me.UcGroupBox2.Location = New System.Drawing.Point(5, 139)
        Me.UcGroupBox2.MinimumHeight = 100
        Me.UcGroupBox2.MinimumWidth = 200
        Me.UcGroupBox2.Name = "UcGroupBox2"
        Me.UcGroupBox2.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox2.Size = New System.Drawing.Size(586, 55)
        Me.UcGroupBox2.SizeStep = 2
        Me.UcGroupBox2.TabIndex = 12
        Me.UcGroupBox2.Text = "とび工"
        Me.UcGroupBox2.TimeStep = 100
        Me.UcGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbTobikou
        '
        Me.cmbTobikou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTobikou.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbTobikou.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbTobikou.Initialize = False
        Me.cmbTobikou.Location = New System.Drawing.Point(8, 18)
        Me.cmbTobikou.Message = Nothing
        Me.cmbTobikou.MessageLabelCommand = Nothing
        Me.cmbTobikou.MessageObject = Nothing
        Me.cmbTobikou.MessageToolStripStatusLabel = Nothing
        Me.cmbTobikou.Name = "cmbTobikou"
        Me.cmbTobikou.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbTobikou.Size = New System.Drawing.Size(568, 19)
        Me.cmbTobikou.TabIndex = 0
        Me.cmbTobikou.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox10
        '
        Me.UcGroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox10.Controls.Add(Me.cmbTokushuSagyoin)
        Me.UcGroupBox10.FadeIn = False
        Me.UcGroupBox10.Location = New System.Drawing.Point(5, 200)
        Me.UcGroupBox10.MinimumHeight = 100
        Me.UcGroupBox10.MinimumWidth = 200
        Me.UcGroupBox10.Name = "UcGroupBox10"
        Me.UcGroupBox10.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox10.Size = New System.Drawing.Size(586, 55)
        Me.UcGroupBox10.SizeStep = 2
        Me.UcGroupBox10.TabIndex = 11
        Me.UcGroupBox10.Text = "特殊作業員"
        Me.UcGroupBox10.TimeStep = 100
        Me.UcGroupBox10.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbTokushuSagyoin
        '
        Me.cmbTokushuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTokushuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbTokushuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbTokushuSagyoin.Initialize = False
        Me.cmbTokushuSagyoin.Location = New System.Drawing.Point(8, 18)
        Me.cmbTokushuSagyoin.Message = Nothing
        Me.cmbTokushuSagyoin.MessageLabelCommand = Nothing
        Me.cmbTokushuSagyoin.MessageObject = Nothing
        Me.cmbTokushuSagyoin.MessageToolStripStatusLabel = Nothing
        Me.cmbTokushuSagyoin.Name = "cmbTokushuSagyoin"
        Me.cmbTokushuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbTokushuSagyoin.Size = New System.Drawing.Size(568, 19)
        Me.cmbTokushuSagyoin.TabIndex = 0
        Me.cmbTokushuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox9
        '
        Me.UcGroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox9.Controls.Add(Me.cmbFutsuSagyoin)
        Me.UcGroupBox9.FadeIn = False
        Me.UcGroupBox9.Location = New System.Drawing.Point(5, 261)
        Me.UcGroupBox9.MinimumHeight = 100
        Me.UcGroupBox9.MinimumWidth = 200
        Me.UcGroupBox9.Name = "UcGroupBox9"
        Me.UcGroupBox9.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox9.Size = New System.Drawing.Size(586, 55)
        Me.UcGroupBox9.SizeStep = 2
        Me.UcGroupBox9.TabIndex = 10
        Me.UcGroupBox9.Text = "普通作業員"
        Me.UcGroupBox9.TimeStep = 100
        Me.UcGroupBox9.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbFutsuSagyoin
        '
        Me.cmbFutsuSagyoin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFutsuSagyoin.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbFutsuSagyoin.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbFutsuSagyoin.Initialize = False
        Me.cmbFutsuSagyoin.Location = New System.Drawing.Point(8, 18)
        Me.cmbFutsuSagyoin.Message = Nothing
        Me.cmbFutsuSagyoin.MessageLabelCommand = Nothing
        Me.cmbFutsuSagyoin.MessageObject = Nothing
        Me.cmbFutsuSagyoin.MessageToolStripStatusLabel = Nothing
        Me.cmbFutsuSagyoin.Name = "cmbFutsuSagyoin"
        Me.cmbFutsuSagyoin.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbFutsuSagyoin.Size = New System.Drawing.Size(568, 19)
        Me.cmbFutsuSagyoin.TabIndex = 0
        Me.cmbFutsuSagyoin.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox11
        '
        Me.UcGroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox11.Controls.Add(Me.cmbSewayaku)
        Me.UcGroupBox11.FadeIn = False
        Me.UcGroupBox11.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox11.MinimumHeight = 100
        Me.UcGroupBox11.MinimumWidth = 200
        Me.UcGroupBox11.Name = "UcGroupBox11"
        Me.UcGroupBox11.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox11.Size = New System.Drawing.Size(586, 55)
        Me.UcGroupBox11.SizeStep = 2
        Me.UcGroupBox11.TabIndex = 8
        Me.UcGroupBox11.Text = "世話役"
        Me.UcGroupBox11.TimeStep = 100
        Me.UcGroupBox11.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbSewayaku
        '
        Me.cmbSewayaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSewayaku.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbSewayaku.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbSewayaku.Initialize = False
        Me.cmbSewayaku.Location = New System.Drawing.Point(8, 18)
        Me.cmbSewayaku.Message = Nothing
        Me.cmbSewayaku.MessageLabelCommand = Nothing
        Me.cmbSewayaku.MessageObject = Nothing
        Me.cmbSewayaku.MessageToolStripStatusLabel = Nothing
        Me.cmbSewayaku.Name = "cmbSewayaku"
        Me.cmbSewayaku.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbSewayaku.Size = New System.Drawing.Size(568, 19)
        Me.cmbSewayaku.TabIndex = 0
        Me.cmbSewayaku.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(11, 56)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(406, 12)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(11, 40)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(239, 12)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(11, 24)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(210, 12)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabZairyohi
        '
        Me.tabZairyohi.Controls.Add(Me.UcGroupBox24)
        Me.tabZairyohi.Controls.Add(Me.UcGroupBox13)
        Me.tabZairyohi.Controls.Add(Me.Label8)
        Me.tabZairyohi.Controls.Add(Me.Label9)
        Me.tabZairyohi.Controls.Add(Me.Label10)
        Me.tabZairyohi.Location = New System.Drawing.Point(1, 20)
        Me.tabZairyohi.Name = "tabZairyohi"
        Me.tabZairyohi.Size = New System.Drawing.Size(596, 564)
        Me.tabZairyohi.Text = "材料費突合せ"
        '
        'UcGroupBox13
        '
        Me.UcGroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox13.Controls.Add(Me.cmbMullMaterial)
        Me.UcGroupBox13.FadeIn = False
        Me.UcGroupBox13.Location = New System.Drawing.Point(5, 139)
        Me.UcGroupBox13.MinimumHeight = 100
        Me.UcGroupBox13.MinimumWidth = 200
        Me.UcGroupBox13.Name = "UcGroupBox13"
        Me.UcGroupBox13.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox13.Size = New System.Drawing.Size(586, 55)
        Me.UcGroupBox13.SizeStep = 2
        Me.UcGroupBox13.TabIndex = 4
        Me.UcGroupBox13.Text = "混練材"
        Me.UcGroupBox13.TimeStep = 100
        Me.UcGroupBox13.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbMullMaterial
        '
        Me.cmbMullMaterial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMullMaterial.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbMullMaterial.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbMullMaterial.Initialize = False
        Me.cmbMullMaterial.Location = New System.Drawing.Point(8, 18)
        Me.cmbMullMaterial.Message = Nothing
        Me.cmbMullMaterial.MessageLabelCommand = Nothing
        Me.cmbMullMaterial.MessageObject = Nothing
        Me.cmbMullMaterial.MessageToolStripStatusLabel = Nothing
        Me.cmbMullMaterial.Name = "cmbMullMaterial"
        Me.cmbMullMaterial.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbMullMaterial.Size = New System.Drawing.Size(568, 19)
        Me.cmbMullMaterial.TabIndex = 0
        Me.cmbMullMaterial.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(11, 56)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(406, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(11, 40)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(239, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(11, 24)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(210, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabUntentanka
        '
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox21)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox20)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox19)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox18)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox14)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox7)
        Me.tabUntentanka.Controls.Add(Me.UcGroupBox3)
        Me.tabUntentanka.Controls.Add(Me.Label11)
        Me.tabUntentanka.Controls.Add(Me.Label20)
        Me.tabUntentanka.Controls.Add(Me.Label21)
        Me.tabUntentanka.Location = New System.Drawing.Point(1, 20)
        Me.tabUntentanka.Name = "tabUntentanka"
        Me.tabUntentanka.Size = New System.Drawing.Size(604, 568)
        Me.tabUntentanka.Text = "運転単価突合せ"
        '
        'UcGroupBox21
        '
        Me.UcGroupBox21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox21.Controls.Add(Me.cmbChurningRod)
        Me.UcGroupBox21.FadeIn = False
        Me.UcGroupBox21.Location = New System.Drawing.Point(5, 444)
        Me.UcGroupBox21.MinimumHeight = 100
        Me.UcGroupBox21.MinimumWidth = 200
        Me.UcGroupBox21.Name = "UcGroupBox21"
        Me.UcGroupBox21.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox21.Size = New System.Drawing.Size(594, 55)
        Me.UcGroupBox21.SizeStep = 2
        Me.UcGroupBox21.TabIndex = 10
        Me.UcGroupBox21.Text = "撹拌ロッド損料"
        Me.UcGroupBox21.TimeStep = 100
        Me.UcGroupBox21.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbChurningRod
        '
        Me.cmbChurningRod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbChurningRod.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbChurningRod.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbChurningRod.Initialize = False
        Me.cmbChurningRod.Location = New System.Drawing.Point(8, 18)
        Me.cmbChurningRod.Message = Nothing
        Me.cmbChurningRod.MessageLabelCommand = Nothing
        Me.cmbChurningRod.MessageObject = Nothing
        Me.cmbChurningRod.MessageToolStripStatusLabel = Nothing
        Me.cmbChurningRod.Name = "cmbChurningRod"
        Me.cmbChurningRod.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbChurningRod.Size = New System.Drawing.Size(576, 19)
        Me.cmbChurningRod.TabIndex = 1
        Me.cmbChurningRod.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox20
        '
        Me.UcGroupBox20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox20.Controls.Add(Me.cmbChurningHead)
        Me.UcGroupBox20.FadeIn = False
        Me.UcGroupBox20.Location = New System.Drawing.Point(5, 383)
        Me.UcGroupBox20.MinimumHeight = 100
        Me.UcGroupBox20.MinimumWidth = 200
        Me.UcGroupBox20.Name = "UcGroupBox20"
        Me.UcGroupBox20.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox20.Size = New System.Drawing.Size(594, 55)
        Me.UcGroupBox20.SizeStep = 2
        Me.UcGroupBox20.TabIndex = 9
        Me.UcGroupBox20.Text = "撹拌ヘッド損料"
        Me.UcGroupBox20.TimeStep = 100
        Me.UcGroupBox20.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbChurningHead
        '
        Me.cmbChurningHead.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbChurningHead.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbChurningHead.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbChurningHead.Initialize = False
        Me.cmbChurningHead.Location = New System.Drawing.Point(15, 18)
        Me.cmbChurningHead.Message = Nothing
        Me.cmbChurningHead.MessageLabelCommand = Nothing
        Me.cmbChurningHead.MessageObject = Nothing
        Me.cmbChurningHead.MessageToolStripStatusLabel = Nothing
        Me.cmbChurningHead.Name = "cmbChurningHead"
        Me.cmbChurningHead.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbChurningHead.Size = New System.Drawing.Size(576, 19)
        Me.cmbChurningHead.TabIndex = 1
        Me.cmbChurningHead.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox19
        '
        Me.UcGroupBox19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox19.Controls.Add(Me.cmbChurningScrew)
        Me.UcGroupBox19.FadeIn = False
        Me.UcGroupBox19.Location = New System.Drawing.Point(5, 322)
        Me.UcGroupBox19.MinimumHeight = 100
        Me.UcGroupBox19.MinimumWidth = 200
        Me.UcGroupBox19.Name = "UcGroupBox19"
        Me.UcGroupBox19.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox19.Size = New System.Drawing.Size(594, 55)
        Me.UcGroupBox19.SizeStep = 2
        Me.UcGroupBox19.TabIndex = 8
        Me.UcGroupBox19.Text = "撹拌スクリュー損料"
        Me.UcGroupBox19.TimeStep = 100
        Me.UcGroupBox19.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbChurningScrew
        '
        Me.cmbChurningScrew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbChurningScrew.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbChurningScrew.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbChurningScrew.Initialize = False
        Me.cmbChurningScrew.Location = New System.Drawing.Point(8, 18)
        Me.cmbChurningScrew.Message = Nothing
        Me.cmbChurningScrew.MessageLabelCommand = Nothing
        Me.cmbChurningScrew.MessageObject = Nothing
        Me.cmbChurningScrew.MessageToolStripStatusLabel = Nothing
        Me.cmbChurningScrew.Name = "cmbChurningScrew"
        Me.cmbChurningScrew.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbChurningScrew.Size = New System.Drawing.Size(576, 19)
        Me.cmbChurningScrew.TabIndex = 1
        Me.cmbChurningScrew.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox18
        '
        Me.UcGroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox18.Controls.Add(Me.cmbFullAutomaticMortarPlant)
        Me.UcGroupBox18.FadeIn = False
        Me.UcGroupBox18.Location = New System.Drawing.Point(5, 261)
        Me.UcGroupBox18.MinimumHeight = 100
        Me.UcGroupBox18.MinimumWidth = 200
        Me.UcGroupBox18.Name = "UcGroupBox18"
        Me.UcGroupBox18.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox18.Size = New System.Drawing.Size(594, 55)
        Me.UcGroupBox18.SizeStep = 2
        Me.UcGroupBox18.TabIndex = 7
        Me.UcGroupBox18.Text = "全自動モルタルプラント"
        Me.UcGroupBox18.TimeStep = 100
        Me.UcGroupBox18.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbFullAutomaticMortarPlant
        '
        Me.cmbFullAutomaticMortarPlant.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFullAutomaticMortarPlant.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbFullAutomaticMortarPlant.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbFullAutomaticMortarPlant.Initialize = False
        Me.cmbFullAutomaticMortarPlant.Location = New System.Drawing.Point(8, 18)
        Me.cmbFullAutomaticMortarPlant.Message = Nothing
        Me.cmbFullAutomaticMortarPlant.MessageLabelCommand = Nothing
        Me.cmbFullAutomaticMortarPlant.MessageObject = Nothing
        Me.cmbFullAutomaticMortarPlant.MessageToolStripStatusLabel = Nothing
        Me.cmbFullAutomaticMortarPlant.Name = "cmbFullAutomaticMortarPlant"
        Me.cmbFullAutomaticMortarPlant.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbFullAutomaticMortarPlant.Size = New System.Drawing.Size(576, 19)
        Me.cmbFullAutomaticMortarPlant.TabIndex = 1
        Me.cmbFullAutomaticMortarPlant.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox14
        '
        Me.UcGroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox14.Controls.Add(Me.cmbBackhoe)
        Me.UcGroupBox14.FadeIn = False
        Me.UcGroupBox14.Location = New System.Drawing.Point(5, 200)
        Me.UcGroupBox14.MinimumHeight = 100
        Me.UcGroupBox14.MinimumWidth = 200
        Me.UcGroupBox14.Name = "UcGroupBox14"
        Me.UcGroupBox14.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox14.Size = New System.Drawing.Size(594, 55)
        Me.UcGroupBox14.SizeStep = 2
        Me.UcGroupBox14.TabIndex = 6
        Me.UcGroupBox14.Text = "バックホウ"
        Me.UcGroupBox14.TimeStep = 100
        Me.UcGroupBox14.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbBackhoe
        '
        Me.cmbBackhoe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBackhoe.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbBackhoe.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbBackhoe.Initialize = False
        Me.cmbBackhoe.Location = New System.Drawing.Point(8, 18)
        Me.cmbBackhoe.Message = Nothing
        Me.cmbBackhoe.MessageLabelCommand = Nothing
        Me.cmbBackhoe.MessageObject = Nothing
        Me.cmbBackhoe.MessageToolStripStatusLabel = Nothing
        Me.cmbBackhoe.Name = "cmbBackhoe"
        Me.cmbBackhoe.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbBackhoe.Size = New System.Drawing.Size(576, 19)
        Me.cmbBackhoe.TabIndex = 0
        Me.cmbBackhoe.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox7
        '
        Me.UcGroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox7.Controls.Add(Me.cmbCrawlerCrane)
        Me.UcGroupBox7.FadeIn = False
        Me.UcGroupBox7.Location = New System.Drawing.Point(5, 139)
        Me.UcGroupBox7.MinimumHeight = 100
        Me.UcGroupBox7.MinimumWidth = 200
        Me.UcGroupBox7.Name = "UcGroupBox7"
        Me.UcGroupBox7.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox7.Size = New System.Drawing.Size(594, 55)
        Me.UcGroupBox7.SizeStep = 2
        Me.UcGroupBox7.TabIndex = 5
        Me.UcGroupBox7.Text = "クローラクレーン"
        Me.UcGroupBox7.TimeStep = 100
        Me.UcGroupBox7.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbCrawlerCrane
        '
        Me.cmbCrawlerCrane.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCrawlerCrane.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbCrawlerCrane.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbCrawlerCrane.Initialize = False
        Me.cmbCrawlerCrane.Location = New System.Drawing.Point(8, 18)
        Me.cmbCrawlerCrane.Message = Nothing
        Me.cmbCrawlerCrane.MessageLabelCommand = Nothing
        Me.cmbCrawlerCrane.MessageObject = Nothing
        Me.cmbCrawlerCrane.MessageToolStripStatusLabel = Nothing
        Me.cmbCrawlerCrane.Name = "cmbCrawlerCrane"
        Me.cmbCrawlerCrane.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbCrawlerCrane.Size = New System.Drawing.Size(576, 19)
        Me.cmbCrawlerCrane.TabIndex = 0
        Me.cmbCrawlerCrane.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcGroupBox3
        '
        Me.UcGroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox3.Controls.Add(Me.cmbCrawlerTypeEarthAuger)
        Me.UcGroupBox3.FadeIn = False
        Me.UcGroupBox3.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox3.MinimumHeight = 100
        Me.UcGroupBox3.MinimumWidth = 200
        Me.UcGroupBox3.Name = "UcGroupBox3"
        Me.UcGroupBox3.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox3.Size = New System.Drawing.Size(594, 55)
        Me.UcGroupBox3.SizeStep = 2
        Me.UcGroupBox3.TabIndex = 4
        Me.UcGroupBox3.Text = "クローラ式アースオーガ"
        Me.UcGroupBox3.TimeStep = 100
        Me.UcGroupBox3.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbCrawlerTypeEarthAuger
        '
        Me.cmbCrawlerTypeEarthAuger.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCrawlerTypeEarthAuger.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbCrawlerTypeEarthAuger.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbCrawlerTypeEarthAuger.Initialize = False
        Me.cmbCrawlerTypeEarthAuger.Location = New System.Drawing.Point(8, 18)
        Me.cmbCrawlerTypeEarthAuger.Message = Nothing
        Me.cmbCrawlerTypeEarthAuger.MessageLabelCommand = Nothing
        Me.cmbCrawlerTypeEarthAuger.MessageObject = Nothing
        Me.cmbCrawlerTypeEarthAuger.MessageToolStripStatusLabel = Nothing
        Me.cmbCrawlerTypeEarthAuger.Name = "cmbCrawlerTypeEarthAuger"
        Me.cmbCrawlerTypeEarthAuger.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbCrawlerTypeEarthAuger.Size = New System.Drawing.Size(576, 19)
        Me.cmbCrawlerTypeEarthAuger.TabIndex = 0
        Me.cmbCrawlerTypeEarthAuger.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(11, 56)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(406, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "突合せが行われていない項目については、数量の反映が出来ないのでご注意ください。"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(11, 40)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(239, 12)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "ここでの突合せ結果に対して、数量を反映します。"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(11, 24)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(210, 12)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "数量計算の前に項目の突合せを行います。"
        '
        'tabCalc
        '
        Me.tabCalc.Controls.Add(Me.Panel3)
        Me.tabCalc.Controls.Add(Me.UcGroupBox22)
        Me.tabCalc.Controls.Add(Me.UcGroupBox6)
        Me.tabCalc.Controls.Add(Me.UcGroupBox15)
        Me.tabCalc.Controls.Add(Me.UcGroupBox4)
        Me.tabCalc.Location = New System.Drawing.Point(1, 20)
        Me.tabCalc.Name = "tabCalc"
        Me.tabCalc.Size = New System.Drawing.Size(604, 568)
        Me.tabCalc.Text = "数量計算"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Location = New System.Drawing.Point(5, 248)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(594, 315)
        Me.Panel3.TabIndex = 14
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.UcGroupBox23)
        Me.Panel4.Controls.Add(Me.UcGroupBox12)
        Me.Panel4.Controls.Add(Me.UcGroupBox8)
        Me.Panel4.Controls.Add(Me.UcGroupBox17)
        Me.Panel4.Controls.Add(Me.UcGroupBox5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(577, 425)
        Me.Panel4.TabIndex = 0
        '
        'UcGroupBox23
        '
        Me.UcGroupBox23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox23.Controls.Add(Me.numN2)
        Me.UcGroupBox23.Controls.Add(Me.Label16)
        Me.UcGroupBox23.Controls.Add(Me.Label19)
        Me.UcGroupBox23.FadeIn = False
        Me.UcGroupBox23.Location = New System.Drawing.Point(0, 370)
        Me.UcGroupBox23.MinimumHeight = 100
        Me.UcGroupBox23.MinimumWidth = 200
        Me.UcGroupBox23.Name = "UcGroupBox23"
        Me.UcGroupBox23.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox23.Size = New System.Drawing.Size(574, 48)
        Me.UcGroupBox23.SizeStep = 2
        Me.UcGroupBox23.TabIndex = 3
        Me.UcGroupBox23.Text = "1軸当たりの撹拌ロッド本数"
        Me.UcGroupBox23.TimeStep = 100
        Me.UcGroupBox23.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'numN2
        '
        Me.numN2.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numN2.Location = New System.Drawing.Point(171, 17)
        Me.numN2.Message = Nothing
        Me.numN2.MessageLabelCommand = Nothing
        Me.numN2.MessageObject = Nothing
        Me.numN2.MessageToolStripStatusLabel = Nothing
        Me.numN2.Name = "numN2"
        Me.numN2.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numN2.Size = New System.Drawing.Size(100, 19)
        Me.numN2.SkipByLength = False
        Me.numN2.TabIndex = 4
        Me.numN2.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numN2.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(277, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "（本/軸）"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(159, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "1軸当たりの撹拌ロッド本数（n2）"
        '
        'UcGroupBox12
        '
        Me.UcGroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox12.Controls.Add(Me.numN1)
        Me.UcGroupBox12.Controls.Add(Me.Label6)
        Me.UcGroupBox12.Controls.Add(Me.Label15)
        Me.UcGroupBox12.FadeIn = False
        Me.UcGroupBox12.Location = New System.Drawing.Point(0, 316)
        Me.UcGroupBox12.MinimumHeight = 100
        Me.UcGroupBox12.MinimumWidth = 200
        Me.UcGroupBox12.Name = "UcGroupBox12"
        Me.UcGroupBox12.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox12.Size = New System.Drawing.Size(574, 48)
        Me.UcGroupBox12.SizeStep = 2
        Me.UcGroupBox12.TabIndex = 14
        Me.UcGroupBox12.Text = "1軸当たりの撹拌スクリュー本数"
        Me.UcGroupBox12.TimeStep = 100
        Me.UcGroupBox12.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'numN1
        '
        Me.numN1.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numN1.Location = New System.Drawing.Point(188, 17)
        Me.numN1.Message = Nothing
        Me.numN1.MessageLabelCommand = Nothing
        Me.numN1.MessageObject = Nothing
        Me.numN1.MessageToolStripStatusLabel = Nothing
        Me.numN1.Name = "numN1"
        Me.numN1.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numN1.Size = New System.Drawing.Size(100, 19)
        Me.numN1.SkipByLength = False
        Me.numN1.TabIndex = 4
        Me.numN1.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numN1.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(294, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "（本/軸）"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(176, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "1軸当たりの撹拌スクリュー本数（n1）"
        '
        'UcGroupBox8
        '
        Me.UcGroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox8.Controls.Add(Me.UcPanelAutoFit2)
        Me.UcGroupBox8.Controls.Add(Me.UcPanelAutoFit1)
        Me.UcGroupBox8.Controls.Add(Me.Label1)
        Me.UcGroupBox8.Controls.Add(Me.numTm)
        Me.UcGroupBox8.Controls.Add(Me.grdDoshitsuTm)
        Me.UcGroupBox8.FadeIn = False
        Me.UcGroupBox8.Location = New System.Drawing.Point(0, 0)
        Me.UcGroupBox8.MinimumHeight = 100
        Me.UcGroupBox8.MinimumWidth = 200
        Me.UcGroupBox8.Name = "UcGroupBox8"
        Me.UcGroupBox8.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox8.Size = New System.Drawing.Size(574, 152)
        Me.UcGroupBox8.SizeStep = 2
        Me.UcGroupBox8.TabIndex = 10
        Me.UcGroupBox8.Text = "掘削・混練日数"
        Me.UcGroupBox8.TimeStep = 100
        Me.UcGroupBox8.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'UcPanelAutoFit2
        '
        Me.UcPanelAutoFit2.Controls.Add(Me.btnDownDoshitsu)
        Me.UcPanelAutoFit2.Controls.Add(Me.btnUpDoshitsu)
        Me.UcPanelAutoFit2.Location = New System.Drawing.Point(113, 92)
        Me.UcPanelAutoFit2.Name = "UcPanelAutoFit2"
        Me.UcPanelAutoFit2.Size = New System.Drawing.Size(100, 50)
        Me.UcPanelAutoFit2.TabIndex = 14
        '
        'btnDownDoshitsu
        '
        Me.btnDownDoshitsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDownDoshitsu.DualText = Nothing
        Me.btnDownDoshitsu.DualTextFont = Nothing
        Me.btnDownDoshitsu.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnDownDoshitsu.DummyButton = False
        Me.btnDownDoshitsu.Icon = CType(resources.GetObject("btnDownDoshitsu.Icon"), System.Drawing.Icon)
        Me.btnDownDoshitsu.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnDownDoshitsu.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnDownDoshitsu.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnDownDoshitsu.Location = New System.Drawing.Point(50, 0)
        Me.btnDownDoshitsu.Message = "1つ下へ移動します。"
        Me.btnDownDoshitsu.MessageLabelCommand = Me.lblMessage
        Me.btnDownDoshitsu.MessageObject = Nothing
        Me.btnDownDoshitsu.MessageToolStripStatusLabel = Nothing
        Me.btnDownDoshitsu.Name = "btnDownDoshitsu"
        Me.btnDownDoshitsu.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnDownDoshitsu.Size = New System.Drawing.Size(50, 50)
        Me.btnDownDoshitsu.TabIndex = 1
        Me.btnDownDoshitsu.TabStop = False
        Me.btnDownDoshitsu.Text = "下へ"
        Me.btnDownDoshitsu.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'lblMessage
        '
        Me.lblMessage.Key = "lblMessage"
        Me.lblMessage.Name = "LabelCommand1"
        Me.lblMessage.SuperTipSettings.ImageListProvider = Me.lblMessage
        Me.lblMessage.Text = ""
        '
        'btnUpDoshitsu
        '
        Me.btnUpDoshitsu.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnUpDoshitsu.DualText = Nothing
        Me.btnUpDoshitsu.DualTextFont = Nothing
        Me.btnUpDoshitsu.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnUpDoshitsu.DummyButton = False
        Me.btnUpDoshitsu.Icon = CType(resources.GetObject("btnUpDoshitsu.Icon"), System.Drawing.Icon)
        Me.btnUpDoshitsu.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnUpDoshitsu.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnUpDoshitsu.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnUpDoshitsu.Location = New System.Drawing.Point(0, 0)
        Me.btnUpDoshitsu.Message = "1つ上へ移動します。"
        Me.btnUpDoshitsu.MessageLabelCommand = Me.lblMessage
        Me.btnUpDoshitsu.MessageObject = Nothing
        Me.btnUpDoshitsu.MessageToolStripStatusLabel = Nothing
        Me.btnUpDoshitsu.Name = "btnUpDoshitsu"
        Me.btnUpDoshitsu.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnUpDoshitsu.Size = New System.Drawing.Size(50, 50)
        Me.btnUpDoshitsu.TabIndex = 0
        Me.btnUpDoshitsu.TabStop = False
        Me.btnUpDoshitsu.Text = "上へ"
        Me.btnUpDoshitsu.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'UcPanelAutoFit1
        '
        Me.UcPanelAutoFit1.Controls.Add(Me.btnDeleteDoshitsu)
        Me.UcPanelAutoFit1.Controls.Add(Me.btnAddDoshitsu)
        Me.UcPanelAutoFit1.Location = New System.Drawing.Point(113, 42)
        Me.UcPanelAutoFit1.Name = "UcPanelAutoFit1"
        Me.UcPanelAutoFit1.Size = New System.Drawing.Size(100, 50)
        Me.UcPanelAutoFit1.TabIndex = 13
        '
        'btnDeleteDoshitsu
        '
        Me.btnDeleteDoshitsu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDeleteDoshitsu.DualText = Nothing
        Me.btnDeleteDoshitsu.DualTextFont = Nothing
        Me.btnDeleteDoshitsu.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnDeleteDoshitsu.DummyButton = False
        Me.btnDeleteDoshitsu.Icon = CType(resources.GetObject("btnDeleteDoshitsu.Icon"), System.Drawing.Icon)
        Me.btnDeleteDoshitsu.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnDeleteDoshitsu.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnDeleteDoshitsu.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnDeleteDoshitsu.Location = New System.Drawing.Point(50, 0)
        Me.btnDeleteDoshitsu.Message = "土質を削除します。"
        Me.btnDeleteDoshitsu.MessageLabelCommand = Me.lblMessage
        Me.btnDeleteDoshitsu.MessageObject = Nothing
        Me.btnDeleteDoshitsu.MessageToolStripStatusLabel = Nothing
        Me.btnDeleteDoshitsu.Name = "btnDeleteDoshitsu"
        Me.btnDeleteDoshitsu.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnDeleteDoshitsu.Size = New System.Drawing.Size(50, 50)
        Me.btnDeleteDoshitsu.TabIndex = 1
        Me.btnDeleteDoshitsu.TabStop = False
        Me.btnDeleteDoshitsu.Text = "削除"
        Me.btnDeleteDoshitsu.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnAddDoshitsu
        '
        Me.btnAddDoshitsu.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAddDoshitsu.DualText = Nothing
        Me.btnAddDoshitsu.DualTextFont = Nothing
        Me.btnAddDoshitsu.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnAddDoshitsu.DummyButton = False
        Me.btnAddDoshitsu.Icon = CType(resources.GetObject("btnAddDoshitsu.Icon"), System.Drawing.Icon)
        Me.btnAddDoshitsu.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnAddDoshitsu.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnAddDoshitsu.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnAddDoshitsu.Location = New System.Drawing.Point(0, 0)
        Me.btnAddDoshitsu.Message = "土質を追加します。"
        Me.btnAddDoshitsu.MessageLabelCommand = Me.lblMessage
        Me.btnAddDoshitsu.MessageObject = Nothing
        Me.btnAddDoshitsu.MessageToolStripStatusLabel = Nothing
        Me.btnAddDoshitsu.Name = "btnAddDoshitsu"
        Me.btnAddDoshitsu.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnAddDoshitsu.Size = New System.Drawing.Size(50, 50)
        Me.btnAddDoshitsu.TabIndex = 0
        Me.btnAddDoshitsu.TabStop = False
        Me.btnAddDoshitsu.Text = "追加"
        Me.btnAddDoshitsu.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "掘削混練日数(Tm)"
        '
        'numTm
        '
        Me.numTm.BackColor = System.Drawing.SystemColors.Info
        Me.numTm.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numTm.Location = New System.Drawing.Point(113, 17)
        Me.numTm.Message = Nothing
        Me.numTm.MessageLabelCommand = Nothing
        Me.numTm.MessageObject = Nothing
        Me.numTm.MessageToolStripStatusLabel = Nothing
        Me.numTm.Name = "numTm"
        Me.numTm.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numTm.ReadOnly = True
        Me.numTm.Size = New System.Drawing.Size(100, 19)
        Me.numTm.SkipByLength = False
        Me.numTm.TabIndex = 1
        Me.numTm.TabStop = False
        Me.numTm.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTm.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'grdDoshitsuTm
        '
        Me.grdDoshitsuTm.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdDoshitsuTm.AlternatingColors = True
        Me.grdDoshitsuTm.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grdDoshitsuTm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDoshitsuTm.ColumnAutoResize = True
        Me.grdDoshitsuTm.CtrlColumn = Nothing
        Me.grdDoshitsuTm.DataFont = Nothing
        Me.grdDoshitsuTm.DataMember = "Doshitsu"
        Me.grdDoshitsuTm.DataSource = Me.DstDoshitsu1
        grdDoshitsuTm_DesignTimeLayout.LayoutString = resources.GetString("grdDoshitsuTm_DesignTimeLayout.LayoutString")
        Me.grdDoshitsuTm.DesignTimeLayout = grdDoshitsuTm_DesignTimeLayout
        Me.grdDoshitsuTm.EmptyRows = True
        Me.grdDoshitsuTm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grdDoshitsuTm.GroupByBoxVisible = False
        Me.grdDoshitsuTm.HeaderFont = Nothing
        Me.grdDoshitsuTm.HeaderPrint = True
        Me.grdDoshitsuTm.HideSelection = Janus.Windows.GridEX.HideSelection.Highlight
        Me.grdDoshitsuTm.LeftMargin = 0.0!
        Me.grdDoshitsuTm.Location = New System.Drawing.Point(219, 17)
        Me.grdDoshitsuTm.Message = Nothing
        Me.grdDoshitsuTm.MessageLabelCommand = Nothing
        Me.grdDoshitsuTm.MessageObject = Nothing
        Me.grdDoshitsuTm.MessageToolStripStatusLabel = Nothing
        Me.grdDoshitsuTm.Name = "grdDoshitsuTm"
        Me.grdDoshitsuTm.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.grdDoshitsuTm.PrintHeight = 0.0!
        Me.grdDoshitsuTm.PrintWidth = 0.0!
        Me.grdDoshitsuTm.RowHeight = 3
        Me.grdDoshitsuTm.SelectedFormatStyle.BackColor = System.Drawing.Color.SkyBlue
        Me.grdDoshitsuTm.Size = New System.Drawing.Size(349, 125)
        Me.grdDoshitsuTm.SortID = "SortID"
        Me.grdDoshitsuTm.TabIndex = 2
        Me.grdDoshitsuTm.TabStop = False
        Me.grdDoshitsuTm.TagCount = 11
        Me.grdDoshitsuTm.TagLine = False
        Me.grdDoshitsuTm.TopMargin = 0.0!
        Me.grdDoshitsuTm.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'DstDoshitsu1
        '
        Me.DstDoshitsu1.DataSetName = "dstDoshitsu"
        Me.DstDoshitsu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UcGroupBox17
        '
        Me.UcGroupBox17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox17.Controls.Add(Me.Label27)
        Me.UcGroupBox17.Controls.Add(Me.numN)
        Me.UcGroupBox17.Controls.Add(Me.Label25)
        Me.UcGroupBox17.Controls.Add(Me.cmbTi)
        Me.UcGroupBox17.Controls.Add(Me.Label7)
        Me.UcGroupBox17.Controls.Add(Me.Label18)
        Me.UcGroupBox17.Controls.Add(Me.numTi)
        Me.UcGroupBox17.Controls.Add(Me.Label23)
        Me.UcGroupBox17.FadeIn = False
        Me.UcGroupBox17.Location = New System.Drawing.Point(0, 212)
        Me.UcGroupBox17.MinimumHeight = 100
        Me.UcGroupBox17.MinimumWidth = 200
        Me.UcGroupBox17.Name = "UcGroupBox17"
        Me.UcGroupBox17.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox17.Size = New System.Drawing.Size(574, 98)
        Me.UcGroupBox17.SizeStep = 2
        Me.UcGroupBox17.TabIndex = 13
        Me.UcGroupBox17.Text = "心材建込日数"
        Me.UcGroupBox17.TimeStep = 100
        Me.UcGroupBox17.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(252, 71)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 12)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "(箇所)"
        '
        'numN
        '
        Me.numN.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numN.Location = New System.Drawing.Point(146, 67)
        Me.numN.Message = Nothing
        Me.numN.MessageLabelCommand = Nothing
        Me.numN.MessageObject = Nothing
        Me.numN.MessageToolStripStatusLabel = Nothing
        Me.numN.Name = "numN"
        Me.numN.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numN.Size = New System.Drawing.Size(100, 19)
        Me.numN.SkipByLength = False
        Me.numN.TabIndex = 6
        Me.numN.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numN.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 71)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(134, 12)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "1本あたりの継手箇所数(n)"
        '
        'cmbTi
        '
        Me.cmbTi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbTi.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbTi.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbTi.Initialize = False
        Me.cmbTi.Location = New System.Drawing.Point(65, 42)
        Me.cmbTi.Message = Nothing
        Me.cmbTi.MessageLabelCommand = Nothing
        Me.cmbTi.MessageObject = Nothing
        Me.cmbTi.MessageToolStripStatusLabel = Nothing
        Me.cmbTi.Name = "cmbTi"
        Me.cmbTi.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbTi.Size = New System.Drawing.Size(309, 19)
        Me.cmbTi.TabIndex = 4
        Me.cmbTi.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "建込方法"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(213, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "(日/10セット)"
        '
        'numTi
        '
        Me.numTi.BackColor = System.Drawing.SystemColors.Info
        Me.numTi.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numTi.Location = New System.Drawing.Point(107, 17)
        Me.numTi.Message = Nothing
        Me.numTi.MessageLabelCommand = Nothing
        Me.numTi.MessageObject = Nothing
        Me.numTi.MessageToolStripStatusLabel = Nothing
        Me.numTi.Name = "numTi"
        Me.numTi.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numTi.ReadOnly = True
        Me.numTi.Size = New System.Drawing.Size(100, 19)
        Me.numTi.SkipByLength = False
        Me.numTi.TabIndex = 1
        Me.numTi.TabStop = False
        Me.numTi.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 12)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "心材建込日数(Ti)"
        '
        'UcGroupBox5
        '
        Me.UcGroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox5.Controls.Add(Me.Label26)
        Me.UcGroupBox5.Controls.Add(Me.numL)
        Me.UcGroupBox5.Controls.Add(Me.Label28)
        Me.UcGroupBox5.FadeIn = False
        Me.UcGroupBox5.Location = New System.Drawing.Point(0, 158)
        Me.UcGroupBox5.MinimumHeight = 100
        Me.UcGroupBox5.MinimumWidth = 200
        Me.UcGroupBox5.Name = "UcGroupBox5"
        Me.UcGroupBox5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox5.Size = New System.Drawing.Size(574, 48)
        Me.UcGroupBox5.SizeStep = 2
        Me.UcGroupBox5.TabIndex = 1
        Me.UcGroupBox5.Text = "掘削混練長"
        Me.UcGroupBox5.TimeStep = 100
        Me.UcGroupBox5.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(197, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 12)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "(m)"
        '
        'numL
        '
        Me.numL.BackColor = System.Drawing.SystemColors.Info
        Me.numL.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numL.Location = New System.Drawing.Point(91, 17)
        Me.numL.Message = Nothing
        Me.numL.MessageLabelCommand = Nothing
        Me.numL.MessageObject = Nothing
        Me.numL.MessageToolStripStatusLabel = Nothing
        Me.numL.Name = "numL"
        Me.numL.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numL.ReadOnly = True
        Me.numL.Size = New System.Drawing.Size(100, 19)
        Me.numL.SkipByLength = False
        Me.numL.TabIndex = 1
        Me.numL.TabStop = False
        Me.numL.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numL.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(79, 12)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "掘削混練長(L)"
        '
        'UcGroupBox22
        '
        Me.UcGroupBox22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox22.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox22.Controls.Add(Me.Label4)
        Me.UcGroupBox22.Controls.Add(Me.numTk)
        Me.UcGroupBox22.Controls.Add(Me.Label17)
        Me.UcGroupBox22.FadeIn = False
        Me.UcGroupBox22.Location = New System.Drawing.Point(5, 113)
        Me.UcGroupBox22.MinimumHeight = 100
        Me.UcGroupBox22.MinimumWidth = 200
        Me.UcGroupBox22.Name = "UcGroupBox22"
        Me.UcGroupBox22.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox22.Size = New System.Drawing.Size(594, 49)
        Me.UcGroupBox22.SizeStep = 2
        Me.UcGroupBox22.TabIndex = 4
        Me.UcGroupBox22.Text = "掘削機・モルタルプラントの運転日数"
        Me.UcGroupBox22.TimeStep = 100
        Me.UcGroupBox22.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(315, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "(日/10セット) = Td - Ti"
        '
        'numTk
        '
        Me.numTk.BackColor = System.Drawing.SystemColors.Info
        Me.numTk.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numTk.Location = New System.Drawing.Point(209, 17)
        Me.numTk.Message = Nothing
        Me.numTk.MessageLabelCommand = Nothing
        Me.numTk.MessageObject = Nothing
        Me.numTk.MessageToolStripStatusLabel = Nothing
        Me.numTk.Name = "numTk"
        Me.numTk.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numTk.ReadOnly = True
        Me.numTk.Size = New System.Drawing.Size(100, 19)
        Me.numTk.SkipByLength = False
        Me.numTk.TabIndex = 1
        Me.numTk.TabStop = False
        Me.numTk.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTk.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(197, 12)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "掘削機・モルタルプラントの運転日数(Tk)"
        '
        'UcGroupBox6
        '
        Me.UcGroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox6.Controls.Add(Me.Label2)
        Me.UcGroupBox6.Controls.Add(Me.numQ)
        Me.UcGroupBox6.Controls.Add(Me.Label3)
        Me.UcGroupBox6.FadeIn = False
        Me.UcGroupBox6.Location = New System.Drawing.Point(5, 58)
        Me.UcGroupBox6.MinimumHeight = 100
        Me.UcGroupBox6.MinimumWidth = 200
        Me.UcGroupBox6.Name = "UcGroupBox6"
        Me.UcGroupBox6.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox6.Size = New System.Drawing.Size(594, 49)
        Me.UcGroupBox6.SizeStep = 2
        Me.UcGroupBox6.TabIndex = 3
        Me.UcGroupBox6.Text = "1セット当たり混練材使用量"
        Me.UcGroupBox6.TimeStep = 100
        Me.UcGroupBox6.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(271, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(m3/セット) = 0.47 × L"
        '
        'numQ
        '
        Me.numQ.BackColor = System.Drawing.SystemColors.Info
        Me.numQ.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numQ.Location = New System.Drawing.Point(165, 17)
        Me.numQ.Message = Nothing
        Me.numQ.MessageLabelCommand = Nothing
        Me.numQ.MessageObject = Nothing
        Me.numQ.MessageToolStripStatusLabel = Nothing
        Me.numQ.Name = "numQ"
        Me.numQ.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numQ.ReadOnly = True
        Me.numQ.Size = New System.Drawing.Size(100, 19)
        Me.numQ.SkipByLength = False
        Me.numQ.TabIndex = 1
        Me.numQ.TabStop = False
        Me.numQ.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numQ.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "1セット当たり混練材使用量(Q)"
        '
        'UcGroupBox15
        '
        Me.UcGroupBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox15.Controls.Add(Me.Label56)
        Me.UcGroupBox15.Controls.Add(Me.numTd)
        Me.UcGroupBox15.Controls.Add(Me.Label52)
        Me.UcGroupBox15.FadeIn = False
        Me.UcGroupBox15.Location = New System.Drawing.Point(5, 3)
        Me.UcGroupBox15.MinimumHeight = 100
        Me.UcGroupBox15.MinimumWidth = 200
        Me.UcGroupBox15.Name = "UcGroupBox15"
        Me.UcGroupBox15.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox15.Size = New System.Drawing.Size(594, 49)
        Me.UcGroupBox15.SizeStep = 2
        Me.UcGroupBox15.TabIndex = 2
        Me.UcGroupBox15.Text = "連続壁10セット当たり施工日数"
        Me.UcGroupBox15.TimeStep = 100
        Me.UcGroupBox15.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(294, 21)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(149, 12)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "(日/10セット) = Ts + Tm + Ti"
        '
        'numTd
        '
        Me.numTd.BackColor = System.Drawing.SystemColors.Info
        Me.numTd.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numTd.Location = New System.Drawing.Point(188, 17)
        Me.numTd.Message = Nothing
        Me.numTd.MessageLabelCommand = Nothing
        Me.numTd.MessageObject = Nothing
        Me.numTd.MessageToolStripStatusLabel = Nothing
        Me.numTd.Name = "numTd"
        Me.numTd.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numTd.ReadOnly = True
        Me.numTd.Size = New System.Drawing.Size(100, 19)
        Me.numTd.SkipByLength = False
        Me.numTd.TabIndex = 1
        Me.numTd.TabStop = False
        Me.numTd.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTd.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(176, 12)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "連続壁10セット当たり施工日数(Td)"
        '
        'UcGroupBox4
        '
        Me.UcGroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox4.Controls.Add(Me.Label5)
        Me.UcGroupBox4.Controls.Add(Me.numNs)
        Me.UcGroupBox4.Controls.Add(Me.Label22)
        Me.UcGroupBox4.Controls.Add(Me.numTs)
        Me.UcGroupBox4.Controls.Add(Me.Label24)
        Me.UcGroupBox4.FadeIn = False
        Me.UcGroupBox4.Location = New System.Drawing.Point(5, 168)
        Me.UcGroupBox4.MinimumHeight = 100
        Me.UcGroupBox4.MinimumWidth = 200
        Me.UcGroupBox4.Name = "UcGroupBox4"
        Me.UcGroupBox4.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox4.Size = New System.Drawing.Size(594, 74)
        Me.UcGroupBox4.SizeStep = 2
        Me.UcGroupBox4.TabIndex = 0
        Me.UcGroupBox4.Text = "準備日数等"
        Me.UcGroupBox4.TimeStep = 100
        Me.UcGroupBox4.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(218, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "ロッド（3軸1組）継足回数（1セット当たり）(ns)"
        '
        'numNs
        '
        Me.numNs.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numNs.Location = New System.Drawing.Point(230, 42)
        Me.numNs.Message = Nothing
        Me.numNs.MessageLabelCommand = Nothing
        Me.numNs.MessageObject = Nothing
        Me.numNs.MessageToolStripStatusLabel = Nothing
        Me.numNs.Name = "numNs"
        Me.numNs.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numNs.Size = New System.Drawing.Size(100, 19)
        Me.numNs.SkipByLength = False
        Me.numNs.TabIndex = 3
        Me.numNs.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numNs.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(204, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 12)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "(日/10セット) = 0.87 + 0.52 × ns"
        '
        'numTs
        '
        Me.numTs.BackColor = System.Drawing.SystemColors.Info
        Me.numTs.ForcusAction = DaikaHyoCalcPlugin.ucNumericEditBox.Action.Tab
        Me.numTs.Location = New System.Drawing.Point(98, 17)
        Me.numTs.Message = Nothing
        Me.numTs.MessageLabelCommand = Nothing
        Me.numTs.MessageObject = Nothing
        Me.numTs.MessageToolStripStatusLabel = Nothing
        Me.numTs.Name = "numTs"
        Me.numTs.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.numTs.ReadOnly = True
        Me.numTs.Size = New System.Drawing.Size(100, 19)
        Me.numTs.SkipByLength = False
        Me.numTs.TabIndex = 1
        Me.numTs.TabStop = False
        Me.numTs.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        Me.numTs.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(86, 12)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "準備日数等(Ts)"
        '
        'tabShowGrid
        '
        Me.tabShowGrid.Controls.Add(Me.UcGroupBox16)
        Me.tabShowGrid.Location = New System.Drawing.Point(1, 20)
        Me.tabShowGrid.Name = "tabShowGrid"
        Me.tabShowGrid.Size = New System.Drawing.Size(540, 568)
        Me.tabShowGrid.Text = "数量反映"
        '
        'UcGroupBox16
        '
        Me.UcGroupBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox16.Controls.Add(Me.grdSekoLineItem)
        Me.UcGroupBox16.FadeIn = False
        Me.UcGroupBox16.Location = New System.Drawing.Point(5, 3)
        Me.UcGroupBox16.MinimumHeight = 100
        Me.UcGroupBox16.MinimumWidth = 200
        Me.UcGroupBox16.Name = "UcGroupBox16"
        Me.UcGroupBox16.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox16.Size = New System.Drawing.Size(530, 562)
        Me.UcGroupBox16.SizeStep = 2
        Me.UcGroupBox16.TabIndex = 9
        Me.UcGroupBox16.Text = "計算結果"
        Me.UcGroupBox16.TimeStep = 100
        Me.UcGroupBox16.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'grdSekoLineItem
        '
        Me.grdSekoLineItem.AlternatingColors = True
        Me.grdSekoLineItem.AlternatingRowFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grdSekoLineItem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSekoLineItem.ColumnAutoResize = True
        Me.grdSekoLineItem.ColumnSetHeaders = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdSekoLineItem.CtrlColumn = Nothing
        Me.grdSekoLineItem.DataFont = Nothing
        grdSekoLineItem_DesignTimeLayout.LayoutString = resources.GetString("grdSekoLineItem_DesignTimeLayout.LayoutString")
        Me.grdSekoLineItem.DesignTimeLayout = grdSekoLineItem_DesignTimeLayout
        Me.grdSekoLineItem.EmptyRows = True
        Me.grdSekoLineItem.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.grdSekoLineItem.GroupByBoxVisible = False
        Me.grdSekoLineItem.HeaderFont = Nothing
        Me.grdSekoLineItem.HeaderPrint = True
        Me.grdSekoLineItem.LeftMargin = 0.0!
        Me.grdSekoLineItem.Location = New System.Drawing.Point(6, 18)
        Me.grdSekoLineItem.Message = Nothing
        Me.grdSekoLineItem.MessageLabelCommand = Nothing
        Me.grdSekoLineItem.MessageObject = Nothing
        Me.grdSekoLineItem.MessageToolStripStatusLabel = Nothing
        Me.grdSekoLineItem.Name = "grdSekoLineItem"
        Me.grdSekoLineItem.Office2007ColorScheme = Janus.Windows.GridEX.Office2007ColorScheme.Black
        Me.grdSekoLineItem.PrintHeight = 0.0!
        Me.grdSekoLineItem.PrintWidth = 0.0!
        Me.grdSekoLineItem.RowHeight = 3
        Me.grdSekoLineItem.Size = New System.Drawing.Size(518, 538)
        Me.grdSekoLineItem.SortID = "SortID"
        Me.grdSekoLineItem.TabIndex = 0
        Me.grdSekoLineItem.TagCount = 11
        Me.grdSekoLineItem.TagLine = False
        Me.grdSekoLineItem.TopMargin = 0.0!
        Me.grdSekoLineItem.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.UcGridEx1)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 20)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(540, 568)
        Me.UiTabPage2.Text = "New Tab"
        '
        'UcGridEx1
        '
        Me.UcGridEx1.CtrlColumn = Nothing
        Me.UcGridEx1.DataFont = Nothing
        Me.UcGridEx1.DataSource = Me.DstPluginSetting1
        UcGridEx1_DesignTimeLayout.LayoutString = resources.GetString("UcGridEx1_DesignTimeLayout.LayoutString")
        Me.UcGridEx1.DesignTimeLayout = UcGridEx1_DesignTimeLayout
        Me.UcGridEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcGridEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UcGridEx1.GroupByBoxVisible = False
        Me.UcGridEx1.HeaderFont = Nothing
        Me.UcGridEx1.HeaderPrint = True
        Me.UcGridEx1.Hierarchical = True
        Me.UcGridEx1.LeftMargin = 0.0!
        Me.UcGridEx1.Location = New System.Drawing.Point(0, 0)
        Me.UcGridEx1.Message = Nothing
        Me.UcGridEx1.MessageLabelCommand = Nothing
        Me.UcGridEx1.MessageObject = Nothing
        Me.UcGridEx1.MessageToolStripStatusLabel = Nothing
        Me.UcGridEx1.Name = "UcGridEx1"
        Me.UcGridEx1.PrintHeight = 0.0!
        Me.UcGridEx1.PrintWidth = 0.0!
        Me.UcGridEx1.RowHeight = 3
        Me.UcGridEx1.Size = New System.Drawing.Size(540, 568)
        Me.UcGridEx1.SortID = "SortID"
        Me.UcGridEx1.TabIndex = 0
        Me.UcGridEx1.TagCount = 11
        Me.UcGridEx1.TagLine = False
        Me.UcGridEx1.TopMargin = 0.0!
        '
        'DstPluginSetting1
        '
        Me.DstPluginSetting1.DataSetName = "dstPluginSetting"
        Me.DstPluginSetting1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabMessage
        '
        Me.tabMessage.Dock = System.Windows.Forms.DockStyle.Left
        Me.tabMessage.Location = New System.Drawing.Point(0, 56)
        Me.tabMessage.Name = "tabMessage"
        Me.tabMessage.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Black
        Me.tabMessage.Size = New System.Drawing.Size(200, 589)
        Me.tabMessage.TabIndex = 3
        Me.tabMessage.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1})
        Me.tabMessage.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.VisualStudio2005
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.UcGroupBox1)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 20)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(198, 568)
        Me.UiTabPage1.Text = "New Tab"
        '
        'UcGroupBox1
        '
        Me.UcGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox1.Controls.Add(Me.lblStep6)
        Me.UcGroupBox1.Controls.Add(Me.lblStep5)
        Me.UcGroupBox1.Controls.Add(Me.lblStep4)
        Me.UcGroupBox1.Controls.Add(Me.lblStep3)
        Me.UcGroupBox1.Controls.Add(Me.lblStep2)
        Me.UcGroupBox1.Controls.Add(Me.lblStep1)
        Me.UcGroupBox1.FadeIn = False
        Me.UcGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.UcGroupBox1.MinimumHeight = 100
        Me.UcGroupBox1.MinimumWidth = 200
        Me.UcGroupBox1.Name = "UcGroupBox1"
        Me.UcGroupBox1.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox1.Size = New System.Drawing.Size(192, 562)
        Me.UcGroupBox1.SizeStep = 2
        Me.UcGroupBox1.TabIndex = 0
        Me.UcGroupBox1.Text = "ステップ"
        Me.UcGroupBox1.TimeStep = 100
        Me.UcGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'lblStep6
        '
        Me.lblStep6.AutoSize = True
        Me.lblStep6.Location = New System.Drawing.Point(8, 101)
        Me.lblStep6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep6.Name = "lblStep6"
        Me.lblStep6.Size = New System.Drawing.Size(29, 12)
        Me.lblStep6.TabIndex = 5
        Me.lblStep6.Text = "登録"
        '
        'lblStep5
        '
        Me.lblStep5.AutoSize = True
        Me.lblStep5.Location = New System.Drawing.Point(8, 85)
        Me.lblStep5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep5.Name = "lblStep5"
        Me.lblStep5.Size = New System.Drawing.Size(53, 12)
        Me.lblStep5.TabIndex = 4
        Me.lblStep5.Text = "数量反映"
        '
        'lblStep4
        '
        Me.lblStep4.AutoSize = True
        Me.lblStep4.Location = New System.Drawing.Point(8, 69)
        Me.lblStep4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep4.Name = "lblStep4"
        Me.lblStep4.Size = New System.Drawing.Size(53, 12)
        Me.lblStep4.TabIndex = 3
        Me.lblStep4.Text = "数量計算"
        '
        'lblStep3
        '
        Me.lblStep3.AutoSize = True
        Me.lblStep3.Location = New System.Drawing.Point(8, 53)
        Me.lblStep3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(147, 12)
        Me.lblStep3.TabIndex = 2
        Me.lblStep3.Text = "項目突合せ（機械運転単価）"
        '
        'lblStep2
        '
        Me.lblStep2.AutoSize = True
        Me.lblStep2.Location = New System.Drawing.Point(8, 37)
        Me.lblStep2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(111, 12)
        Me.lblStep2.TabIndex = 1
        Me.lblStep2.Text = "項目突合せ（材料費）"
        '
        'lblStep1
        '
        Me.lblStep1.AutoSize = True
        Me.lblStep1.Location = New System.Drawing.Point(8, 21)
        Me.lblStep1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(111, 12)
        Me.lblStep1.TabIndex = 0
        Me.lblStep1.Text = "項目突合せ（労務費）"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UcButton5)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnNext)
        Me.Panel2.Controls.Add(Me.btnBack)
        Me.Panel2.Controls.Add(Me.btnOK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(806, 56)
        Me.Panel2.TabIndex = 5
        '
        'UcButton5
        '
        Me.UcButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcButton5.DualText = Nothing
        Me.UcButton5.DualTextFont = Nothing
        Me.UcButton5.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.UcButton5.DummyButton = True
        Me.UcButton5.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.UcButton5.ImageSize = New System.Drawing.Size(32, 32)
        Me.UcButton5.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.UcButton5.Location = New System.Drawing.Point(246, 0)
        Me.UcButton5.Message = Nothing
        Me.UcButton5.MessageLabelCommand = Nothing
        Me.UcButton5.MessageObject = Nothing
        Me.UcButton5.MessageToolStripStatusLabel = Nothing
        Me.UcButton5.Name = "UcButton5"
        Me.UcButton5.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcButton5.Size = New System.Drawing.Size(478, 56)
        Me.UcButton5.TabIndex = 4
        Me.UcButton5.TabStop = False
        Me.UcButton5.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.DualText = Nothing
        Me.btnCancel.DualTextFont = Nothing
        Me.btnCancel.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnCancel.DummyButton = False
        Me.btnCancel.Icon = CType(resources.GetObject("btnCancel.Icon"), System.Drawing.Icon)
        Me.btnCancel.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancel.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnCancel.Location = New System.Drawing.Point(724, 0)
        Me.btnCancel.Message = "編集内容をキャンセルします。"
        Me.btnCancel.MessageLabelCommand = Nothing
        Me.btnCancel.MessageObject = Nothing
        Me.btnCancel.MessageToolStripStatusLabel = Nothing
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnCancel.Size = New System.Drawing.Size(82, 56)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnNext
        '
        Me.btnNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNext.DualText = Nothing
        Me.btnNext.DualTextFont = Nothing
        Me.btnNext.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnNext.DummyButton = False
        Me.btnNext.Icon = CType(resources.GetObject("btnNext.Icon"), System.Drawing.Icon)
        Me.btnNext.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnNext.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNext.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnNext.Location = New System.Drawing.Point(164, 0)
        Me.btnNext.Message = "次のステップへ進みます。"
        Me.btnNext.MessageLabelCommand = Nothing
        Me.btnNext.MessageObject = Nothing
        Me.btnNext.MessageToolStripStatusLabel = Nothing
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnNext.Size = New System.Drawing.Size(82, 56)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "次へ"
        Me.btnNext.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnBack
        '
        Me.btnBack.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnBack.DualText = Nothing
        Me.btnBack.DualTextFont = Nothing
        Me.btnBack.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnBack.DummyButton = False
        Me.btnBack.Icon = CType(resources.GetObject("btnBack.Icon"), System.Drawing.Icon)
        Me.btnBack.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnBack.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnBack.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnBack.Location = New System.Drawing.Point(82, 0)
        Me.btnBack.Message = "前のステップへ戻ります。"
        Me.btnBack.MessageLabelCommand = Nothing
        Me.btnBack.MessageObject = Nothing
        Me.btnBack.MessageToolStripStatusLabel = Nothing
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnBack.Size = New System.Drawing.Size(82, 56)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "戻る"
        Me.btnBack.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnOK.DualText = Nothing
        Me.btnOK.DualTextFont = Nothing
        Me.btnOK.DualTextLocation = New System.Drawing.Point(0, 0)
        Me.btnOK.DummyButton = False
        Me.btnOK.Icon = CType(resources.GetObject("btnOK.Icon"), System.Drawing.Icon)
        Me.btnOK.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Near
        Me.btnOK.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnOK.ImageVerticalAlignment = Janus.Windows.EditControls.ImageVerticalAlignment.Center
        Me.btnOK.Location = New System.Drawing.Point(0, 0)
        Me.btnOK.Message = "編集内容を登録します。"
        Me.btnOK.MessageLabelCommand = Nothing
        Me.btnOK.MessageObject = Nothing
        Me.btnOK.MessageToolStripStatusLabel = Nothing
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.btnOK.Size = New System.Drawing.Size(82, 56)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "登録"
        Me.btnOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ImageSize = New System.Drawing.Size(16, 16)
        Me.RibbonStatusBar1.LeftPanelCommands.AddRange(New Janus.Windows.Ribbon.CommandBase() {Me.lblMessage})
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 645)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Office2007ColorScheme = Janus.Windows.Ribbon.Office2007ColorScheme.Blue
        Me.RibbonStatusBar1.Office2007CustomColor = System.Drawing.Color.Empty
        Me.RibbonStatusBar1.ShowToolTips = False
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(806, 23)
        Me.RibbonStatusBar1.SuperTipComponent.AutoPopDelay = 2000
        Me.RibbonStatusBar1.SuperTipComponent.ImageList = Nothing
        Me.RibbonStatusBar1.TabIndex = 2
        Me.RibbonStatusBar1.Text = "RibbonStatusBar1"
        Me.RibbonStatusBar1.UseCompatibleTextRendering = False
        '
        'UcGroupBox24
        '
        Me.UcGroupBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UcGroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.UcGroupBox24.Controls.Add(Me.cmbCoreMaterial)
        Me.UcGroupBox24.FadeIn = False
        Me.UcGroupBox24.Location = New System.Drawing.Point(5, 78)
        Me.UcGroupBox24.MinimumHeight = 100
        Me.UcGroupBox24.MinimumWidth = 200
        Me.UcGroupBox24.Name = "UcGroupBox24"
        Me.UcGroupBox24.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.UcGroupBox24.Size = New System.Drawing.Size(586, 55)
        Me.UcGroupBox24.SizeStep = 2
        Me.UcGroupBox24.TabIndex = 5
        Me.UcGroupBox24.Text = "芯材"
        Me.UcGroupBox24.TimeStep = 100
        Me.UcGroupBox24.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2003
        '
        'cmbCoreMaterial
        '
        Me.cmbCoreMaterial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCoreMaterial.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbCoreMaterial.ForcusAction = DaikaHyoCalcPlugin.ucComboBox.Action.Tab
        Me.cmbCoreMaterial.Initialize = False
        Me.cmbCoreMaterial.Location = New System.Drawing.Point(8, 18)
        Me.cmbCoreMaterial.Message = Nothing
        Me.cmbCoreMaterial.MessageLabelCommand = Nothing
        Me.cmbCoreMaterial.MessageObject = Nothing
        Me.cmbCoreMaterial.MessageToolStripStatusLabel = Nothing
        Me.cmbCoreMaterial.Name = "cmbCoreMaterial"
        Me.cmbCoreMaterial.Office2007ColorScheme = Janus.Windows.UI.Office2007ColorScheme.Blue
        Me.cmbCoreMaterial.Size = New System.Drawing.Size(568, 19)
        Me.cmbCoreMaterial.TabIndex = 0
        Me.cmbCoreMaterial.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'frmPlugin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 668)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 698)
        Me.MoveFocusNextKey = System.Windows.Forms.Keys.[Return]
        Me.MoveFocusPrevKey = System.Windows.Forms.Keys.Escape
        Me.Name = "frmPlugin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmBasePlugin"
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.tabStep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStep.ResumeLayout(False)
        Me.tabJinkenhi.ResumeLayout(False)
        Me.tabJinkenhi.PerformLayout()
        CType(Me.UcGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox2.ResumeLayout(False)
        CType(Me.UcGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox10.ResumeLayout(False)
        CType(Me.UcGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox9.ResumeLayout(False)
        CType(Me.UcGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox11.ResumeLayout(False)
        Me.tabZairyohi.ResumeLayout(False)
        Me.tabZairyohi.PerformLayout()
        CType(Me.UcGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox13.ResumeLayout(False)
        Me.tabUntentanka.ResumeLayout(False)
        Me.tabUntentanka.PerformLayout()
        CType(Me.UcGroupBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox21.ResumeLayout(False)
        CType(Me.UcGroupBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox20.ResumeLayout(False)
        CType(Me.UcGroupBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox19.ResumeLayout(False)
        CType(Me.UcGroupBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox18.ResumeLayout(False)
        CType(Me.UcGroupBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox14.ResumeLayout(False)
        CType(Me.UcGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox7.ResumeLayout(False)
        CType(Me.UcGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox3.ResumeLayout(False)
        Me.tabCalc.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.UcGroupBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox23.ResumeLayout(False)
        Me.UcGroupBox23.PerformLayout()
        CType(Me.UcGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox12.ResumeLayout(False)
        Me.UcGroupBox12.PerformLayout()
        CType(Me.UcGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox8.ResumeLayout(False)
        Me.UcGroupBox8.PerformLayout()
        Me.UcPanelAutoFit2.ResumeLayout(False)
        Me.UcPanelAutoFit1.ResumeLayout(False)
        CType(Me.grdDoshitsuTm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstDoshitsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcGroupBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox17.ResumeLayout(False)
        Me.UcGroupBox17.PerformLayout()
        CType(Me.UcGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox5.ResumeLayout(False)
        Me.UcGroupBox5.PerformLayout()
        CType(Me.UcGroupBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox22.ResumeLayout(False)
        Me.UcGroupBox22.PerformLayout()
        CType(Me.UcGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox6.ResumeLayout(False)
        Me.UcGroupBox6.PerformLayout()
        CType(Me.UcGroupBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox15.ResumeLayout(False)
        Me.UcGroupBox15.PerformLayout()
        CType(Me.UcGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox4.ResumeLayout(False)
        Me.UcGroupBox4.PerformLayout()
        Me.tabShowGrid.ResumeLayout(False)
        CType(Me.UcGroupBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox16.ResumeLayout(False)
        CType(Me.grdSekoLineItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPage2.ResumeLayout(False)
        CType(Me.UcGridEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstPluginSetting1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMessage.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        CType(Me.UcGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox1.ResumeLayout(False)
        Me.UcGroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.UcGroupBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UcGroupBox24.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OfficeFormAdorner1 As Janus.Windows.Ribbon.OfficeFormAdorner
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RibbonStatusBar1 As Janus.Windows.Ribbon.RibbonStatusBar
    Friend WithEvents tabMessage As DaikaHyoCalcPlugin.ucTab
    Friend WithEvents lblMessage As Janus.Windows.Ribbon.LabelCommand
    Friend WithEvents UiTabPage1 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents tabStep As DaikaHyoCalcPlugin.ucTab
    Friend WithEvents tabCalc As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UcGroupBox1 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnOK As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents UcButton5 As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnCancel As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnNext As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnBack As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents lblStep1 As System.Windows.Forms.Label
    Friend WithEvents tabJinkenhi As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblStep6 As System.Windows.Forms.Label
    Friend WithEvents lblStep5 As System.Windows.Forms.Label
    Friend WithEvents lblStep4 As System.Windows.Forms.Label
    Friend WithEvents lblStep3 As System.Windows.Forms.Label
    Friend WithEvents lblStep2 As System.Windows.Forms.Label
    Friend WithEvents tabZairyohi As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tabUntentanka As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tabShowGrid As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UcGroupBox16 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents grdSekoLineItem As DaikaHyoCalcPlugin.ucGridEx
    Friend WithEvents UiTabPage2 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents UcGridEx1 As DaikaHyoCalcPlugin.ucGridEx
    Friend WithEvents DstPluginSetting1 As DaikaHyoCalcPlugin.dstPluginSetting
    Friend WithEvents UcGroupBox9 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbFutsuSagyoin As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox11 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbSewayaku As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox4 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents numTs As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents UcGroupBox5 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents numL As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents UcGroupBox15 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents numTd As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents UcGroupBox10 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbTokushuSagyoin As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox13 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbMullMaterial As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox3 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbCrawlerTypeEarthAuger As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox7 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbCrawlerCrane As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox8 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents UcPanelAutoFit2 As DaikaHyoCalcPlugin.ucPanelAutoFit
    Friend WithEvents btnDownDoshitsu As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnUpDoshitsu As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents UcPanelAutoFit1 As DaikaHyoCalcPlugin.ucPanelAutoFit
    Friend WithEvents btnDeleteDoshitsu As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents btnAddDoshitsu As DaikaHyoCalcPlugin.ucButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numTm As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents grdDoshitsuTm As DaikaHyoCalcPlugin.ucGridEx
    Friend WithEvents UcGroupBox14 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbBackhoe As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox18 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbFullAutomaticMortarPlant As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox2 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbTobikou As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox21 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbChurningRod As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox20 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbChurningHead As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox19 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbChurningScrew As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents UcGroupBox6 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numQ As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UcGroupBox22 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numTk As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numNs As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents UcGroupBox17 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numTi As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DstDoshitsu1 As ContinuationUndergroundWallPillarSequence.dstDoshitsu
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbTi As DaikaHyoCalcPlugin.ucComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents UcGroupBox23 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents UcGroupBox12 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numN2 As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents numN1 As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents numN As DaikaHyoCalcPlugin.ucNumericEditBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents UcGroupBox24 As DaikaHyoCalcPlugin.ucGroupBox
    Friend WithEvents cmbCoreMaterial As DaikaHyoCalcPlugin.ucComboBox
End Class
