Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim lblSuggestedPrinciplesHeader2 As System.Windows.Forms.Label
        Dim lblSuggestedPrinciplesHeader1 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Button1 = New System.Windows.Forms.Button
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.lstImproving = New System.Windows.Forms.ListBox
        Me.AlphaGradientPanel1 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha9 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha95 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha10 = New BlueActivity.Controls.ColorWithAlpha
        Me.lblImprovingListHeader = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.lstStopping = New System.Windows.Forms.ListBox
        Me.AlphaGradientPanel3 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha56 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha94 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha96 = New BlueActivity.Controls.ColorWithAlpha
        Me.lblStoppingListHeader = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MnuItemFile = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemNew = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuItemSaveResults = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuItemPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemPrintPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuItemExit = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemView = New System.Windows.Forms.ToolStripMenuItem
        Me.M2010selection = New System.Windows.Forms.ToolStripMenuItem
        Me.M2003selection = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuItemSortAlphabetically = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemSortNumerically = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuItemSpecialPrinciples = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemLanguage = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemEnglish = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemChinese = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemGerman = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemJapanese = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemTurkish = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemSpanish = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemSpaMX = New System.Windows.Forms.ToolStripMenuItem
        Me.FrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CaptureImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IdeaManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrinciplesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuItemContent = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.MnuItemAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorWithAlpha3 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha4 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha19 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha20 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha15 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha16 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha54 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel14 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha81 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha100 = New BlueActivity.Controls.ColorWithAlpha
        Me.Label5 = New System.Windows.Forms.Label
        Me.AlphaGradientPanel5 = New BlueActivity.Controls.AlphaGradientPanel
        Me.lblInstructionShock = New System.Windows.Forms.Label
        Me.AlphaGradientPanel6 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha63 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha87 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha101 = New BlueActivity.Controls.ColorWithAlpha
        Me.lblInstructionShock2 = New System.Windows.Forms.Label
        Me.AlphaGradientPanel19 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha50 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha91 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha103 = New BlueActivity.Controls.ColorWithAlpha
        Me.lblSearchHeader = New System.Windows.Forms.Label
        Me.AlphaGradientPanel17 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha45 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha90 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha102 = New BlueActivity.Controls.ColorWithAlpha
        Me.GlassButton9 = New EnhancedGlassButton.GlassButton
        Me.GlassButton8 = New EnhancedGlassButton.GlassButton
        Me.GlassButton6 = New EnhancedGlassButton.GlassButton
        Me.GlassButton10 = New EnhancedGlassButton.GlassButton
        Me.lblDetailInfoHeader = New System.Windows.Forms.Label
        Me.ColorWithAlpha62 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha13 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha14 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel7 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha65 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel13 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha66 = New BlueActivity.Controls.ColorWithAlpha
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Wizs2c1 = New System.Windows.Forms.Panel
        Me.Wizs2c2 = New System.Windows.Forms.Panel
        Me.Wizc22a = New System.Windows.Forms.Panel
        Me.Wizc12a = New System.Windows.Forms.Panel
        Me.Wizc12c2 = New System.Windows.Forms.Panel
        Me.Wiza2a = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnWizBig2 = New MyXPButton.MyXPButton
        Me.btnWizBig1 = New MyXPButton.MyXPButton
        Me.btnWizBig4 = New MyXPButton.MyXPButton
        Me.btnWizBig3 = New MyXPButton.MyXPButton
        Me.BtnWizBig5 = New MyXPButton.MyXPButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.flpShock3 = New System.Windows.Forms.FlowLayoutPanel
        Me.TabControlEX1 = New Dotnetrix.Controls.TabControlEX
        Me.TabPageEX1 = New Dotnetrix.Controls.TabPageEX
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabPageEX2 = New Dotnetrix.Controls.TabPageEX
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LblWizStatus = New System.Windows.Forms.Label
        Me.AlphaGradientPanel21 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha25 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha60 = New BlueActivity.Controls.ColorWithAlpha
        Me.rdoWizIT = New System.Windows.Forms.RadioButton
        Me.rdoWizBiz = New System.Windows.Forms.RadioButton
        Me.rdoWizTech = New System.Windows.Forms.RadioButton
        Me.AlphaGradientPanel22 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha5 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha84 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha97 = New BlueActivity.Controls.ColorWithAlpha
        Me.Label20 = New System.Windows.Forms.Label
        Me.GlassButton1 = New EnhancedGlassButton.GlassButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnNext = New EnhancedGlassButton.GlassButton
        Me.flpShock = New System.Windows.Forms.FlowLayoutPanel
        Me.Tab1 = New Dotnetrix.Controls.TabControlEX
        Me.TabInstruction = New Dotnetrix.Controls.TabPageEX
        Me.txtBoxDesc = New System.Windows.Forms.TextBox
        Me.txtBoxInstruction = New System.Windows.Forms.TextBox
        Me.TabMatrixResult = New Dotnetrix.Controls.TabPageEX
        Me.flpMatrixResult = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblImprovingHeader = New System.Windows.Forms.Label
        Me.lblSelectedImproving = New System.Windows.Forms.Label
        Me.lblNoImproving = New System.Windows.Forms.Label
        Me.lblStoppingHeader = New System.Windows.Forms.Label
        Me.lblSelectedStopping = New System.Windows.Forms.Label
        Me.lblNoStopping = New System.Windows.Forms.Label
        Me.lblNoSelection = New System.Windows.Forms.Label
        Me.lblSuggestedHeader = New System.Windows.Forms.Label
        Me.lblSuggestedPrinciples = New System.Windows.Forms.Label
        Me.lblAlwaysHeader = New System.Windows.Forms.Label
        Me.lblAlways = New System.Windows.Forms.Label
        Me.AlphaGradientPanel9 = New BlueActivity.Controls.AlphaGradientPanel
        Me.rdoIT = New System.Windows.Forms.RadioButton
        Me.rdoBizMan = New System.Windows.Forms.RadioButton
        Me.rdoTechnical = New System.Windows.Forms.RadioButton
        Me.AlphaGradientPanel8 = New BlueActivity.Controls.AlphaGradientPanel
        Me.lblIndustriesHeader = New System.Windows.Forms.Label
        Me.pnlWiz3 = New System.Windows.Forms.Panel
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.txtBoxWiz3 = New System.Windows.Forms.TextBox
        Me.btnWizOK3 = New System.Windows.Forms.Button
        Me.btnWizClr3 = New System.Windows.Forms.Button
        Me.lstWiz3 = New System.Windows.Forms.ListBox
        Me.pnlWiz4 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.txtBoxWiz4 = New System.Windows.Forms.TextBox
        Me.btnWizOK4 = New System.Windows.Forms.Button
        Me.btnWizClr4 = New System.Windows.Forms.Button
        Me.lstWiz4 = New System.Windows.Forms.ListBox
        Me.pnlwiz2 = New System.Windows.Forms.Panel
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.btnWizOK2 = New System.Windows.Forms.Button
        Me.txtBoxWiz2 = New System.Windows.Forms.TextBox
        Me.btnWizClr2 = New System.Windows.Forms.Button
        Me.lstwiz2 = New System.Windows.Forms.ListBox
        Me.pnlWiz1 = New System.Windows.Forms.Panel
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.btnWizOK1 = New System.Windows.Forms.Button
        Me.txtBoxWiz1 = New System.Windows.Forms.TextBox
        Me.btnWizClr1 = New System.Windows.Forms.Button
        Me.lstWiz1 = New System.Windows.Forms.ListBox
        Me.ColorWithAlpha22 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha99 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha55 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha17 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha78 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha98 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha24 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha42 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha7 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha8 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha43 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha44 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha58 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha76 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha104 = New BlueActivity.Controls.ColorWithAlpha
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ColorWithAlpha36 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha37 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel18 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha12 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha47 = New BlueActivity.Controls.ColorWithAlpha
        Me.webBrowserInformation = New System.Windows.Forms.WebBrowser
        Me.txtUserNote = New System.Windows.Forms.TextBox
        Me.flpShock2 = New System.Windows.Forms.FlowLayoutPanel
        Me.AlphaGradientPanel2 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha52 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha53 = New BlueActivity.Controls.ColorWithAlpha
        Me.GlassButton3 = New EnhancedGlassButton.GlassButton
        Me.GlassButton2 = New EnhancedGlassButton.GlassButton
        Me.GrpBoxLanguage = New System.Windows.Forms.GroupBox
        Me.rdoFrench = New System.Windows.Forms.RadioButton
        Me.rdoSpaMX = New System.Windows.Forms.RadioButton
        Me.rdoSpanish = New System.Windows.Forms.RadioButton
        Me.rdoJapanese = New System.Windows.Forms.RadioButton
        Me.rdoChinese = New System.Windows.Forms.RadioButton
        Me.rdoGerman = New System.Windows.Forms.RadioButton
        Me.rdoTurkish = New System.Windows.Forms.RadioButton
        Me.rdoEnglish = New System.Windows.Forms.RadioButton
        Me.ChkBoxAlwaysShow = New System.Windows.Forms.CheckBox
        Me.ColorWithAlpha26 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha73 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha74 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha71 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha68 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha6 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha48 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha49 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha30 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha31 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha28 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha29 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha23 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha32 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha33 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha34 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha35 = New BlueActivity.Controls.ColorWithAlpha
        Me.Tab2 = New Dotnetrix.Controls.TabControlEX
        Me.TabMain = New Dotnetrix.Controls.TabPageEX
        Me.TabWizard = New Dotnetrix.Controls.TabPageEX
        Me.TabInformation = New Dotnetrix.Controls.TabPageEX
        Me.TabSettings = New Dotnetrix.Controls.TabPageEX
        Me.TabSearch = New Dotnetrix.Controls.TabPageEX
        Me.AlphaGradientPanel20 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha38 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha39 = New BlueActivity.Controls.ColorWithAlpha
        Me.AlphaGradientPanel12 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha57 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha64 = New BlueActivity.Controls.ColorWithAlpha
        Me.txtBoxSearch = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.AlphaGradientPanel11 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha46 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha51 = New BlueActivity.Controls.ColorWithAlpha
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.AlphaGradientPanel10 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha21 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha27 = New BlueActivity.Controls.ColorWithAlpha
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.AlphaGradientPanel4 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha11 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha18 = New BlueActivity.Controls.ColorWithAlpha
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSearch = New EnhancedGlassButton.GlassButton
        Me.TabTutor = New Dotnetrix.Controls.TabPageEX
        Me.AxPrincipleShockwave = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.ColorWithAlpha70 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha69 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha40 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha41 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha59 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha61 = New BlueActivity.Controls.ColorWithAlpha
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeWeightFactorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeWeightFactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GlassButton4 = New EnhancedGlassButton.GlassButton
        Me.GlassButton7 = New EnhancedGlassButton.GlassButton
        Me.GlassButton5 = New EnhancedGlassButton.GlassButton
        Me.LstWiz5 = New System.Windows.Forms.ListBox
        Me.BizManParameterDS1 = New Matrix_V3.BizManParameterDS
        Me.PnlWiz5 = New System.Windows.Forms.Panel
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.TxtBoxWiz5 = New System.Windows.Forms.TextBox
        Me.BtnWizOK5 = New System.Windows.Forms.Button
        Me.BtnClr5 = New System.Windows.Forms.Button
        lblSuggestedPrinciplesHeader2 = New System.Windows.Forms.Label
        lblSuggestedPrinciplesHeader1 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.AlphaGradientPanel1.SuspendLayout()
        Me.AlphaGradientPanel3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.AlphaGradientPanel14.SuspendLayout()
        Me.AlphaGradientPanel5.SuspendLayout()
        Me.AlphaGradientPanel6.SuspendLayout()
        Me.AlphaGradientPanel19.SuspendLayout()
        Me.AlphaGradientPanel17.SuspendLayout()
        Me.AlphaGradientPanel7.SuspendLayout()
        Me.AlphaGradientPanel13.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControlEX1.SuspendLayout()
        Me.TabPageEX1.SuspendLayout()
        Me.TabPageEX2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.AlphaGradientPanel21.SuspendLayout()
        Me.AlphaGradientPanel22.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.TabInstruction.SuspendLayout()
        Me.TabMatrixResult.SuspendLayout()
        Me.flpMatrixResult.SuspendLayout()
        Me.AlphaGradientPanel9.SuspendLayout()
        Me.AlphaGradientPanel8.SuspendLayout()
        Me.pnlWiz3.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.pnlWiz4.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.pnlwiz2.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.pnlWiz1.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.AlphaGradientPanel18.SuspendLayout()
        Me.AlphaGradientPanel2.SuspendLayout()
        Me.GrpBoxLanguage.SuspendLayout()
        Me.Tab2.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.TabWizard.SuspendLayout()
        Me.TabInformation.SuspendLayout()
        Me.TabSettings.SuspendLayout()
        Me.TabSearch.SuspendLayout()
        Me.AlphaGradientPanel20.SuspendLayout()
        Me.AlphaGradientPanel12.SuspendLayout()
        Me.AlphaGradientPanel11.SuspendLayout()
        Me.AlphaGradientPanel10.SuspendLayout()
        Me.AlphaGradientPanel4.SuspendLayout()
        Me.TabTutor.SuspendLayout()
        CType(Me.AxPrincipleShockwave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.BizManParameterDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlWiz5.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSuggestedPrinciplesHeader2
        '
        resources.ApplyResources(lblSuggestedPrinciplesHeader2, "lblSuggestedPrinciplesHeader2")
        lblSuggestedPrinciplesHeader2.ForeColor = System.Drawing.Color.White
        lblSuggestedPrinciplesHeader2.Name = "lblSuggestedPrinciplesHeader2"
        '
        'lblSuggestedPrinciplesHeader1
        '
        resources.ApplyResources(lblSuggestedPrinciplesHeader1, "lblSuggestedPrinciplesHeader1")
        lblSuggestedPrinciplesHeader1.ForeColor = System.Drawing.Color.White
        lblSuggestedPrinciplesHeader1.Name = "lblSuggestedPrinciplesHeader1"
        '
        'Label6
        '
        resources.ApplyResources(Label6, "Label6")
        Label6.ForeColor = System.Drawing.Color.White
        Label6.Name = "Label6"
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lstImproving)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AlphaGradientPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lstStopping)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AlphaGradientPanel3)
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageList = Me.ImageList4
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "Help_ico_8.ico")
        Me.ImageList4.Images.SetKeyName(1, "1_ico_5.ico")
        Me.ImageList4.Images.SetKeyName(2, "zoom-in-48x48.png")
        '
        'lstImproving
        '
        Me.lstImproving.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lstImproving.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lstImproving, "lstImproving")
        Me.lstImproving.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstImproving.ForeColor = System.Drawing.Color.Black
        Me.lstImproving.FormattingEnabled = True
        Me.lstImproving.MultiColumn = True
        Me.lstImproving.Name = "lstImproving"
        Me.lstImproving.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ToolTip1.SetToolTip(Me.lstImproving, resources.GetString("lstImproving.ToolTip"))
        '
        'AlphaGradientPanel1
        '
        Me.AlphaGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel1.Border = True
        Me.AlphaGradientPanel1.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha9)
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha95)
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha10)
        Me.AlphaGradientPanel1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel1.Controls.Add(Me.lblImprovingListHeader)
        Me.AlphaGradientPanel1.CornerRadius = 10
        Me.AlphaGradientPanel1.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        resources.ApplyResources(Me.AlphaGradientPanel1, "AlphaGradientPanel1")
        Me.AlphaGradientPanel1.Gradient = True
        Me.AlphaGradientPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel1.GradientOffset = 1.0!
        Me.AlphaGradientPanel1.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel1.Grayscale = False
        Me.AlphaGradientPanel1.Image = Nothing
        Me.AlphaGradientPanel1.ImageAlpha = 75
        Me.AlphaGradientPanel1.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel1.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel1.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel1.Name = "AlphaGradientPanel1"
        Me.AlphaGradientPanel1.Rounded = True
        '
        'ColorWithAlpha9
        '
        Me.ColorWithAlpha9.Alpha = 255
        Me.ColorWithAlpha9.Color = System.Drawing.Color.White
        Me.ColorWithAlpha9.Parent = Me.AlphaGradientPanel1
        '
        'ColorWithAlpha95
        '
        Me.ColorWithAlpha95.Alpha = 255
        Me.ColorWithAlpha95.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha95.Parent = Me.AlphaGradientPanel1
        '
        'ColorWithAlpha10
        '
        Me.ColorWithAlpha10.Alpha = 255
        Me.ColorWithAlpha10.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha10.Parent = Me.AlphaGradientPanel1
        '
        'lblImprovingListHeader
        '
        resources.ApplyResources(Me.lblImprovingListHeader, "lblImprovingListHeader")
        Me.lblImprovingListHeader.ForeColor = System.Drawing.Color.White
        Me.lblImprovingListHeader.Name = "lblImprovingListHeader"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImageList = Me.ImageList4
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lstStopping
        '
        Me.lstStopping.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lstStopping.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lstStopping, "lstStopping")
        Me.lstStopping.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstStopping.ForeColor = System.Drawing.Color.Black
        Me.lstStopping.FormattingEnabled = True
        Me.lstStopping.MultiColumn = True
        Me.lstStopping.Name = "lstStopping"
        Me.lstStopping.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ToolTip1.SetToolTip(Me.lstStopping, resources.GetString("lstStopping.ToolTip"))
        '
        'AlphaGradientPanel3
        '
        Me.AlphaGradientPanel3.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel3.Border = True
        Me.AlphaGradientPanel3.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha56)
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha94)
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha96)
        Me.AlphaGradientPanel3.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel3.Controls.Add(Me.lblStoppingListHeader)
        Me.AlphaGradientPanel3.CornerRadius = 10
        Me.AlphaGradientPanel3.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        resources.ApplyResources(Me.AlphaGradientPanel3, "AlphaGradientPanel3")
        Me.AlphaGradientPanel3.Gradient = True
        Me.AlphaGradientPanel3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel3.GradientOffset = 1.0!
        Me.AlphaGradientPanel3.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel3.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel3.Grayscale = False
        Me.AlphaGradientPanel3.Image = Nothing
        Me.AlphaGradientPanel3.ImageAlpha = 75
        Me.AlphaGradientPanel3.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel3.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel3.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel3.Name = "AlphaGradientPanel3"
        Me.AlphaGradientPanel3.Rounded = True
        '
        'ColorWithAlpha56
        '
        Me.ColorWithAlpha56.Alpha = 255
        Me.ColorWithAlpha56.Color = System.Drawing.Color.White
        Me.ColorWithAlpha56.Parent = Me.AlphaGradientPanel3
        '
        'ColorWithAlpha94
        '
        Me.ColorWithAlpha94.Alpha = 255
        Me.ColorWithAlpha94.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha94.Parent = Me.AlphaGradientPanel3
        '
        'ColorWithAlpha96
        '
        Me.ColorWithAlpha96.Alpha = 255
        Me.ColorWithAlpha96.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha96.Parent = Me.AlphaGradientPanel3
        '
        'lblStoppingListHeader
        '
        resources.ApplyResources(Me.lblStoppingListHeader, "lblStoppingListHeader")
        Me.lblStoppingListHeader.ForeColor = System.Drawing.Color.White
        Me.lblStoppingListHeader.Name = "lblStoppingListHeader"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(241, Byte), Integer))
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuItemFile, Me.MnuItemView, Me.MnuItemLanguage, Me.ToolToolStripMenuItem, Me.MnuItemHelp})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        '
        'MnuItemFile
        '
        Me.MnuItemFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuItemNew, Me.MnuItemOpen, Me.ToolStripMenuItem3, Me.MnuItemSaveResults, Me.ToolStripMenuItem4, Me.MnuItemPrint, Me.MnuItemPrintPreview, Me.ToolStripMenuItem6, Me.ToolStripMenuItem5, Me.MnuItemExit})
        resources.ApplyResources(Me.MnuItemFile, "MnuItemFile")
        Me.MnuItemFile.ForeColor = System.Drawing.Color.Black
        Me.MnuItemFile.Name = "MnuItemFile"
        '
        'MnuItemNew
        '
        resources.ApplyResources(Me.MnuItemNew, "MnuItemNew")
        Me.MnuItemNew.Name = "MnuItemNew"
        '
        'MnuItemOpen
        '
        resources.ApplyResources(Me.MnuItemOpen, "MnuItemOpen")
        Me.MnuItemOpen.Name = "MnuItemOpen"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'MnuItemSaveResults
        '
        resources.ApplyResources(Me.MnuItemSaveResults, "MnuItemSaveResults")
        Me.MnuItemSaveResults.Name = "MnuItemSaveResults"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'MnuItemPrint
        '
        resources.ApplyResources(Me.MnuItemPrint, "MnuItemPrint")
        Me.MnuItemPrint.Name = "MnuItemPrint"
        '
        'MnuItemPrintPreview
        '
        resources.ApplyResources(Me.MnuItemPrintPreview, "MnuItemPrintPreview")
        Me.MnuItemPrintPreview.Name = "MnuItemPrintPreview"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'MnuItemExit
        '
        resources.ApplyResources(Me.MnuItemExit, "MnuItemExit")
        Me.MnuItemExit.Name = "MnuItemExit"
        '
        'MnuItemView
        '
        Me.MnuItemView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M2010selection, Me.M2003selection, Me.ToolStripSeparator1, Me.MnuItemSortAlphabetically, Me.MnuItemSortNumerically, Me.ToolStripMenuItem2, Me.MnuItemSpecialPrinciples})
        resources.ApplyResources(Me.MnuItemView, "MnuItemView")
        Me.MnuItemView.ForeColor = System.Drawing.Color.Black
        Me.MnuItemView.Name = "MnuItemView"
        '
        'M2010selection
        '
        Me.M2010selection.Checked = True
        Me.M2010selection.CheckState = System.Windows.Forms.CheckState.Checked
        Me.M2010selection.Name = "M2010selection"
        resources.ApplyResources(Me.M2010selection, "M2010selection")
        '
        'M2003selection
        '
        Me.M2003selection.Name = "M2003selection"
        resources.ApplyResources(Me.M2003selection, "M2003selection")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'MnuItemSortAlphabetically
        '
        resources.ApplyResources(Me.MnuItemSortAlphabetically, "MnuItemSortAlphabetically")
        Me.MnuItemSortAlphabetically.Name = "MnuItemSortAlphabetically"
        '
        'MnuItemSortNumerically
        '
        Me.MnuItemSortNumerically.Checked = True
        Me.MnuItemSortNumerically.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.MnuItemSortNumerically, "MnuItemSortNumerically")
        Me.MnuItemSortNumerically.Name = "MnuItemSortNumerically"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'MnuItemSpecialPrinciples
        '
        Me.MnuItemSpecialPrinciples.CheckOnClick = True
        resources.ApplyResources(Me.MnuItemSpecialPrinciples, "MnuItemSpecialPrinciples")
        Me.MnuItemSpecialPrinciples.Name = "MnuItemSpecialPrinciples"
        '
        'MnuItemLanguage
        '
        Me.MnuItemLanguage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuItemEnglish, Me.MnuItemChinese, Me.MnuItemGerman, Me.MnuItemJapanese, Me.MnuItemTurkish, Me.MnuItemSpanish, Me.MnuItemSpaMX, Me.FrenchToolStripMenuItem})
        resources.ApplyResources(Me.MnuItemLanguage, "MnuItemLanguage")
        Me.MnuItemLanguage.ForeColor = System.Drawing.Color.Black
        Me.MnuItemLanguage.Name = "MnuItemLanguage"
        '
        'MnuItemEnglish
        '
        resources.ApplyResources(Me.MnuItemEnglish, "MnuItemEnglish")
        Me.MnuItemEnglish.Name = "MnuItemEnglish"
        '
        'MnuItemChinese
        '
        resources.ApplyResources(Me.MnuItemChinese, "MnuItemChinese")
        Me.MnuItemChinese.Name = "MnuItemChinese"
        '
        'MnuItemGerman
        '
        resources.ApplyResources(Me.MnuItemGerman, "MnuItemGerman")
        Me.MnuItemGerman.Name = "MnuItemGerman"
        '
        'MnuItemJapanese
        '
        resources.ApplyResources(Me.MnuItemJapanese, "MnuItemJapanese")
        Me.MnuItemJapanese.Name = "MnuItemJapanese"
        '
        'MnuItemTurkish
        '
        Me.MnuItemTurkish.Name = "MnuItemTurkish"
        resources.ApplyResources(Me.MnuItemTurkish, "MnuItemTurkish")
        '
        'MnuItemSpanish
        '
        Me.MnuItemSpanish.Name = "MnuItemSpanish"
        resources.ApplyResources(Me.MnuItemSpanish, "MnuItemSpanish")
        '
        'MnuItemSpaMX
        '
        Me.MnuItemSpaMX.Name = "MnuItemSpaMX"
        resources.ApplyResources(Me.MnuItemSpaMX, "MnuItemSpaMX")
        '
        'FrenchToolStripMenuItem
        '
        Me.FrenchToolStripMenuItem.Name = "FrenchToolStripMenuItem"
        resources.ApplyResources(Me.FrenchToolStripMenuItem, "FrenchToolStripMenuItem")
        '
        'ToolToolStripMenuItem
        '
        Me.ToolToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaptureImageToolStripMenuItem, Me.IdeaManagerToolStripMenuItem, Me.PrinciplesToolStripMenuItem})
        resources.ApplyResources(Me.ToolToolStripMenuItem, "ToolToolStripMenuItem")
        Me.ToolToolStripMenuItem.Name = "ToolToolStripMenuItem"
        '
        'CaptureImageToolStripMenuItem
        '
        Me.CaptureImageToolStripMenuItem.Name = "CaptureImageToolStripMenuItem"
        resources.ApplyResources(Me.CaptureImageToolStripMenuItem, "CaptureImageToolStripMenuItem")
        '
        'IdeaManagerToolStripMenuItem
        '
        Me.IdeaManagerToolStripMenuItem.Name = "IdeaManagerToolStripMenuItem"
        resources.ApplyResources(Me.IdeaManagerToolStripMenuItem, "IdeaManagerToolStripMenuItem")
        '
        'PrinciplesToolStripMenuItem
        '
        Me.PrinciplesToolStripMenuItem.Name = "PrinciplesToolStripMenuItem"
        resources.ApplyResources(Me.PrinciplesToolStripMenuItem, "PrinciplesToolStripMenuItem")
        '
        'MnuItemHelp
        '
        Me.MnuItemHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuItemContent, Me.ToolStripMenuItem1, Me.MnuItemAbout})
        resources.ApplyResources(Me.MnuItemHelp, "MnuItemHelp")
        Me.MnuItemHelp.ForeColor = System.Drawing.Color.Black
        Me.MnuItemHelp.Name = "MnuItemHelp"
        '
        'MnuItemContent
        '
        resources.ApplyResources(Me.MnuItemContent, "MnuItemContent")
        Me.MnuItemContent.Name = "MnuItemContent"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'MnuItemAbout
        '
        resources.ApplyResources(Me.MnuItemAbout, "MnuItemAbout")
        Me.MnuItemAbout.Name = "MnuItemAbout"
        '
        'ColorWithAlpha3
        '
        Me.ColorWithAlpha3.Alpha = 255
        Me.ColorWithAlpha3.Color = System.Drawing.Color.White
        Me.ColorWithAlpha3.Parent = Nothing
        '
        'ColorWithAlpha4
        '
        Me.ColorWithAlpha4.Alpha = 255
        Me.ColorWithAlpha4.Color = System.Drawing.Color.White
        Me.ColorWithAlpha4.Parent = Nothing
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = 255
        Me.ColorWithAlpha2.Color = System.Drawing.Color.Silver
        Me.ColorWithAlpha2.Parent = Nothing
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.White
        Me.ColorWithAlpha1.Parent = Nothing
        '
        'ColorWithAlpha19
        '
        Me.ColorWithAlpha19.Alpha = 255
        Me.ColorWithAlpha19.Color = System.Drawing.Color.White
        Me.ColorWithAlpha19.Parent = Nothing
        '
        'ColorWithAlpha20
        '
        Me.ColorWithAlpha20.Alpha = 255
        Me.ColorWithAlpha20.Color = System.Drawing.Color.Silver
        Me.ColorWithAlpha20.Parent = Nothing
        '
        'ColorWithAlpha15
        '
        Me.ColorWithAlpha15.Alpha = 255
        Me.ColorWithAlpha15.Color = System.Drawing.Color.White
        Me.ColorWithAlpha15.Parent = Nothing
        '
        'ColorWithAlpha16
        '
        Me.ColorWithAlpha16.Alpha = 255
        Me.ColorWithAlpha16.Color = System.Drawing.Color.Silver
        Me.ColorWithAlpha16.Parent = Nothing
        '
        'ColorWithAlpha54
        '
        Me.ColorWithAlpha54.Alpha = 255
        Me.ColorWithAlpha54.Color = System.Drawing.Color.White
        Me.ColorWithAlpha54.Parent = Me.AlphaGradientPanel5
        '
        'AlphaGradientPanel14
        '
        resources.ApplyResources(Me.AlphaGradientPanel14, "AlphaGradientPanel14")
        Me.AlphaGradientPanel14.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel14.Border = True
        Me.AlphaGradientPanel14.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel14.Colors.Add(Me.ColorWithAlpha54)
        Me.AlphaGradientPanel14.Colors.Add(Me.ColorWithAlpha81)
        Me.AlphaGradientPanel14.Colors.Add(Me.ColorWithAlpha100)
        Me.AlphaGradientPanel14.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel14.Controls.Add(Me.Label5)
        Me.AlphaGradientPanel14.Controls.Add(Label6)
        Me.AlphaGradientPanel14.CornerRadius = 10
        Me.AlphaGradientPanel14.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        Me.AlphaGradientPanel14.Gradient = True
        Me.AlphaGradientPanel14.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel14.GradientOffset = 1.0!
        Me.AlphaGradientPanel14.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel14.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel14.Grayscale = False
        Me.AlphaGradientPanel14.Image = Nothing
        Me.AlphaGradientPanel14.ImageAlpha = 75
        Me.AlphaGradientPanel14.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel14.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel14.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel14.Name = "AlphaGradientPanel14"
        Me.AlphaGradientPanel14.Rounded = True
        '
        'ColorWithAlpha81
        '
        Me.ColorWithAlpha81.Alpha = 255
        Me.ColorWithAlpha81.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha81.Parent = Me.AlphaGradientPanel5
        '
        'ColorWithAlpha100
        '
        Me.ColorWithAlpha100.Alpha = 255
        Me.ColorWithAlpha100.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha100.Parent = Me.AlphaGradientPanel5
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'AlphaGradientPanel5
        '
        resources.ApplyResources(Me.AlphaGradientPanel5, "AlphaGradientPanel5")
        Me.AlphaGradientPanel5.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel5.Border = True
        Me.AlphaGradientPanel5.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel5.Colors.Add(Me.ColorWithAlpha54)
        Me.AlphaGradientPanel5.Colors.Add(Me.ColorWithAlpha81)
        Me.AlphaGradientPanel5.Colors.Add(Me.ColorWithAlpha100)
        Me.AlphaGradientPanel5.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel5.Controls.Add(Me.lblInstructionShock)
        Me.AlphaGradientPanel5.Controls.Add(lblSuggestedPrinciplesHeader1)
        Me.AlphaGradientPanel5.CornerRadius = 10
        Me.AlphaGradientPanel5.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        Me.AlphaGradientPanel5.Gradient = True
        Me.AlphaGradientPanel5.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel5.GradientOffset = 1.0!
        Me.AlphaGradientPanel5.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel5.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel5.Grayscale = False
        Me.AlphaGradientPanel5.Image = Nothing
        Me.AlphaGradientPanel5.ImageAlpha = 75
        Me.AlphaGradientPanel5.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel5.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel5.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel5.Name = "AlphaGradientPanel5"
        Me.AlphaGradientPanel5.Rounded = True
        '
        'lblInstructionShock
        '
        resources.ApplyResources(Me.lblInstructionShock, "lblInstructionShock")
        Me.lblInstructionShock.ForeColor = System.Drawing.Color.White
        Me.lblInstructionShock.Name = "lblInstructionShock"
        '
        'AlphaGradientPanel6
        '
        resources.ApplyResources(Me.AlphaGradientPanel6, "AlphaGradientPanel6")
        Me.AlphaGradientPanel6.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel6.Border = True
        Me.AlphaGradientPanel6.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel6.Colors.Add(Me.ColorWithAlpha63)
        Me.AlphaGradientPanel6.Colors.Add(Me.ColorWithAlpha87)
        Me.AlphaGradientPanel6.Colors.Add(Me.ColorWithAlpha101)
        Me.AlphaGradientPanel6.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel6.Controls.Add(Me.lblInstructionShock2)
        Me.AlphaGradientPanel6.Controls.Add(lblSuggestedPrinciplesHeader2)
        Me.AlphaGradientPanel6.CornerRadius = 10
        Me.AlphaGradientPanel6.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        Me.AlphaGradientPanel6.Gradient = True
        Me.AlphaGradientPanel6.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel6.GradientOffset = 1.0!
        Me.AlphaGradientPanel6.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel6.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel6.Grayscale = False
        Me.AlphaGradientPanel6.Image = Nothing
        Me.AlphaGradientPanel6.ImageAlpha = 75
        Me.AlphaGradientPanel6.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel6.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel6.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel6.Name = "AlphaGradientPanel6"
        Me.AlphaGradientPanel6.Rounded = True
        '
        'ColorWithAlpha63
        '
        Me.ColorWithAlpha63.Alpha = 255
        Me.ColorWithAlpha63.Color = System.Drawing.Color.White
        Me.ColorWithAlpha63.Parent = Me.AlphaGradientPanel6
        '
        'ColorWithAlpha87
        '
        Me.ColorWithAlpha87.Alpha = 255
        Me.ColorWithAlpha87.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha87.Parent = Me.AlphaGradientPanel6
        '
        'ColorWithAlpha101
        '
        Me.ColorWithAlpha101.Alpha = 255
        Me.ColorWithAlpha101.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha101.Parent = Me.AlphaGradientPanel6
        '
        'lblInstructionShock2
        '
        resources.ApplyResources(Me.lblInstructionShock2, "lblInstructionShock2")
        Me.lblInstructionShock2.ForeColor = System.Drawing.Color.White
        Me.lblInstructionShock2.Name = "lblInstructionShock2"
        '
        'AlphaGradientPanel19
        '
        Me.AlphaGradientPanel19.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel19.Border = True
        Me.AlphaGradientPanel19.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel19.Colors.Add(Me.ColorWithAlpha50)
        Me.AlphaGradientPanel19.Colors.Add(Me.ColorWithAlpha91)
        Me.AlphaGradientPanel19.Colors.Add(Me.ColorWithAlpha103)
        Me.AlphaGradientPanel19.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel19.Controls.Add(Me.lblSearchHeader)
        Me.AlphaGradientPanel19.CornerRadius = 10
        Me.AlphaGradientPanel19.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        Me.AlphaGradientPanel19.Gradient = True
        Me.AlphaGradientPanel19.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel19.GradientOffset = 1.0!
        Me.AlphaGradientPanel19.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel19.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel19.Grayscale = False
        Me.AlphaGradientPanel19.Image = Nothing
        Me.AlphaGradientPanel19.ImageAlpha = 75
        Me.AlphaGradientPanel19.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel19.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel19.ImageSize = New System.Drawing.Size(48, 48)
        resources.ApplyResources(Me.AlphaGradientPanel19, "AlphaGradientPanel19")
        Me.AlphaGradientPanel19.Name = "AlphaGradientPanel19"
        Me.AlphaGradientPanel19.Rounded = True
        '
        'ColorWithAlpha50
        '
        Me.ColorWithAlpha50.Alpha = 255
        Me.ColorWithAlpha50.Color = System.Drawing.Color.White
        Me.ColorWithAlpha50.Parent = Me.AlphaGradientPanel19
        '
        'ColorWithAlpha91
        '
        Me.ColorWithAlpha91.Alpha = 255
        Me.ColorWithAlpha91.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha91.Parent = Me.AlphaGradientPanel19
        '
        'ColorWithAlpha103
        '
        Me.ColorWithAlpha103.Alpha = 255
        Me.ColorWithAlpha103.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha103.Parent = Me.AlphaGradientPanel19
        '
        'lblSearchHeader
        '
        resources.ApplyResources(Me.lblSearchHeader, "lblSearchHeader")
        Me.lblSearchHeader.ForeColor = System.Drawing.Color.White
        Me.lblSearchHeader.Name = "lblSearchHeader"
        '
        'AlphaGradientPanel17
        '
        resources.ApplyResources(Me.AlphaGradientPanel17, "AlphaGradientPanel17")
        Me.AlphaGradientPanel17.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel17.Border = True
        Me.AlphaGradientPanel17.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel17.Colors.Add(Me.ColorWithAlpha45)
        Me.AlphaGradientPanel17.Colors.Add(Me.ColorWithAlpha90)
        Me.AlphaGradientPanel17.Colors.Add(Me.ColorWithAlpha102)
        Me.AlphaGradientPanel17.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel17.Controls.Add(Me.GlassButton9)
        Me.AlphaGradientPanel17.Controls.Add(Me.GlassButton8)
        Me.AlphaGradientPanel17.Controls.Add(Me.GlassButton6)
        Me.AlphaGradientPanel17.Controls.Add(Me.GlassButton10)
        Me.AlphaGradientPanel17.Controls.Add(Me.lblDetailInfoHeader)
        Me.AlphaGradientPanel17.CornerRadius = 10
        Me.AlphaGradientPanel17.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        Me.AlphaGradientPanel17.Gradient = True
        Me.AlphaGradientPanel17.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel17.GradientOffset = 1.0!
        Me.AlphaGradientPanel17.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel17.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel17.Grayscale = False
        Me.AlphaGradientPanel17.Image = Nothing
        Me.AlphaGradientPanel17.ImageAlpha = 75
        Me.AlphaGradientPanel17.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel17.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel17.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel17.Name = "AlphaGradientPanel17"
        Me.AlphaGradientPanel17.Rounded = True
        '
        'ColorWithAlpha45
        '
        Me.ColorWithAlpha45.Alpha = 255
        Me.ColorWithAlpha45.Color = System.Drawing.Color.White
        Me.ColorWithAlpha45.Parent = Me.AlphaGradientPanel17
        '
        'ColorWithAlpha90
        '
        Me.ColorWithAlpha90.Alpha = 255
        Me.ColorWithAlpha90.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha90.Parent = Me.AlphaGradientPanel17
        '
        'ColorWithAlpha102
        '
        Me.ColorWithAlpha102.Alpha = 255
        Me.ColorWithAlpha102.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha102.Parent = Me.AlphaGradientPanel17
        '
        'GlassButton9
        '
        resources.ApplyResources(Me.GlassButton9, "GlassButton9")
        Me.GlassButton9.BackColor = System.Drawing.Color.LavenderBlush
        Me.GlassButton9.CornerRadius = 15
        Me.GlassButton9.ForeColor = System.Drawing.Color.Ivory
        Me.GlassButton9.Name = "GlassButton9"
        Me.ToolTip1.SetToolTip(Me.GlassButton9, resources.GetString("GlassButton9.ToolTip"))
        '
        'GlassButton8
        '
        resources.ApplyResources(Me.GlassButton8, "GlassButton8")
        Me.GlassButton8.BackColor = System.Drawing.Color.LavenderBlush
        Me.GlassButton8.CornerRadius = 15
        Me.GlassButton8.ForeColor = System.Drawing.Color.Ivory
        Me.GlassButton8.Name = "GlassButton8"
        Me.ToolTip1.SetToolTip(Me.GlassButton8, resources.GetString("GlassButton8.ToolTip"))
        '
        'GlassButton6
        '
        resources.ApplyResources(Me.GlassButton6, "GlassButton6")
        Me.GlassButton6.BackColor = System.Drawing.Color.LavenderBlush
        Me.GlassButton6.CornerRadius = 15
        Me.GlassButton6.ForeColor = System.Drawing.Color.Ivory
        Me.GlassButton6.Name = "GlassButton6"
        Me.ToolTip1.SetToolTip(Me.GlassButton6, resources.GetString("GlassButton6.ToolTip"))
        '
        'GlassButton10
        '
        resources.ApplyResources(Me.GlassButton10, "GlassButton10")
        Me.GlassButton10.BackColor = System.Drawing.Color.LavenderBlush
        Me.GlassButton10.CornerRadius = 15
        Me.GlassButton10.ForeColor = System.Drawing.Color.Ivory
        Me.GlassButton10.Name = "GlassButton10"
        Me.ToolTip1.SetToolTip(Me.GlassButton10, resources.GetString("GlassButton10.ToolTip"))
        '
        'lblDetailInfoHeader
        '
        resources.ApplyResources(Me.lblDetailInfoHeader, "lblDetailInfoHeader")
        Me.lblDetailInfoHeader.ForeColor = System.Drawing.Color.White
        Me.lblDetailInfoHeader.Name = "lblDetailInfoHeader"
        '
        'ColorWithAlpha62
        '
        Me.ColorWithAlpha62.Alpha = 255
        Me.ColorWithAlpha62.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha62.Parent = Nothing
        '
        'ColorWithAlpha13
        '
        Me.ColorWithAlpha13.Alpha = 255
        Me.ColorWithAlpha13.Color = System.Drawing.Color.White
        Me.ColorWithAlpha13.Parent = Nothing
        '
        'ColorWithAlpha14
        '
        Me.ColorWithAlpha14.Alpha = 255
        Me.ColorWithAlpha14.Color = System.Drawing.Color.White
        Me.ColorWithAlpha14.Parent = Nothing
        '
        'AlphaGradientPanel7
        '
        Me.AlphaGradientPanel7.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel7.Border = True
        Me.AlphaGradientPanel7.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel7.Colors.Add(Me.ColorWithAlpha65)
        Me.AlphaGradientPanel7.Colors.Add(Me.ColorWithAlpha66)
        Me.AlphaGradientPanel7.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel7.Controls.Add(Me.GlassButton1)
        Me.AlphaGradientPanel7.Controls.Add(Me.btnNext)
        Me.AlphaGradientPanel7.Controls.Add(Me.flpShock)
        Me.AlphaGradientPanel7.Controls.Add(Me.AlphaGradientPanel5)
        Me.AlphaGradientPanel7.Controls.Add(Me.Tab1)
        Me.AlphaGradientPanel7.Controls.Add(Me.SplitContainer1)
        Me.AlphaGradientPanel7.Controls.Add(Me.AlphaGradientPanel9)
        Me.AlphaGradientPanel7.Controls.Add(Me.AlphaGradientPanel8)
        Me.AlphaGradientPanel7.CornerRadius = 20
        Me.AlphaGradientPanel7.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        resources.ApplyResources(Me.AlphaGradientPanel7, "AlphaGradientPanel7")
        Me.AlphaGradientPanel7.Gradient = True
        Me.AlphaGradientPanel7.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel7.GradientOffset = 1.0!
        Me.AlphaGradientPanel7.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel7.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel7.Grayscale = False
        Me.AlphaGradientPanel7.Image = Nothing
        Me.AlphaGradientPanel7.ImageAlpha = 75
        Me.AlphaGradientPanel7.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel7.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel7.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel7.Name = "AlphaGradientPanel7"
        Me.AlphaGradientPanel7.Rounded = False
        '
        'ColorWithAlpha65
        '
        Me.ColorWithAlpha65.Alpha = 255
        Me.ColorWithAlpha65.Color = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ColorWithAlpha65.Parent = Me.AlphaGradientPanel7
        '
        'AlphaGradientPanel13
        '
        Me.AlphaGradientPanel13.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel13.Border = True
        Me.AlphaGradientPanel13.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel13.Colors.Add(Me.ColorWithAlpha65)
        Me.AlphaGradientPanel13.Colors.Add(Me.ColorWithAlpha66)
        Me.AlphaGradientPanel13.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel13.Controls.Add(Me.Panel3)
        Me.AlphaGradientPanel13.Controls.Add(Me.flpShock3)
        Me.AlphaGradientPanel13.Controls.Add(Me.AlphaGradientPanel14)
        Me.AlphaGradientPanel13.Controls.Add(Me.TabControlEX1)
        Me.AlphaGradientPanel13.Controls.Add(Me.AlphaGradientPanel21)
        Me.AlphaGradientPanel13.Controls.Add(Me.AlphaGradientPanel22)
        Me.AlphaGradientPanel13.CornerRadius = 20
        Me.AlphaGradientPanel13.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        resources.ApplyResources(Me.AlphaGradientPanel13, "AlphaGradientPanel13")
        Me.AlphaGradientPanel13.Gradient = True
        Me.AlphaGradientPanel13.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel13.GradientOffset = 1.0!
        Me.AlphaGradientPanel13.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel13.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel13.Grayscale = False
        Me.AlphaGradientPanel13.Image = Nothing
        Me.AlphaGradientPanel13.ImageAlpha = 75
        Me.AlphaGradientPanel13.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel13.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel13.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel13.Name = "AlphaGradientPanel13"
        Me.AlphaGradientPanel13.Rounded = False
        '
        'ColorWithAlpha66
        '
        Me.ColorWithAlpha66.Alpha = 255
        Me.ColorWithAlpha66.Color = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ColorWithAlpha66.Parent = Me.AlphaGradientPanel7
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Name = "Panel3"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = My.Resources.Resources.diamondtri2_31
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Wizs2c1)
        Me.Panel2.Controls.Add(Me.Wizs2c2)
        Me.Panel2.Controls.Add(Me.Wizc22a)
        Me.Panel2.Controls.Add(Me.Wizc12a)
        Me.Panel2.Controls.Add(Me.Wizc12c2)
        Me.Panel2.Controls.Add(Me.Wiza2a)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.btnWizBig2)
        Me.Panel2.Controls.Add(Me.btnWizBig1)
        Me.Panel2.Controls.Add(Me.btnWizBig4)
        Me.Panel2.Controls.Add(Me.btnWizBig3)
        Me.Panel2.Controls.Add(Me.BtnWizBig5)
        Me.Panel2.Name = "Panel2"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.BackColor = System.Drawing.Color.SteelBlue
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Wizs2c1
        '
        resources.ApplyResources(Me.Wizs2c1, "Wizs2c1")
        Me.Wizs2c1.Name = "Wizs2c1"
        '
        'Wizs2c2
        '
        resources.ApplyResources(Me.Wizs2c2, "Wizs2c2")
        Me.Wizs2c2.Name = "Wizs2c2"
        '
        'Wizc22a
        '
        resources.ApplyResources(Me.Wizc22a, "Wizc22a")
        Me.Wizc22a.Name = "Wizc22a"
        '
        'Wizc12a
        '
        resources.ApplyResources(Me.Wizc12a, "Wizc12a")
        Me.Wizc12a.Name = "Wizc12a"
        '
        'Wizc12c2
        '
        resources.ApplyResources(Me.Wizc12c2, "Wizc12c2")
        Me.Wizc12c2.Name = "Wizc12c2"
        '
        'Wiza2a
        '
        resources.ApplyResources(Me.Wiza2a, "Wiza2a")
        Me.Wiza2a.Name = "Wiza2a"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'btnWizBig2
        '
        Me.btnWizBig2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        resources.ApplyResources(Me.btnWizBig2, "btnWizBig2")
        Me.btnWizBig2.BackColor = System.Drawing.Color.Transparent
        Me.btnWizBig2.BtnShape = MyXPButton.emunType.BtnShape.Ellipse
        Me.btnWizBig2.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.btnWizBig2.ForeColor = System.Drawing.Color.Black
        Me.btnWizBig2.Name = "btnWizBig2"
        Me.btnWizBig2.UseVisualStyleBackColor = False
        '
        'btnWizBig1
        '
        Me.btnWizBig1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        resources.ApplyResources(Me.btnWizBig1, "btnWizBig1")
        Me.btnWizBig1.BackColor = System.Drawing.Color.Transparent
        Me.btnWizBig1.BtnShape = MyXPButton.emunType.BtnShape.Ellipse
        Me.btnWizBig1.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.btnWizBig1.ForeColor = System.Drawing.Color.Black
        Me.btnWizBig1.Name = "btnWizBig1"
        Me.btnWizBig1.UseVisualStyleBackColor = False
        '
        'btnWizBig4
        '
        Me.btnWizBig4.AdjustImageLocation = New System.Drawing.Point(0, 0)
        resources.ApplyResources(Me.btnWizBig4, "btnWizBig4")
        Me.btnWizBig4.BackColor = System.Drawing.Color.Transparent
        Me.btnWizBig4.BtnShape = MyXPButton.emunType.BtnShape.Ellipse
        Me.btnWizBig4.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.btnWizBig4.ForeColor = System.Drawing.Color.Black
        Me.btnWizBig4.Name = "btnWizBig4"
        Me.btnWizBig4.UseVisualStyleBackColor = False
        '
        'btnWizBig3
        '
        Me.btnWizBig3.AdjustImageLocation = New System.Drawing.Point(0, 0)
        resources.ApplyResources(Me.btnWizBig3, "btnWizBig3")
        Me.btnWizBig3.BackColor = System.Drawing.Color.Transparent
        Me.btnWizBig3.BtnShape = MyXPButton.emunType.BtnShape.Ellipse
        Me.btnWizBig3.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.btnWizBig3.ForeColor = System.Drawing.Color.Black
        Me.btnWizBig3.Name = "btnWizBig3"
        Me.btnWizBig3.UseVisualStyleBackColor = False
        '
        'BtnWizBig5
        '
        Me.BtnWizBig5.AdjustImageLocation = New System.Drawing.Point(0, 0)
        resources.ApplyResources(Me.BtnWizBig5, "BtnWizBig5")
        Me.BtnWizBig5.BackColor = System.Drawing.Color.Transparent
        Me.BtnWizBig5.BtnShape = MyXPButton.emunType.BtnShape.Ellipse
        Me.BtnWizBig5.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.BtnWizBig5.ForeColor = System.Drawing.Color.Black
        Me.BtnWizBig5.Name = "BtnWizBig5"
        Me.BtnWizBig5.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Thistle
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.TextBox4)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'flpShock3
        '
        Me.flpShock3.AllowDrop = True
        resources.ApplyResources(Me.flpShock3, "flpShock3")
        Me.flpShock3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.flpShock3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.flpShock3.Cursor = System.Windows.Forms.Cursors.Default
        Me.flpShock3.Name = "flpShock3"
        Me.ToolTip1.SetToolTip(Me.flpShock3, resources.GetString("flpShock3.ToolTip"))
        '
        'TabControlEX1
        '
        resources.ApplyResources(Me.TabControlEX1, "TabControlEX1")
        Me.TabControlEX1.Appearance = Dotnetrix.Controls.TabAppearanceEX.Flat1
        Me.TabControlEX1.BackColor = System.Drawing.Color.Transparent
        Me.TabControlEX1.Controls.Add(Me.TabPageEX1)
        Me.TabControlEX1.Controls.Add(Me.TabPageEX2)
        Me.TabControlEX1.Name = "TabControlEX1"
        Me.TabControlEX1.RotateThemedTabPageTexture = False
        Me.TabControlEX1.SelectedIndex = 0
        Me.TabControlEX1.SelectedTabColor = System.Drawing.Color.Purple
        Me.TabControlEX1.SelectedTabFontStyle = System.Drawing.FontStyle.Bold
        Me.TabControlEX1.TabColor = System.Drawing.Color.MediumOrchid
        Me.TabControlEX1.UseVisualStyles = False
        '
        'TabPageEX1
        '
        Me.TabPageEX1.Controls.Add(Me.TextBox3)
        Me.TabPageEX1.Controls.Add(Me.TextBox1)
        Me.TabPageEX1.Controls.Add(Me.TextBox2)
        resources.ApplyResources(Me.TabPageEX1, "TabPageEX1")
        Me.TabPageEX1.Name = "TabPageEX1"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.TabStop = False
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.TabStop = False
        '
        'TabPageEX2
        '
        Me.TabPageEX2.BackColor = System.Drawing.Color.Transparent
        Me.TabPageEX2.Controls.Add(Me.FlowLayoutPanel1)
        resources.ApplyResources(Me.TabPageEX2, "TabPageEX2")
        Me.TabPageEX2.Name = "TabPageEX2"
        '
        'FlowLayoutPanel1
        '
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label10)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label14)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label16)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel1.Controls.Add(Me.LblWizStatus)
        Me.FlowLayoutPanel1.ForeColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.MaximumSize = New System.Drawing.Size(315, 287)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.BackColor = System.Drawing.SystemColors.Info
        Me.Panel5.Name = "Panel5"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Name = "Label14"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Name = "Label17"
        '
        'LblWizStatus
        '
        resources.ApplyResources(Me.LblWizStatus, "LblWizStatus")
        Me.LblWizStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LblWizStatus.ForeColor = System.Drawing.Color.Black
        Me.LblWizStatus.Name = "LblWizStatus"
        '
        'AlphaGradientPanel21
        '
        resources.ApplyResources(Me.AlphaGradientPanel21, "AlphaGradientPanel21")
        Me.AlphaGradientPanel21.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel21.Border = True
        Me.AlphaGradientPanel21.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel21.Colors.Add(Me.ColorWithAlpha25)
        Me.AlphaGradientPanel21.Colors.Add(Me.ColorWithAlpha60)
        Me.AlphaGradientPanel21.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel21.Controls.Add(Me.rdoWizIT)
        Me.AlphaGradientPanel21.Controls.Add(Me.rdoWizBiz)
        Me.AlphaGradientPanel21.Controls.Add(Me.rdoWizTech)
        Me.AlphaGradientPanel21.CornerRadius = 10
        Me.AlphaGradientPanel21.Corners = BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        Me.AlphaGradientPanel21.Gradient = True
        Me.AlphaGradientPanel21.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel21.GradientOffset = 1.0!
        Me.AlphaGradientPanel21.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel21.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel21.Grayscale = False
        Me.AlphaGradientPanel21.Image = Nothing
        Me.AlphaGradientPanel21.ImageAlpha = 75
        Me.AlphaGradientPanel21.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel21.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel21.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel21.Name = "AlphaGradientPanel21"
        Me.AlphaGradientPanel21.Rounded = True
        '
        'ColorWithAlpha25
        '
        Me.ColorWithAlpha25.Alpha = 255
        Me.ColorWithAlpha25.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha25.Parent = Me.AlphaGradientPanel9
        '
        'ColorWithAlpha60
        '
        Me.ColorWithAlpha60.Alpha = 255
        Me.ColorWithAlpha60.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha60.Parent = Me.AlphaGradientPanel9
        '
        'rdoWizIT
        '
        resources.ApplyResources(Me.rdoWizIT, "rdoWizIT")
        Me.rdoWizIT.ForeColor = System.Drawing.Color.Black
        Me.rdoWizIT.Name = "rdoWizIT"
        Me.rdoWizIT.UseVisualStyleBackColor = True
        '
        'rdoWizBiz
        '
        resources.ApplyResources(Me.rdoWizBiz, "rdoWizBiz")
        Me.rdoWizBiz.ForeColor = System.Drawing.Color.Black
        Me.rdoWizBiz.Name = "rdoWizBiz"
        Me.rdoWizBiz.UseVisualStyleBackColor = True
        '
        'rdoWizTech
        '
        resources.ApplyResources(Me.rdoWizTech, "rdoWizTech")
        Me.rdoWizTech.Checked = True
        Me.rdoWizTech.ForeColor = System.Drawing.Color.Black
        Me.rdoWizTech.Name = "rdoWizTech"
        Me.rdoWizTech.TabStop = True
        Me.rdoWizTech.UseVisualStyleBackColor = True
        '
        'AlphaGradientPanel22
        '
        resources.ApplyResources(Me.AlphaGradientPanel22, "AlphaGradientPanel22")
        Me.AlphaGradientPanel22.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel22.Border = True
        Me.AlphaGradientPanel22.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel22.Colors.Add(Me.ColorWithAlpha5)
        Me.AlphaGradientPanel22.Colors.Add(Me.ColorWithAlpha84)
        Me.AlphaGradientPanel22.Colors.Add(Me.ColorWithAlpha97)
        Me.AlphaGradientPanel22.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel22.Controls.Add(Me.Label20)
        Me.AlphaGradientPanel22.CornerRadius = 10
        Me.AlphaGradientPanel22.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        Me.AlphaGradientPanel22.Gradient = True
        Me.AlphaGradientPanel22.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel22.GradientOffset = 1.0!
        Me.AlphaGradientPanel22.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel22.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel22.Grayscale = False
        Me.AlphaGradientPanel22.Image = Nothing
        Me.AlphaGradientPanel22.ImageAlpha = 75
        Me.AlphaGradientPanel22.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel22.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel22.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel22.Name = "AlphaGradientPanel22"
        Me.AlphaGradientPanel22.Rounded = True
        '
        'ColorWithAlpha5
        '
        Me.ColorWithAlpha5.Alpha = 255
        Me.ColorWithAlpha5.Color = System.Drawing.Color.White
        Me.ColorWithAlpha5.Parent = Me.AlphaGradientPanel8
        '
        'ColorWithAlpha84
        '
        Me.ColorWithAlpha84.Alpha = 255
        Me.ColorWithAlpha84.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha84.Parent = Me.AlphaGradientPanel8
        '
        'ColorWithAlpha97
        '
        Me.ColorWithAlpha97.Alpha = 255
        Me.ColorWithAlpha97.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha97.Parent = Me.AlphaGradientPanel8
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Name = "Label20"
        '
        'GlassButton1
        '
        resources.ApplyResources(Me.GlassButton1, "GlassButton1")
        Me.GlassButton1.BackColor = System.Drawing.Color.Purple
        Me.GlassButton1.CornerRadius = 15
        Me.GlassButton1.ImageList = Me.ImageList1
        Me.GlassButton1.Name = "GlassButton1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "Exec.gif")
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.BackColor = System.Drawing.Color.Purple
        Me.btnNext.CornerRadius = 15
        Me.btnNext.ImageList = Me.ImageList1
        Me.btnNext.Name = "btnNext"
        '
        'flpShock
        '
        Me.flpShock.AllowDrop = True
        resources.ApplyResources(Me.flpShock, "flpShock")
        Me.flpShock.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.flpShock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.flpShock.Cursor = System.Windows.Forms.Cursors.Default
        Me.flpShock.Name = "flpShock"
        Me.ToolTip1.SetToolTip(Me.flpShock, resources.GetString("flpShock.ToolTip"))
        '
        'Tab1
        '
        resources.ApplyResources(Me.Tab1, "Tab1")
        Me.Tab1.Appearance = Dotnetrix.Controls.TabAppearanceEX.Flat1
        Me.Tab1.BackColor = System.Drawing.Color.Transparent
        Me.Tab1.Controls.Add(Me.TabInstruction)
        Me.Tab1.Controls.Add(Me.TabMatrixResult)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.RotateThemedTabPageTexture = False
        Me.Tab1.SelectedIndex = 1
        Me.Tab1.SelectedTabColor = System.Drawing.Color.Purple
        Me.Tab1.SelectedTabFontStyle = System.Drawing.FontStyle.Bold
        Me.Tab1.TabColor = System.Drawing.Color.MediumOrchid
        Me.Tab1.UseVisualStyles = False
        '
        'TabInstruction
        '
        Me.TabInstruction.Controls.Add(Me.txtBoxDesc)
        Me.TabInstruction.Controls.Add(Me.txtBoxInstruction)
        resources.ApplyResources(Me.TabInstruction, "TabInstruction")
        Me.TabInstruction.Name = "TabInstruction"
        '
        'txtBoxDesc
        '
        resources.ApplyResources(Me.txtBoxDesc, "txtBoxDesc")
        Me.txtBoxDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBoxDesc.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBoxDesc.ForeColor = System.Drawing.Color.Black
        Me.txtBoxDesc.Name = "txtBoxDesc"
        Me.txtBoxDesc.ReadOnly = True
        Me.txtBoxDesc.TabStop = False
        '
        'txtBoxInstruction
        '
        resources.ApplyResources(Me.txtBoxInstruction, "txtBoxInstruction")
        Me.txtBoxInstruction.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBoxInstruction.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtBoxInstruction.ForeColor = System.Drawing.Color.Black
        Me.txtBoxInstruction.Name = "txtBoxInstruction"
        Me.txtBoxInstruction.ReadOnly = True
        Me.txtBoxInstruction.TabStop = False
        '
        'TabMatrixResult
        '
        Me.TabMatrixResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabMatrixResult.Controls.Add(Me.flpMatrixResult)
        resources.ApplyResources(Me.TabMatrixResult, "TabMatrixResult")
        Me.TabMatrixResult.Name = "TabMatrixResult"
        '
        'flpMatrixResult
        '
        resources.ApplyResources(Me.flpMatrixResult, "flpMatrixResult")
        Me.flpMatrixResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.flpMatrixResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.flpMatrixResult.Controls.Add(Me.Panel4)
        Me.flpMatrixResult.Controls.Add(Me.lblImprovingHeader)
        Me.flpMatrixResult.Controls.Add(Me.lblSelectedImproving)
        Me.flpMatrixResult.Controls.Add(Me.lblNoImproving)
        Me.flpMatrixResult.Controls.Add(Me.lblStoppingHeader)
        Me.flpMatrixResult.Controls.Add(Me.lblSelectedStopping)
        Me.flpMatrixResult.Controls.Add(Me.lblNoStopping)
        Me.flpMatrixResult.Controls.Add(Me.lblNoSelection)
        Me.flpMatrixResult.Controls.Add(Me.lblSuggestedHeader)
        Me.flpMatrixResult.Controls.Add(Me.lblSuggestedPrinciples)
        Me.flpMatrixResult.Controls.Add(Me.lblAlwaysHeader)
        Me.flpMatrixResult.Controls.Add(Me.lblAlways)
        Me.flpMatrixResult.ForeColor = System.Drawing.Color.White
        Me.flpMatrixResult.MaximumSize = New System.Drawing.Size(315, 287)
        Me.flpMatrixResult.Name = "flpMatrixResult"
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.BackColor = System.Drawing.SystemColors.Info
        Me.Panel4.Name = "Panel4"
        '
        'lblImprovingHeader
        '
        resources.ApplyResources(Me.lblImprovingHeader, "lblImprovingHeader")
        Me.lblImprovingHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblImprovingHeader.ForeColor = System.Drawing.Color.Black
        Me.lblImprovingHeader.Name = "lblImprovingHeader"
        '
        'lblSelectedImproving
        '
        resources.ApplyResources(Me.lblSelectedImproving, "lblSelectedImproving")
        Me.lblSelectedImproving.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSelectedImproving.ForeColor = System.Drawing.Color.Black
        Me.lblSelectedImproving.Name = "lblSelectedImproving"
        '
        'lblNoImproving
        '
        resources.ApplyResources(Me.lblNoImproving, "lblNoImproving")
        Me.lblNoImproving.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNoImproving.ForeColor = System.Drawing.Color.Black
        Me.lblNoImproving.Name = "lblNoImproving"
        '
        'lblStoppingHeader
        '
        resources.ApplyResources(Me.lblStoppingHeader, "lblStoppingHeader")
        Me.lblStoppingHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblStoppingHeader.ForeColor = System.Drawing.Color.Black
        Me.lblStoppingHeader.Name = "lblStoppingHeader"
        '
        'lblSelectedStopping
        '
        resources.ApplyResources(Me.lblSelectedStopping, "lblSelectedStopping")
        Me.lblSelectedStopping.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSelectedStopping.ForeColor = System.Drawing.Color.Black
        Me.lblSelectedStopping.Name = "lblSelectedStopping"
        '
        'lblNoStopping
        '
        resources.ApplyResources(Me.lblNoStopping, "lblNoStopping")
        Me.lblNoStopping.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNoStopping.ForeColor = System.Drawing.Color.Black
        Me.lblNoStopping.Name = "lblNoStopping"
        '
        'lblNoSelection
        '
        resources.ApplyResources(Me.lblNoSelection, "lblNoSelection")
        Me.lblNoSelection.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNoSelection.ForeColor = System.Drawing.Color.Black
        Me.lblNoSelection.Name = "lblNoSelection"
        '
        'lblSuggestedHeader
        '
        resources.ApplyResources(Me.lblSuggestedHeader, "lblSuggestedHeader")
        Me.lblSuggestedHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSuggestedHeader.ForeColor = System.Drawing.Color.Black
        Me.lblSuggestedHeader.Name = "lblSuggestedHeader"
        '
        'lblSuggestedPrinciples
        '
        resources.ApplyResources(Me.lblSuggestedPrinciples, "lblSuggestedPrinciples")
        Me.lblSuggestedPrinciples.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSuggestedPrinciples.ForeColor = System.Drawing.Color.Black
        Me.lblSuggestedPrinciples.Name = "lblSuggestedPrinciples"
        '
        'lblAlwaysHeader
        '
        resources.ApplyResources(Me.lblAlwaysHeader, "lblAlwaysHeader")
        Me.lblAlwaysHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAlwaysHeader.ForeColor = System.Drawing.Color.Black
        Me.lblAlwaysHeader.Name = "lblAlwaysHeader"
        '
        'lblAlways
        '
        resources.ApplyResources(Me.lblAlways, "lblAlways")
        Me.lblAlways.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAlways.ForeColor = System.Drawing.Color.Black
        Me.lblAlways.Name = "lblAlways"
        '
        'AlphaGradientPanel9
        '
        resources.ApplyResources(Me.AlphaGradientPanel9, "AlphaGradientPanel9")
        Me.AlphaGradientPanel9.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel9.Border = True
        Me.AlphaGradientPanel9.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel9.Colors.Add(Me.ColorWithAlpha25)
        Me.AlphaGradientPanel9.Colors.Add(Me.ColorWithAlpha60)
        Me.AlphaGradientPanel9.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel9.Controls.Add(Me.rdoIT)
        Me.AlphaGradientPanel9.Controls.Add(Me.rdoBizMan)
        Me.AlphaGradientPanel9.Controls.Add(Me.rdoTechnical)
        Me.AlphaGradientPanel9.CornerRadius = 10
        Me.AlphaGradientPanel9.Corners = BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        Me.AlphaGradientPanel9.Gradient = True
        Me.AlphaGradientPanel9.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel9.GradientOffset = 1.0!
        Me.AlphaGradientPanel9.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel9.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel9.Grayscale = False
        Me.AlphaGradientPanel9.Image = Nothing
        Me.AlphaGradientPanel9.ImageAlpha = 75
        Me.AlphaGradientPanel9.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel9.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel9.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel9.Name = "AlphaGradientPanel9"
        Me.AlphaGradientPanel9.Rounded = True
        '
        'rdoIT
        '
        resources.ApplyResources(Me.rdoIT, "rdoIT")
        Me.rdoIT.ForeColor = System.Drawing.Color.Black
        Me.rdoIT.Name = "rdoIT"
        Me.rdoIT.UseVisualStyleBackColor = True
        '
        'rdoBizMan
        '
        resources.ApplyResources(Me.rdoBizMan, "rdoBizMan")
        Me.rdoBizMan.ForeColor = System.Drawing.Color.Black
        Me.rdoBizMan.Name = "rdoBizMan"
        Me.rdoBizMan.UseVisualStyleBackColor = True
        '
        'rdoTechnical
        '
        resources.ApplyResources(Me.rdoTechnical, "rdoTechnical")
        Me.rdoTechnical.Checked = True
        Me.rdoTechnical.ForeColor = System.Drawing.Color.Black
        Me.rdoTechnical.Name = "rdoTechnical"
        Me.rdoTechnical.TabStop = True
        Me.rdoTechnical.UseVisualStyleBackColor = True
        '
        'AlphaGradientPanel8
        '
        resources.ApplyResources(Me.AlphaGradientPanel8, "AlphaGradientPanel8")
        Me.AlphaGradientPanel8.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel8.Border = True
        Me.AlphaGradientPanel8.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel8.Colors.Add(Me.ColorWithAlpha5)
        Me.AlphaGradientPanel8.Colors.Add(Me.ColorWithAlpha84)
        Me.AlphaGradientPanel8.Colors.Add(Me.ColorWithAlpha97)
        Me.AlphaGradientPanel8.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel8.Controls.Add(Me.lblIndustriesHeader)
        Me.AlphaGradientPanel8.CornerRadius = 10
        Me.AlphaGradientPanel8.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight
        Me.AlphaGradientPanel8.Gradient = True
        Me.AlphaGradientPanel8.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel8.GradientOffset = 1.0!
        Me.AlphaGradientPanel8.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel8.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel8.Grayscale = False
        Me.AlphaGradientPanel8.Image = Nothing
        Me.AlphaGradientPanel8.ImageAlpha = 75
        Me.AlphaGradientPanel8.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel8.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel8.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel8.Name = "AlphaGradientPanel8"
        Me.AlphaGradientPanel8.Rounded = True
        '
        'lblIndustriesHeader
        '
        resources.ApplyResources(Me.lblIndustriesHeader, "lblIndustriesHeader")
        Me.lblIndustriesHeader.ForeColor = System.Drawing.Color.White
        Me.lblIndustriesHeader.Name = "lblIndustriesHeader"
        '
        'pnlWiz3
        '
        Me.pnlWiz3.BackColor = System.Drawing.Color.White
        Me.pnlWiz3.Controls.Add(Me.SplitContainer5)
        resources.ApplyResources(Me.pnlWiz3, "pnlWiz3")
        Me.pnlWiz3.Name = "pnlWiz3"
        '
        'SplitContainer5
        '
        resources.ApplyResources(Me.SplitContainer5, "SplitContainer5")
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.BackColor = System.Drawing.Color.Thistle
        Me.SplitContainer5.Panel1.Controls.Add(Me.txtBoxWiz3)
        Me.SplitContainer5.Panel1.Controls.Add(Me.btnWizOK3)
        Me.SplitContainer5.Panel1.Controls.Add(Me.btnWizClr3)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.lstWiz3)
        '
        'txtBoxWiz3
        '
        resources.ApplyResources(Me.txtBoxWiz3, "txtBoxWiz3")
        Me.txtBoxWiz3.Name = "txtBoxWiz3"
        '
        'btnWizOK3
        '
        Me.btnWizOK3.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizOK3, "btnWizOK3")
        Me.btnWizOK3.Name = "btnWizOK3"
        Me.btnWizOK3.UseVisualStyleBackColor = True
        '
        'btnWizClr3
        '
        Me.btnWizClr3.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizClr3, "btnWizClr3")
        Me.btnWizClr3.Name = "btnWizClr3"
        Me.btnWizClr3.UseVisualStyleBackColor = True
        '
        'lstWiz3
        '
        Me.lstWiz3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lstWiz3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lstWiz3, "lstWiz3")
        Me.lstWiz3.ForeColor = System.Drawing.Color.Black
        Me.lstWiz3.FormattingEnabled = True
        Me.lstWiz3.MultiColumn = True
        Me.lstWiz3.Name = "lstWiz3"
        Me.lstWiz3.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ToolTip1.SetToolTip(Me.lstWiz3, resources.GetString("lstWiz3.ToolTip"))
        '
        'pnlWiz4
        '
        Me.pnlWiz4.BackColor = System.Drawing.Color.White
        Me.pnlWiz4.Controls.Add(Me.SplitContainer2)
        resources.ApplyResources(Me.pnlWiz4, "pnlWiz4")
        Me.pnlWiz4.Name = "pnlWiz4"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Thistle
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtBoxWiz4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnWizOK4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnWizClr4)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.lstWiz4)
        '
        'txtBoxWiz4
        '
        resources.ApplyResources(Me.txtBoxWiz4, "txtBoxWiz4")
        Me.txtBoxWiz4.Name = "txtBoxWiz4"
        '
        'btnWizOK4
        '
        Me.btnWizOK4.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizOK4, "btnWizOK4")
        Me.btnWizOK4.Name = "btnWizOK4"
        Me.btnWizOK4.UseVisualStyleBackColor = True
        '
        'btnWizClr4
        '
        Me.btnWizClr4.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizClr4, "btnWizClr4")
        Me.btnWizClr4.Name = "btnWizClr4"
        Me.btnWizClr4.UseVisualStyleBackColor = True
        '
        'lstWiz4
        '
        Me.lstWiz4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lstWiz4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lstWiz4, "lstWiz4")
        Me.lstWiz4.ForeColor = System.Drawing.Color.Black
        Me.lstWiz4.FormattingEnabled = True
        Me.lstWiz4.MultiColumn = True
        Me.lstWiz4.Name = "lstWiz4"
        Me.lstWiz4.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ToolTip1.SetToolTip(Me.lstWiz4, resources.GetString("lstWiz4.ToolTip"))
        '
        'pnlwiz2
        '
        Me.pnlwiz2.BackColor = System.Drawing.Color.White
        Me.pnlwiz2.Controls.Add(Me.SplitContainer4)
        resources.ApplyResources(Me.pnlwiz2, "pnlwiz2")
        Me.pnlwiz2.Name = "pnlwiz2"
        '
        'SplitContainer4
        '
        resources.ApplyResources(Me.SplitContainer4, "SplitContainer4")
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.BackColor = System.Drawing.Color.Thistle
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnWizOK2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.txtBoxWiz2)
        Me.SplitContainer4.Panel1.Controls.Add(Me.btnWizClr2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.lstwiz2)
        '
        'btnWizOK2
        '
        Me.btnWizOK2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizOK2, "btnWizOK2")
        Me.btnWizOK2.Name = "btnWizOK2"
        Me.btnWizOK2.UseVisualStyleBackColor = True
        '
        'txtBoxWiz2
        '
        resources.ApplyResources(Me.txtBoxWiz2, "txtBoxWiz2")
        Me.txtBoxWiz2.Name = "txtBoxWiz2"
        '
        'btnWizClr2
        '
        Me.btnWizClr2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizClr2, "btnWizClr2")
        Me.btnWizClr2.Name = "btnWizClr2"
        Me.btnWizClr2.UseVisualStyleBackColor = True
        '
        'lstwiz2
        '
        Me.lstwiz2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lstwiz2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lstwiz2, "lstwiz2")
        Me.lstwiz2.ForeColor = System.Drawing.Color.Black
        Me.lstwiz2.FormattingEnabled = True
        Me.lstwiz2.MultiColumn = True
        Me.lstwiz2.Name = "lstwiz2"
        Me.lstwiz2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ToolTip1.SetToolTip(Me.lstwiz2, resources.GetString("lstwiz2.ToolTip"))
        '
        'pnlWiz1
        '
        Me.pnlWiz1.BackColor = System.Drawing.Color.White
        Me.pnlWiz1.Controls.Add(Me.SplitContainer3)
        resources.ApplyResources(Me.pnlWiz1, "pnlWiz1")
        Me.pnlWiz1.Name = "pnlWiz1"
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.BackColor = System.Drawing.Color.Thistle
        Me.SplitContainer3.Panel1.Controls.Add(Me.btnWizOK1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.txtBoxWiz1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.btnWizClr1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.lstWiz1)
        '
        'btnWizOK1
        '
        Me.btnWizOK1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizOK1, "btnWizOK1")
        Me.btnWizOK1.Name = "btnWizOK1"
        Me.btnWizOK1.UseVisualStyleBackColor = True
        '
        'txtBoxWiz1
        '
        resources.ApplyResources(Me.txtBoxWiz1, "txtBoxWiz1")
        Me.txtBoxWiz1.Name = "txtBoxWiz1"
        '
        'btnWizClr1
        '
        Me.btnWizClr1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnWizClr1, "btnWizClr1")
        Me.btnWizClr1.Name = "btnWizClr1"
        Me.btnWizClr1.UseVisualStyleBackColor = True
        '
        'lstWiz1
        '
        Me.lstWiz1.BackColor = System.Drawing.Color.White
        Me.lstWiz1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lstWiz1, "lstWiz1")
        Me.lstWiz1.ForeColor = System.Drawing.Color.Black
        Me.lstWiz1.FormattingEnabled = True
        Me.lstWiz1.MultiColumn = True
        Me.lstWiz1.Name = "lstWiz1"
        Me.lstWiz1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ToolTip1.SetToolTip(Me.lstWiz1, resources.GetString("lstWiz1.ToolTip"))
        '
        'ColorWithAlpha22
        '
        Me.ColorWithAlpha22.Alpha = 255
        Me.ColorWithAlpha22.Color = System.Drawing.Color.White
        Me.ColorWithAlpha22.Parent = Nothing
        '
        'ColorWithAlpha99
        '
        Me.ColorWithAlpha99.Alpha = 255
        Me.ColorWithAlpha99.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha99.Parent = Nothing
        '
        'ColorWithAlpha55
        '
        Me.ColorWithAlpha55.Alpha = 255
        Me.ColorWithAlpha55.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha55.Parent = Nothing
        '
        'ColorWithAlpha17
        '
        Me.ColorWithAlpha17.Alpha = 255
        Me.ColorWithAlpha17.Color = System.Drawing.Color.White
        Me.ColorWithAlpha17.Parent = Nothing
        '
        'ColorWithAlpha78
        '
        Me.ColorWithAlpha78.Alpha = 255
        Me.ColorWithAlpha78.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha78.Parent = Nothing
        '
        'ColorWithAlpha98
        '
        Me.ColorWithAlpha98.Alpha = 255
        Me.ColorWithAlpha98.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha98.Parent = Nothing
        '
        'ColorWithAlpha24
        '
        Me.ColorWithAlpha24.Alpha = 255
        Me.ColorWithAlpha24.Color = System.Drawing.Color.White
        Me.ColorWithAlpha24.Parent = Nothing
        '
        'ColorWithAlpha42
        '
        Me.ColorWithAlpha42.Alpha = 255
        Me.ColorWithAlpha42.Color = System.Drawing.Color.Thistle
        Me.ColorWithAlpha42.Parent = Nothing
        '
        'ColorWithAlpha7
        '
        Me.ColorWithAlpha7.Alpha = 255
        Me.ColorWithAlpha7.Color = System.Drawing.Color.White
        Me.ColorWithAlpha7.Parent = Nothing
        '
        'ColorWithAlpha8
        '
        Me.ColorWithAlpha8.Alpha = 255
        Me.ColorWithAlpha8.Color = System.Drawing.Color.Thistle
        Me.ColorWithAlpha8.Parent = Nothing
        '
        'ColorWithAlpha43
        '
        Me.ColorWithAlpha43.Alpha = 255
        Me.ColorWithAlpha43.Color = System.Drawing.Color.White
        Me.ColorWithAlpha43.Parent = Nothing
        '
        'ColorWithAlpha44
        '
        Me.ColorWithAlpha44.Alpha = 255
        Me.ColorWithAlpha44.Color = System.Drawing.Color.Thistle
        Me.ColorWithAlpha44.Parent = Nothing
        '
        'ColorWithAlpha58
        '
        Me.ColorWithAlpha58.Alpha = 255
        Me.ColorWithAlpha58.Color = System.Drawing.Color.White
        Me.ColorWithAlpha58.Parent = Nothing
        '
        'ColorWithAlpha76
        '
        Me.ColorWithAlpha76.Alpha = 255
        Me.ColorWithAlpha76.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha76.Parent = Nothing
        '
        'ColorWithAlpha104
        '
        Me.ColorWithAlpha104.Alpha = 255
        Me.ColorWithAlpha104.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha104.Parent = Nothing
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "")
        Me.ImageList2.Images.SetKeyName(1, "")
        Me.ImageList2.Images.SetKeyName(2, "")
        Me.ImageList2.Images.SetKeyName(3, "")
        Me.ImageList2.Images.SetKeyName(4, "search_64_h3.png")
        '
        'ColorWithAlpha36
        '
        Me.ColorWithAlpha36.Alpha = 255
        Me.ColorWithAlpha36.Color = System.Drawing.Color.White
        Me.ColorWithAlpha36.Parent = Nothing
        '
        'ColorWithAlpha37
        '
        Me.ColorWithAlpha37.Alpha = 255
        Me.ColorWithAlpha37.Color = System.Drawing.Color.Silver
        Me.ColorWithAlpha37.Parent = Nothing
        '
        'AlphaGradientPanel18
        '
        Me.AlphaGradientPanel18.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel18.Border = True
        Me.AlphaGradientPanel18.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel18.Colors.Add(Me.ColorWithAlpha12)
        Me.AlphaGradientPanel18.Colors.Add(Me.ColorWithAlpha47)
        Me.AlphaGradientPanel18.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel18.Controls.Add(Me.webBrowserInformation)
        Me.AlphaGradientPanel18.Controls.Add(Me.txtUserNote)
        Me.AlphaGradientPanel18.Controls.Add(Me.flpShock2)
        Me.AlphaGradientPanel18.Controls.Add(Me.AlphaGradientPanel6)
        Me.AlphaGradientPanel18.Controls.Add(Me.AlphaGradientPanel17)
        Me.AlphaGradientPanel18.CornerRadius = 20
        Me.AlphaGradientPanel18.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight Or BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        resources.ApplyResources(Me.AlphaGradientPanel18, "AlphaGradientPanel18")
        Me.AlphaGradientPanel18.Gradient = True
        Me.AlphaGradientPanel18.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel18.GradientOffset = 1.0!
        Me.AlphaGradientPanel18.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel18.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel18.Grayscale = False
        Me.AlphaGradientPanel18.Image = Nothing
        Me.AlphaGradientPanel18.ImageAlpha = 75
        Me.AlphaGradientPanel18.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel18.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel18.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel18.Name = "AlphaGradientPanel18"
        Me.AlphaGradientPanel18.Rounded = False
        '
        'ColorWithAlpha12
        '
        Me.ColorWithAlpha12.Alpha = 255
        Me.ColorWithAlpha12.Color = System.Drawing.Color.White
        Me.ColorWithAlpha12.Parent = Me.AlphaGradientPanel18
        '
        'ColorWithAlpha47
        '
        Me.ColorWithAlpha47.Alpha = 255
        Me.ColorWithAlpha47.Color = System.Drawing.Color.Thistle
        Me.ColorWithAlpha47.Parent = Me.AlphaGradientPanel18
        '
        'webBrowserInformation
        '
        resources.ApplyResources(Me.webBrowserInformation, "webBrowserInformation")
        Me.webBrowserInformation.MinimumSize = New System.Drawing.Size(23, 20)
        Me.webBrowserInformation.Name = "webBrowserInformation"
        '
        'txtUserNote
        '
        resources.ApplyResources(Me.txtUserNote, "txtUserNote")
        Me.txtUserNote.MinimumSize = New System.Drawing.Size(23, 20)
        Me.txtUserNote.Name = "txtUserNote"
        '
        'flpShock2
        '
        Me.flpShock2.AllowDrop = True
        resources.ApplyResources(Me.flpShock2, "flpShock2")
        Me.flpShock2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.flpShock2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.flpShock2.Cursor = System.Windows.Forms.Cursors.Default
        Me.flpShock2.Name = "flpShock2"
        Me.ToolTip1.SetToolTip(Me.flpShock2, resources.GetString("flpShock2.ToolTip"))
        '
        'AlphaGradientPanel2
        '
        Me.AlphaGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel2.Border = True
        Me.AlphaGradientPanel2.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel2.Colors.Add(Me.ColorWithAlpha52)
        Me.AlphaGradientPanel2.Colors.Add(Me.ColorWithAlpha53)
        Me.AlphaGradientPanel2.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel2.Controls.Add(Me.GlassButton3)
        Me.AlphaGradientPanel2.Controls.Add(Me.GlassButton2)
        Me.AlphaGradientPanel2.Controls.Add(Me.GrpBoxLanguage)
        Me.AlphaGradientPanel2.Controls.Add(Me.ChkBoxAlwaysShow)
        Me.AlphaGradientPanel2.CornerRadius = 20
        Me.AlphaGradientPanel2.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight Or BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        resources.ApplyResources(Me.AlphaGradientPanel2, "AlphaGradientPanel2")
        Me.AlphaGradientPanel2.Gradient = True
        Me.AlphaGradientPanel2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel2.GradientOffset = 1.0!
        Me.AlphaGradientPanel2.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel2.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel2.Grayscale = False
        Me.AlphaGradientPanel2.Image = Nothing
        Me.AlphaGradientPanel2.ImageAlpha = 75
        Me.AlphaGradientPanel2.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel2.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel2.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel2.Name = "AlphaGradientPanel2"
        Me.AlphaGradientPanel2.Rounded = False
        '
        'ColorWithAlpha52
        '
        Me.ColorWithAlpha52.Alpha = 255
        Me.ColorWithAlpha52.Color = System.Drawing.Color.White
        Me.ColorWithAlpha52.Parent = Me.AlphaGradientPanel2
        '
        'ColorWithAlpha53
        '
        Me.ColorWithAlpha53.Alpha = 255
        Me.ColorWithAlpha53.Color = System.Drawing.Color.Thistle
        Me.ColorWithAlpha53.Parent = Me.AlphaGradientPanel2
        '
        'GlassButton3
        '
        resources.ApplyResources(Me.GlassButton3, "GlassButton3")
        Me.GlassButton3.BackColor = System.Drawing.Color.Purple
        Me.GlassButton3.CornerRadius = 15
        Me.GlassButton3.ImageList = Me.ImageList2
        Me.GlassButton3.Name = "GlassButton3"
        '
        'GlassButton2
        '
        resources.ApplyResources(Me.GlassButton2, "GlassButton2")
        Me.GlassButton2.BackColor = System.Drawing.Color.Purple
        Me.GlassButton2.CornerRadius = 15
        Me.GlassButton2.ImageList = Me.ImageList2
        Me.GlassButton2.Name = "GlassButton2"
        '
        'GrpBoxLanguage
        '
        resources.ApplyResources(Me.GrpBoxLanguage, "GrpBoxLanguage")
        Me.GrpBoxLanguage.Controls.Add(Me.rdoFrench)
        Me.GrpBoxLanguage.Controls.Add(Me.rdoSpaMX)
        Me.GrpBoxLanguage.Controls.Add(Me.rdoSpanish)
        Me.GrpBoxLanguage.Controls.Add(Me.rdoJapanese)
        Me.GrpBoxLanguage.Controls.Add(Me.rdoChinese)
        Me.GrpBoxLanguage.Controls.Add(Me.rdoGerman)
        Me.GrpBoxLanguage.Controls.Add(Me.rdoTurkish)
        Me.GrpBoxLanguage.Controls.Add(Me.rdoEnglish)
        Me.GrpBoxLanguage.ForeColor = System.Drawing.Color.Purple
        Me.GrpBoxLanguage.Name = "GrpBoxLanguage"
        Me.GrpBoxLanguage.TabStop = False
        '
        'rdoFrench
        '
        resources.ApplyResources(Me.rdoFrench, "rdoFrench")
        Me.rdoFrench.Name = "rdoFrench"
        Me.rdoFrench.TabStop = True
        Me.rdoFrench.UseVisualStyleBackColor = True
        '
        'rdoSpaMX
        '
        resources.ApplyResources(Me.rdoSpaMX, "rdoSpaMX")
        Me.rdoSpaMX.Name = "rdoSpaMX"
        Me.rdoSpaMX.TabStop = True
        Me.rdoSpaMX.UseVisualStyleBackColor = True
        '
        'rdoSpanish
        '
        resources.ApplyResources(Me.rdoSpanish, "rdoSpanish")
        Me.rdoSpanish.Name = "rdoSpanish"
        Me.rdoSpanish.TabStop = True
        Me.rdoSpanish.UseVisualStyleBackColor = True
        '
        'rdoJapanese
        '
        resources.ApplyResources(Me.rdoJapanese, "rdoJapanese")
        Me.rdoJapanese.Name = "rdoJapanese"
        Me.rdoJapanese.TabStop = True
        Me.rdoJapanese.UseVisualStyleBackColor = True
        '
        'rdoChinese
        '
        resources.ApplyResources(Me.rdoChinese, "rdoChinese")
        Me.rdoChinese.Name = "rdoChinese"
        Me.rdoChinese.TabStop = True
        Me.rdoChinese.UseVisualStyleBackColor = True
        '
        'rdoGerman
        '
        resources.ApplyResources(Me.rdoGerman, "rdoGerman")
        Me.rdoGerman.Name = "rdoGerman"
        Me.rdoGerman.TabStop = True
        Me.rdoGerman.UseVisualStyleBackColor = True
        '
        'rdoTurkish
        '
        resources.ApplyResources(Me.rdoTurkish, "rdoTurkish")
        Me.rdoTurkish.Name = "rdoTurkish"
        Me.rdoTurkish.TabStop = True
        Me.rdoTurkish.UseVisualStyleBackColor = True
        '
        'rdoEnglish
        '
        resources.ApplyResources(Me.rdoEnglish, "rdoEnglish")
        Me.rdoEnglish.Name = "rdoEnglish"
        Me.rdoEnglish.TabStop = True
        Me.rdoEnglish.UseVisualStyleBackColor = True
        '
        'ChkBoxAlwaysShow
        '
        resources.ApplyResources(Me.ChkBoxAlwaysShow, "ChkBoxAlwaysShow")
        Me.ChkBoxAlwaysShow.ForeColor = System.Drawing.Color.Purple
        Me.ChkBoxAlwaysShow.Name = "ChkBoxAlwaysShow"
        Me.ChkBoxAlwaysShow.UseVisualStyleBackColor = True
        '
        'ColorWithAlpha26
        '
        Me.ColorWithAlpha26.Alpha = 255
        Me.ColorWithAlpha26.Color = System.Drawing.Color.White
        Me.ColorWithAlpha26.Parent = Nothing
        '
        'ColorWithAlpha73
        '
        Me.ColorWithAlpha73.Alpha = 255
        Me.ColorWithAlpha73.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha73.Parent = Nothing
        '
        'ColorWithAlpha74
        '
        Me.ColorWithAlpha74.Alpha = 255
        Me.ColorWithAlpha74.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha74.Parent = Nothing
        '
        'ColorWithAlpha71
        '
        Me.ColorWithAlpha71.Alpha = 255
        Me.ColorWithAlpha71.Color = System.Drawing.Color.White
        Me.ColorWithAlpha71.Parent = Nothing
        '
        'ColorWithAlpha68
        '
        Me.ColorWithAlpha68.Alpha = 255
        Me.ColorWithAlpha68.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha68.Parent = Nothing
        '
        'ColorWithAlpha6
        '
        Me.ColorWithAlpha6.Alpha = 255
        Me.ColorWithAlpha6.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha6.Parent = Nothing
        '
        'ColorWithAlpha48
        '
        Me.ColorWithAlpha48.Alpha = 255
        Me.ColorWithAlpha48.Color = System.Drawing.Color.White
        Me.ColorWithAlpha48.Parent = Nothing
        '
        'ColorWithAlpha49
        '
        Me.ColorWithAlpha49.Alpha = 255
        Me.ColorWithAlpha49.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha49.Parent = Nothing
        '
        'ColorWithAlpha30
        '
        Me.ColorWithAlpha30.Alpha = 255
        Me.ColorWithAlpha30.Color = System.Drawing.Color.White
        Me.ColorWithAlpha30.Parent = Nothing
        '
        'ColorWithAlpha31
        '
        Me.ColorWithAlpha31.Alpha = 255
        Me.ColorWithAlpha31.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorWithAlpha31.Parent = Nothing
        '
        'ColorWithAlpha28
        '
        Me.ColorWithAlpha28.Alpha = 255
        Me.ColorWithAlpha28.Color = System.Drawing.Color.White
        Me.ColorWithAlpha28.Parent = Nothing
        '
        'ColorWithAlpha29
        '
        Me.ColorWithAlpha29.Alpha = 255
        Me.ColorWithAlpha29.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorWithAlpha29.Parent = Nothing
        '
        'ColorWithAlpha23
        '
        Me.ColorWithAlpha23.Alpha = 255
        Me.ColorWithAlpha23.Color = System.Drawing.SystemColors.Control
        Me.ColorWithAlpha23.Parent = Nothing
        '
        'ColorWithAlpha32
        '
        Me.ColorWithAlpha32.Alpha = 255
        Me.ColorWithAlpha32.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorWithAlpha32.Parent = Nothing
        '
        'ColorWithAlpha33
        '
        Me.ColorWithAlpha33.Alpha = 255
        Me.ColorWithAlpha33.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorWithAlpha33.Parent = Nothing
        '
        'ColorWithAlpha34
        '
        Me.ColorWithAlpha34.Alpha = 255
        Me.ColorWithAlpha34.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorWithAlpha34.Parent = Nothing
        '
        'ColorWithAlpha35
        '
        Me.ColorWithAlpha35.Alpha = 255
        Me.ColorWithAlpha35.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ColorWithAlpha35.Parent = Nothing
        '
        'Tab2
        '
        Me.Tab2.Appearance = Dotnetrix.Controls.TabAppearanceEX.Flat1
        Me.Tab2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Tab2.Controls.Add(Me.TabMain)
        Me.Tab2.Controls.Add(Me.TabWizard)
        Me.Tab2.Controls.Add(Me.TabInformation)
        Me.Tab2.Controls.Add(Me.TabSettings)
        Me.Tab2.Controls.Add(Me.TabSearch)
        Me.Tab2.Controls.Add(Me.TabTutor)
        resources.ApplyResources(Me.Tab2, "Tab2")
        Me.Tab2.FlatBorderColor = System.Drawing.Color.Thistle
        Me.Tab2.ForeColor = System.Drawing.Color.White
        Me.Tab2.Multiline = True
        Me.Tab2.Name = "Tab2"
        Me.Tab2.SelectedIndex = 0
        Me.Tab2.SelectedTabColor = System.Drawing.Color.Purple
        Me.Tab2.SelectedTabFontStyle = System.Drawing.FontStyle.Bold
        Me.Tab2.TabColor = System.Drawing.Color.MediumOrchid
        Me.Tab2.UseVisualStyles = False
        '
        'TabMain
        '
        Me.TabMain.Controls.Add(Me.AlphaGradientPanel7)
        resources.ApplyResources(Me.TabMain, "TabMain")
        Me.TabMain.Name = "TabMain"
        '
        'TabWizard
        '
        Me.TabWizard.Controls.Add(Me.AlphaGradientPanel13)
        resources.ApplyResources(Me.TabWizard, "TabWizard")
        Me.TabWizard.Name = "TabWizard"
        '
        'TabInformation
        '
        Me.TabInformation.Controls.Add(Me.AlphaGradientPanel18)
        resources.ApplyResources(Me.TabInformation, "TabInformation")
        Me.TabInformation.Name = "TabInformation"
        '
        'TabSettings
        '
        Me.TabSettings.Controls.Add(Me.AlphaGradientPanel2)
        resources.ApplyResources(Me.TabSettings, "TabSettings")
        Me.TabSettings.Name = "TabSettings"
        '
        'TabSearch
        '
        Me.TabSearch.Controls.Add(Me.AlphaGradientPanel20)
        resources.ApplyResources(Me.TabSearch, "TabSearch")
        Me.TabSearch.Name = "TabSearch"
        '
        'AlphaGradientPanel20
        '
        Me.AlphaGradientPanel20.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel20.Border = True
        Me.AlphaGradientPanel20.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel20.Colors.Add(Me.ColorWithAlpha38)
        Me.AlphaGradientPanel20.Colors.Add(Me.ColorWithAlpha39)
        Me.AlphaGradientPanel20.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel20.Controls.Add(Me.AlphaGradientPanel19)
        Me.AlphaGradientPanel20.Controls.Add(Me.AlphaGradientPanel12)
        Me.AlphaGradientPanel20.Controls.Add(Me.Label4)
        Me.AlphaGradientPanel20.Controls.Add(Me.AlphaGradientPanel11)
        Me.AlphaGradientPanel20.Controls.Add(Me.AlphaGradientPanel10)
        Me.AlphaGradientPanel20.Controls.Add(Me.AlphaGradientPanel4)
        Me.AlphaGradientPanel20.Controls.Add(Me.Label3)
        Me.AlphaGradientPanel20.Controls.Add(Me.Label2)
        Me.AlphaGradientPanel20.Controls.Add(Me.Label1)
        Me.AlphaGradientPanel20.Controls.Add(Me.btnSearch)
        Me.AlphaGradientPanel20.CornerRadius = 20
        Me.AlphaGradientPanel20.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight Or BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        resources.ApplyResources(Me.AlphaGradientPanel20, "AlphaGradientPanel20")
        Me.AlphaGradientPanel20.Gradient = True
        Me.AlphaGradientPanel20.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel20.GradientOffset = 1.0!
        Me.AlphaGradientPanel20.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel20.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel20.Grayscale = False
        Me.AlphaGradientPanel20.Image = Nothing
        Me.AlphaGradientPanel20.ImageAlpha = 75
        Me.AlphaGradientPanel20.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel20.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel20.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel20.Name = "AlphaGradientPanel20"
        Me.AlphaGradientPanel20.Rounded = False
        '
        'ColorWithAlpha38
        '
        Me.ColorWithAlpha38.Alpha = 255
        Me.ColorWithAlpha38.Color = System.Drawing.Color.White
        Me.ColorWithAlpha38.Parent = Me.AlphaGradientPanel20
        '
        'ColorWithAlpha39
        '
        Me.ColorWithAlpha39.Alpha = 255
        Me.ColorWithAlpha39.Color = System.Drawing.Color.Thistle
        Me.ColorWithAlpha39.Parent = Me.AlphaGradientPanel20
        '
        'AlphaGradientPanel12
        '
        Me.AlphaGradientPanel12.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel12.Border = True
        Me.AlphaGradientPanel12.BorderColor = System.Drawing.Color.Black
        Me.AlphaGradientPanel12.Colors.Add(Me.ColorWithAlpha57)
        Me.AlphaGradientPanel12.Colors.Add(Me.ColorWithAlpha64)
        Me.AlphaGradientPanel12.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel12.Controls.Add(Me.txtBoxSearch)
        Me.AlphaGradientPanel12.CornerRadius = 10
        Me.AlphaGradientPanel12.Corners = BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        Me.AlphaGradientPanel12.Gradient = True
        Me.AlphaGradientPanel12.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel12.GradientOffset = 1.0!
        Me.AlphaGradientPanel12.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel12.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel12.Grayscale = False
        Me.AlphaGradientPanel12.Image = Nothing
        Me.AlphaGradientPanel12.ImageAlpha = 75
        Me.AlphaGradientPanel12.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel12.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel12.ImageSize = New System.Drawing.Size(48, 48)
        resources.ApplyResources(Me.AlphaGradientPanel12, "AlphaGradientPanel12")
        Me.AlphaGradientPanel12.Name = "AlphaGradientPanel12"
        Me.AlphaGradientPanel12.Rounded = True
        '
        'ColorWithAlpha57
        '
        Me.ColorWithAlpha57.Alpha = 255
        Me.ColorWithAlpha57.Color = System.Drawing.Color.White
        Me.ColorWithAlpha57.Parent = Me.AlphaGradientPanel12
        '
        'ColorWithAlpha64
        '
        Me.ColorWithAlpha64.Alpha = 255
        Me.ColorWithAlpha64.Color = System.Drawing.Color.White
        Me.ColorWithAlpha64.Parent = Me.AlphaGradientPanel12
        '
        'txtBoxSearch
        '
        resources.ApplyResources(Me.txtBoxSearch, "txtBoxSearch")
        Me.txtBoxSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBoxSearch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBoxSearch.Name = "txtBoxSearch"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ImageList = Me.ImageList4
        Me.Label4.Name = "Label4"
        '
        'AlphaGradientPanel11
        '
        resources.ApplyResources(Me.AlphaGradientPanel11, "AlphaGradientPanel11")
        Me.AlphaGradientPanel11.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel11.Border = True
        Me.AlphaGradientPanel11.BorderColor = System.Drawing.Color.Black
        Me.AlphaGradientPanel11.Colors.Add(Me.ColorWithAlpha46)
        Me.AlphaGradientPanel11.Colors.Add(Me.ColorWithAlpha51)
        Me.AlphaGradientPanel11.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel11.Controls.Add(Me.ListBox2)
        Me.AlphaGradientPanel11.CornerRadius = 10
        Me.AlphaGradientPanel11.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight Or BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        Me.AlphaGradientPanel11.Gradient = True
        Me.AlphaGradientPanel11.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel11.GradientOffset = 1.0!
        Me.AlphaGradientPanel11.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel11.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel11.Grayscale = False
        Me.AlphaGradientPanel11.Image = Nothing
        Me.AlphaGradientPanel11.ImageAlpha = 75
        Me.AlphaGradientPanel11.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel11.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel11.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel11.Name = "AlphaGradientPanel11"
        Me.AlphaGradientPanel11.Rounded = True
        '
        'ColorWithAlpha46
        '
        Me.ColorWithAlpha46.Alpha = 255
        Me.ColorWithAlpha46.Color = System.Drawing.Color.White
        Me.ColorWithAlpha46.Parent = Me.AlphaGradientPanel11
        '
        'ColorWithAlpha51
        '
        Me.ColorWithAlpha51.Alpha = 255
        Me.ColorWithAlpha51.Color = System.Drawing.Color.White
        Me.ColorWithAlpha51.Parent = Me.AlphaGradientPanel11
        '
        'ListBox2
        '
        resources.ApplyResources(Me.ListBox2, "ListBox2")
        Me.ListBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.None
        '
        'AlphaGradientPanel10
        '
        resources.ApplyResources(Me.AlphaGradientPanel10, "AlphaGradientPanel10")
        Me.AlphaGradientPanel10.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel10.Border = True
        Me.AlphaGradientPanel10.BorderColor = System.Drawing.Color.Black
        Me.AlphaGradientPanel10.Colors.Add(Me.ColorWithAlpha21)
        Me.AlphaGradientPanel10.Colors.Add(Me.ColorWithAlpha27)
        Me.AlphaGradientPanel10.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel10.Controls.Add(Me.ListBox1)
        Me.AlphaGradientPanel10.CornerRadius = 10
        Me.AlphaGradientPanel10.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight Or BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        Me.AlphaGradientPanel10.Gradient = True
        Me.AlphaGradientPanel10.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel10.GradientOffset = 1.0!
        Me.AlphaGradientPanel10.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel10.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel10.Grayscale = False
        Me.AlphaGradientPanel10.Image = Nothing
        Me.AlphaGradientPanel10.ImageAlpha = 75
        Me.AlphaGradientPanel10.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel10.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel10.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel10.Name = "AlphaGradientPanel10"
        Me.AlphaGradientPanel10.Rounded = True
        '
        'ColorWithAlpha21
        '
        Me.ColorWithAlpha21.Alpha = 255
        Me.ColorWithAlpha21.Color = System.Drawing.Color.White
        Me.ColorWithAlpha21.Parent = Me.AlphaGradientPanel10
        '
        'ColorWithAlpha27
        '
        Me.ColorWithAlpha27.Alpha = 255
        Me.ColorWithAlpha27.Color = System.Drawing.Color.White
        Me.ColorWithAlpha27.Parent = Me.AlphaGradientPanel10
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        '
        'AlphaGradientPanel4
        '
        resources.ApplyResources(Me.AlphaGradientPanel4, "AlphaGradientPanel4")
        Me.AlphaGradientPanel4.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel4.Border = True
        Me.AlphaGradientPanel4.BorderColor = System.Drawing.Color.Black
        Me.AlphaGradientPanel4.Colors.Add(Me.ColorWithAlpha11)
        Me.AlphaGradientPanel4.Colors.Add(Me.ColorWithAlpha18)
        Me.AlphaGradientPanel4.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel4.Controls.Add(Me.ListBox3)
        Me.AlphaGradientPanel4.CornerRadius = 10
        Me.AlphaGradientPanel4.Corners = BlueActivity.Controls.Corner.TopLeft Or BlueActivity.Controls.Corner.TopRight Or BlueActivity.Controls.Corner.BottomLeft Or BlueActivity.Controls.Corner.BottomRight
        Me.AlphaGradientPanel4.Gradient = True
        Me.AlphaGradientPanel4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel4.GradientOffset = 1.0!
        Me.AlphaGradientPanel4.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel4.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel4.Grayscale = False
        Me.AlphaGradientPanel4.Image = Nothing
        Me.AlphaGradientPanel4.ImageAlpha = 75
        Me.AlphaGradientPanel4.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel4.ImagePosition = BlueActivity.Controls.ImagePosition.Centered
        Me.AlphaGradientPanel4.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel4.Name = "AlphaGradientPanel4"
        Me.AlphaGradientPanel4.Rounded = True
        '
        'ColorWithAlpha11
        '
        Me.ColorWithAlpha11.Alpha = 255
        Me.ColorWithAlpha11.Color = System.Drawing.Color.White
        Me.ColorWithAlpha11.Parent = Me.AlphaGradientPanel4
        '
        'ColorWithAlpha18
        '
        Me.ColorWithAlpha18.Alpha = 255
        Me.ColorWithAlpha18.Color = System.Drawing.Color.White
        Me.ColorWithAlpha18.Parent = Me.AlphaGradientPanel4
        '
        'ListBox3
        '
        resources.ApplyResources(Me.ListBox3, "ListBox3")
        Me.ListBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.SelectionMode = System.Windows.Forms.SelectionMode.None
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'btnSearch
        '
        Me.btnSearch.AlternativeFocusBorderColor = System.Drawing.Color.White
        Me.btnSearch.BackColor = System.Drawing.Color.Purple
        Me.btnSearch.CornerRadius = 15
        resources.ApplyResources(Me.btnSearch, "btnSearch")
        Me.btnSearch.ImageList = Me.ImageList2
        Me.btnSearch.Name = "btnSearch"
        '
        'TabTutor
        '
        Me.TabTutor.Controls.Add(Me.AxPrincipleShockwave)
        resources.ApplyResources(Me.TabTutor, "TabTutor")
        Me.TabTutor.Name = "TabTutor"
        '
        'AxPrincipleShockwave
        '
        Me.AxPrincipleShockwave.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        resources.ApplyResources(Me.AxPrincipleShockwave, "AxPrincipleShockwave")
        Me.AxPrincipleShockwave.Name = "AxPrincipleShockwave"
        Me.AxPrincipleShockwave.OcxState = CType(resources.GetObject("AxPrincipleShockwave.OcxState"), System.Windows.Forms.AxHost.State)
        '
        'ColorWithAlpha70
        '
        Me.ColorWithAlpha70.Alpha = 255
        Me.ColorWithAlpha70.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha70.Parent = Nothing
        '
        'ColorWithAlpha69
        '
        Me.ColorWithAlpha69.Alpha = 255
        Me.ColorWithAlpha69.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha69.Parent = Nothing
        '
        'ColorWithAlpha40
        '
        Me.ColorWithAlpha40.Alpha = 255
        Me.ColorWithAlpha40.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha40.Parent = Nothing
        '
        'ColorWithAlpha41
        '
        Me.ColorWithAlpha41.Alpha = 255
        Me.ColorWithAlpha41.Color = System.Drawing.Color.Purple
        Me.ColorWithAlpha41.Parent = Nothing
        '
        'ColorWithAlpha59
        '
        Me.ColorWithAlpha59.Alpha = 255
        Me.ColorWithAlpha59.Color = System.Drawing.SystemColors.Control
        Me.ColorWithAlpha59.Parent = Nothing
        '
        'ColorWithAlpha61
        '
        Me.ColorWithAlpha61.Alpha = 255
        Me.ColorWithAlpha61.Color = System.Drawing.SystemColors.Control
        Me.ColorWithAlpha61.Parent = Nothing
        '
        'ContextMenuStrip1
        '
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeWeightFactorToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ChangeWeightFactorToolStripMenuItem1
        '
        resources.ApplyResources(Me.ChangeWeightFactorToolStripMenuItem1, "ChangeWeightFactorToolStripMenuItem1")
        Me.ChangeWeightFactorToolStripMenuItem1.Name = "ChangeWeightFactorToolStripMenuItem1"
        '
        'ContextMenuStrip2
        '
        resources.ApplyResources(Me.ContextMenuStrip2, "ContextMenuStrip2")
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeWeightFactorToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        '
        'ChangeWeightFactorToolStripMenuItem
        '
        resources.ApplyResources(Me.ChangeWeightFactorToolStripMenuItem, "ChangeWeightFactorToolStripMenuItem")
        Me.ChangeWeightFactorToolStripMenuItem.Name = "ChangeWeightFactorToolStripMenuItem"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.SystemColors.Info
        '
        'GlassButton4
        '
        resources.ApplyResources(Me.GlassButton4, "GlassButton4")
        Me.GlassButton4.BackColor = System.Drawing.Color.Purple
        Me.GlassButton4.CornerRadius = 15
        Me.GlassButton4.ForeColor = System.Drawing.Color.Ivory
        Me.GlassButton4.Name = "GlassButton4"
        Me.ToolTip1.SetToolTip(Me.GlassButton4, resources.GetString("GlassButton4.ToolTip"))
        '
        'GlassButton7
        '
        resources.ApplyResources(Me.GlassButton7, "GlassButton7")
        Me.GlassButton7.BackColor = System.Drawing.Color.Purple
        Me.GlassButton7.CornerRadius = 15
        Me.GlassButton7.ForeColor = System.Drawing.Color.Ivory
        Me.GlassButton7.Name = "GlassButton7"
        Me.ToolTip1.SetToolTip(Me.GlassButton7, resources.GetString("GlassButton7.ToolTip"))
        '
        'GlassButton5
        '
        resources.ApplyResources(Me.GlassButton5, "GlassButton5")
        Me.GlassButton5.BackColor = System.Drawing.Color.Purple
        Me.GlassButton5.CornerRadius = 15
        Me.GlassButton5.ImageList = Me.ImageList1
        Me.GlassButton5.Name = "GlassButton5"
        Me.ToolTip1.SetToolTip(Me.GlassButton5, resources.GetString("GlassButton5.ToolTip"))
        '
        'LstWiz5
        '
        Me.LstWiz5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LstWiz5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.LstWiz5, "LstWiz5")
        Me.LstWiz5.ForeColor = System.Drawing.Color.Black
        Me.LstWiz5.FormattingEnabled = True
        Me.LstWiz5.MultiColumn = True
        Me.LstWiz5.Name = "LstWiz5"
        Me.LstWiz5.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ToolTip1.SetToolTip(Me.LstWiz5, resources.GetString("LstWiz5.ToolTip"))
        '
        'BizManParameterDS1
        '
        Me.BizManParameterDS1.DataSetName = "BizManParameterDS"
        Me.BizManParameterDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PnlWiz5
        '
        Me.PnlWiz5.BackColor = System.Drawing.Color.White
        Me.PnlWiz5.Controls.Add(Me.SplitContainer6)
        resources.ApplyResources(Me.PnlWiz5, "PnlWiz5")
        Me.PnlWiz5.Name = "PnlWiz5"
        '
        'SplitContainer6
        '
        Me.SplitContainer6.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.SplitContainer6, "SplitContainer6")
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.BackColor = System.Drawing.Color.Thistle
        Me.SplitContainer6.Panel1.Controls.Add(Me.TxtBoxWiz5)
        Me.SplitContainer6.Panel1.Controls.Add(Me.BtnWizOK5)
        Me.SplitContainer6.Panel1.Controls.Add(Me.BtnClr5)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.LstWiz5)
        '
        'TxtBoxWiz5
        '
        resources.ApplyResources(Me.TxtBoxWiz5, "TxtBoxWiz5")
        Me.TxtBoxWiz5.Name = "TxtBoxWiz5"
        '
        'BtnWizOK5
        '
        Me.BtnWizOK5.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.BtnWizOK5, "BtnWizOK5")
        Me.BtnWizOK5.Name = "BtnWizOK5"
        Me.BtnWizOK5.UseVisualStyleBackColor = True
        '
        'BtnClr5
        '
        Me.BtnClr5.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.BtnClr5, "BtnClr5")
        Me.BtnClr5.Name = "BtnClr5"
        Me.BtnClr5.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Controls.Add(Me.GlassButton7)
        Me.Controls.Add(Me.GlassButton4)
        Me.Controls.Add(Me.GlassButton5)
        Me.Controls.Add(Me.Tab2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pnlWiz4)
        Me.Controls.Add(Me.PnlWiz5)
        Me.Controls.Add(Me.pnlWiz3)
        Me.Controls.Add(Me.pnlwiz2)
        Me.Controls.Add(Me.pnlWiz1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.AlphaGradientPanel1.ResumeLayout(False)
        Me.AlphaGradientPanel1.PerformLayout()
        Me.AlphaGradientPanel3.ResumeLayout(False)
        Me.AlphaGradientPanel3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.AlphaGradientPanel14.ResumeLayout(False)
        Me.AlphaGradientPanel14.PerformLayout()
        Me.AlphaGradientPanel5.ResumeLayout(False)
        Me.AlphaGradientPanel5.PerformLayout()
        Me.AlphaGradientPanel6.ResumeLayout(False)
        Me.AlphaGradientPanel6.PerformLayout()
        Me.AlphaGradientPanel19.ResumeLayout(False)
        Me.AlphaGradientPanel19.PerformLayout()
        Me.AlphaGradientPanel17.ResumeLayout(False)
        Me.AlphaGradientPanel17.PerformLayout()
        Me.AlphaGradientPanel7.ResumeLayout(False)
        Me.AlphaGradientPanel13.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControlEX1.ResumeLayout(False)
        Me.TabPageEX1.ResumeLayout(False)
        Me.TabPageEX1.PerformLayout()
        Me.TabPageEX2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.AlphaGradientPanel21.ResumeLayout(False)
        Me.AlphaGradientPanel21.PerformLayout()
        Me.AlphaGradientPanel22.ResumeLayout(False)
        Me.Tab1.ResumeLayout(False)
        Me.TabInstruction.ResumeLayout(False)
        Me.TabInstruction.PerformLayout()
        Me.TabMatrixResult.ResumeLayout(False)
        Me.flpMatrixResult.ResumeLayout(False)
        Me.flpMatrixResult.PerformLayout()
        Me.AlphaGradientPanel9.ResumeLayout(False)
        Me.AlphaGradientPanel9.PerformLayout()
        Me.AlphaGradientPanel8.ResumeLayout(False)
        Me.pnlWiz3.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.pnlWiz4.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.pnlwiz2.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.pnlWiz1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.AlphaGradientPanel18.ResumeLayout(False)
        Me.AlphaGradientPanel18.PerformLayout()
        Me.AlphaGradientPanel2.ResumeLayout(False)
        Me.AlphaGradientPanel2.PerformLayout()
        Me.GrpBoxLanguage.ResumeLayout(False)
        Me.GrpBoxLanguage.PerformLayout()
        Me.Tab2.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.TabWizard.ResumeLayout(False)
        Me.TabInformation.ResumeLayout(False)
        Me.TabSettings.ResumeLayout(False)
        Me.TabSearch.ResumeLayout(False)
        Me.AlphaGradientPanel20.ResumeLayout(False)
        Me.AlphaGradientPanel20.PerformLayout()
        Me.AlphaGradientPanel12.ResumeLayout(False)
        Me.AlphaGradientPanel12.PerformLayout()
        Me.AlphaGradientPanel11.ResumeLayout(False)
        Me.AlphaGradientPanel10.ResumeLayout(False)
        Me.AlphaGradientPanel4.ResumeLayout(False)
        Me.TabTutor.ResumeLayout(False)
        CType(Me.AxPrincipleShockwave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.BizManParameterDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlWiz5.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.PerformLayout()
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
