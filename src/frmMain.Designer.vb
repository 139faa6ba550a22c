<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.PopupControlContainer2 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.btnReturn = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShoinNof = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExitMenu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSolvingEquation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSysofEqua = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOtherTools = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBase = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFactorial = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRandom = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFibonacci = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFermat = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPI = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCalcIt = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupControlContainer1 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.lbCopyright = New DevExpress.XtraEditors.LabelControl()
        Me.lbVersion = New DevExpress.XtraEditors.LabelControl()
        Me.lbAppName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lbQuick = New DevExpress.XtraEditors.LabelControl()
        Me.btnHide = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExit = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVisitUs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.txtToolQuick = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.btnQuick = New DevExpress.XtraBars.BarButtonItem()
        Me.lbTime = New DevExpress.XtraBars.BarStaticItem()
        Me.prcsTool = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.btngpStar = New DevExpress.XtraBars.BarButtonGroup()
        Me.btnStar1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar3 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar4 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar5 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar6 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar7 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar8 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStar9 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRestore = New DevExpress.XtraBars.BarButtonItem()
        Me.mnTools = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.Sap1 = New DevExpress.XtraBars.BarStaticItem()
        Me.btnStarU = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStarN = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStarG = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBlank = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStarU2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStarY = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStarE = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribpgControl = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgrpShow = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpStar3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribpgTools = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgrpAlgebra = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpArithmetic = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpSequence = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpProbability = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ripgrpQuiz = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribpgHelp = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgrpVisitUs = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpAbout = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpStar = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.navgrpAlgebra = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarTools = New DevExpress.XtraNavBar.NavBarControl()
        Me.navgrpQuiz = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navCalcIt = New DevExpress.XtraNavBar.NavBarItem()
        Me.navgrpNAlgebra = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navSolvingEquation = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSysofEqua = New DevExpress.XtraNavBar.NavBarItem()
        Me.navOtherTools = New DevExpress.XtraNavBar.NavBarItem()
        Me.navgrpArithmetic = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navBase = New DevExpress.XtraNavBar.NavBarItem()
        Me.navFactorial = New DevExpress.XtraNavBar.NavBarItem()
        Me.navRandom = New DevExpress.XtraNavBar.NavBarItem()
        Me.navSequence = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navFibonacci = New DevExpress.XtraNavBar.NavBarItem()
        Me.navFermat = New DevExpress.XtraNavBar.NavBarItem()
        Me.navgrpProbability = New DevExpress.XtraNavBar.NavBarGroup()
        Me.navPI = New DevExpress.XtraNavBar.NavBarItem()
        Me.tmTime = New System.Windows.Forms.Timer(Me.components)
        Me.PopupNofitications = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer2.SuspendLayout()
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer1.SuspendLayout()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNofitications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.ApplicationMenu
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationCaption = "SELVOLIN Mathematical Tools"
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources._32
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnHide, Me.btnExit, Me.btnSolvingEquation, Me.btnSysofEqua, Me.btnOtherTools, Me.btnBase, Me.btnFactorial, Me.btnRandom, Me.btnFibonacci, Me.btnFermat, Me.btnPI, Me.btnCalcIt, Me.btnVisitUs, Me.btnAbout, Me.txtToolQuick, Me.btnQuick, Me.lbTime, Me.prcsTool, Me.btngpStar, Me.btnStar1, Me.btnStar2, Me.btnStar3, Me.btnStar4, Me.btnStar5, Me.btnStar6, Me.btnStar7, Me.btnStar8, Me.btnStar9, Me.btnRestore, Me.mnTools, Me.BarSubItem1, Me.BarButtonItem1, Me.Sap1, Me.btnStarU, Me.btnStarN, Me.btnStarG, Me.btnBlank, Me.btnStarU2, Me.btnStarY, Me.btnStarE, Me.BarButtonItem2})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 49
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ribpgControl, Me.ribpgTools, Me.ribpgHelp})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemProgressBar1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2007
        Me.RibbonControl.SelectedPage = Me.ribpgControl
        Me.RibbonControl.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl.Size = New System.Drawing.Size(657, 176)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.btnHide, True)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.btnAbout)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.btnExit)
        '
        'ApplicationMenu
        '
        Me.ApplicationMenu.BottomPaneControlContainer = Me.PopupControlContainer2
        Me.ApplicationMenu.ItemLinks.Add(Me.btnSolvingEquation, True)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnSysofEqua)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnOtherTools)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnBase)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnFactorial)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnRandom)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnFibonacci)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnFermat)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnPI)
        Me.ApplicationMenu.ItemLinks.Add(Me.btnCalcIt)
        Me.ApplicationMenu.Name = "ApplicationMenu"
        Me.ApplicationMenu.Ribbon = Me.RibbonControl
        Me.ApplicationMenu.RightPaneControlContainer = Me.PopupControlContainer1
        Me.ApplicationMenu.ShowRightPane = True
        '
        'PopupControlContainer2
        '
        Me.PopupControlContainer2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PopupControlContainer2.Appearance.Options.UseBackColor = True
        Me.PopupControlContainer2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer2.Controls.Add(Me.btnReturn)
        Me.PopupControlContainer2.Controls.Add(Me.btnShoinNof)
        Me.PopupControlContainer2.Controls.Add(Me.btnExitMenu)
        Me.PopupControlContainer2.Location = New System.Drawing.Point(207, 170)
        Me.PopupControlContainer2.Name = "PopupControlContainer2"
        Me.PopupControlContainer2.Ribbon = Me.RibbonControl
        Me.PopupControlContainer2.Size = New System.Drawing.Size(438, 38)
        Me.PopupControlContainer2.TabIndex = 11
        Me.PopupControlContainer2.Visible = False
        '
        'btnReturn
        '
        Me.btnReturn.Image = My.Resources.Resources.up
        Me.btnReturn.Location = New System.Drawing.Point(38, 3)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(87, 28)
        Me.btnReturn.TabIndex = 2
        Me.btnReturn.Text = "Return"
        '
        'btnShoinNof
        '
        Me.btnShoinNof.Image = My.Resources.Resources.down
        Me.btnShoinNof.Location = New System.Drawing.Point(131, 3)
        Me.btnShoinNof.Name = "btnShoinNof"
        Me.btnShoinNof.Size = New System.Drawing.Size(152, 28)
        Me.btnShoinNof.TabIndex = 1
        Me.btnShoinNof.Text = "Show in Notifications"
        '
        'btnExitMenu
        '
        Me.btnExitMenu.Image = My.Resources.Resources.exiticon
        Me.btnExitMenu.Location = New System.Drawing.Point(289, 3)
        Me.btnExitMenu.Name = "btnExitMenu"
        Me.btnExitMenu.Size = New System.Drawing.Size(146, 28)
        Me.btnExitMenu.TabIndex = 0
        Me.btnExitMenu.Text = "Exit Application"
        '
        'btnSolvingEquation
        '
        Me.btnSolvingEquation.Caption = "Solving Equation"
        Me.btnSolvingEquation.Glyph = My.Resources.Resources.pt1
        Me.btnSolvingEquation.Id = 6
        Me.btnSolvingEquation.LargeGlyph = My.Resources.Resources.pt1
        Me.btnSolvingEquation.Name = "btnSolvingEquation"
        Me.btnSolvingEquation.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnSysofEqua
        '
        Me.btnSysofEqua.Caption = "Solving System of Equations"
        Me.btnSysofEqua.Glyph = My.Resources.Resources.hept
        Me.btnSysofEqua.Id = 7
        Me.btnSysofEqua.LargeGlyph = My.Resources.Resources.hept
        Me.btnSysofEqua.Name = "btnSysofEqua"
        Me.btnSysofEqua.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnOtherTools
        '
        Me.btnOtherTools.Caption = "Other Tools"
        Me.btnOtherTools.Glyph = My.Resources.Resources.calctools
        Me.btnOtherTools.Id = 8
        Me.btnOtherTools.LargeGlyph = My.Resources.Resources.calctools
        Me.btnOtherTools.Name = "btnOtherTools"
        Me.btnOtherTools.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnBase
        '
        Me.btnBase.Caption = "Base Number System"
        Me.btnBase.Glyph = My.Resources.Resources.base
        Me.btnBase.Id = 9
        Me.btnBase.LargeGlyph = My.Resources.Resources.base
        Me.btnBase.Name = "btnBase"
        Me.btnBase.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnFactorial
        '
        Me.btnFactorial.Caption = "Factorial"
        Me.btnFactorial.Glyph = My.Resources.Resources.pointscale_small
        Me.btnFactorial.Id = 10
        Me.btnFactorial.LargeGlyph = My.Resources.Resources.pointscale_small
        Me.btnFactorial.Name = "btnFactorial"
        Me.btnFactorial.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnRandom
        '
        Me.btnRandom.Caption = "Random Number Generator"
        Me.btnRandom.Glyph = My.Resources.Resources.random_small
        Me.btnRandom.Id = 11
        Me.btnRandom.LargeGlyph = My.Resources.Resources.random_small
        Me.btnRandom.Name = "btnRandom"
        Me.btnRandom.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnFibonacci
        '
        Me.btnFibonacci.Caption = "Fibonacci Number"
        Me.btnFibonacci.Glyph = My.Resources.Resources._function
        Me.btnFibonacci.Id = 12
        Me.btnFibonacci.LargeGlyph = My.Resources.Resources._function
        Me.btnFibonacci.Name = "btnFibonacci"
        Me.btnFibonacci.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnFermat
        '
        Me.btnFermat.Caption = "Fermat Number"
        Me.btnFermat.Glyph = My.Resources.Resources.fer_small
        Me.btnFermat.Id = 13
        Me.btnFermat.LargeGlyph = My.Resources.Resources.fer_small
        Me.btnFermat.Name = "btnFermat"
        Me.btnFermat.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnPI
        '
        Me.btnPI.Caption = "Calculate π using Probability"
        Me.btnPI.Glyph = My.Resources.Resources.pi
        Me.btnPI.Id = 14
        Me.btnPI.LargeGlyph = My.Resources.Resources.pi
        Me.btnPI.Name = "btnPI"
        Me.btnPI.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnCalcIt
        '
        Me.btnCalcIt.Caption = "Calculate It Quickly"
        Me.btnCalcIt.Glyph = My.Resources.Resources.quiz_small
        Me.btnCalcIt.Id = 15
        Me.btnCalcIt.LargeGlyph = My.Resources.Resources.quiz_small
        Me.btnCalcIt.Name = "btnCalcIt"
        Me.btnCalcIt.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'PopupControlContainer1
        '
        Me.PopupControlContainer1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PopupControlContainer1.Appearance.Options.UseBackColor = True
        Me.PopupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer1.Controls.Add(Me.lbCopyright)
        Me.PopupControlContainer1.Controls.Add(Me.lbVersion)
        Me.PopupControlContainer1.Controls.Add(Me.lbAppName)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl7)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl6)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl5)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl4)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl3)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl2)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl1)
        Me.PopupControlContainer1.Controls.Add(Me.lbQuick)
        Me.PopupControlContainer1.Location = New System.Drawing.Point(563, 454)
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        Me.PopupControlContainer1.Ribbon = Me.RibbonControl
        Me.PopupControlContainer1.ShowCloseButton = True
        Me.PopupControlContainer1.Size = New System.Drawing.Size(255, 346)
        Me.PopupControlContainer1.TabIndex = 7
        Me.PopupControlContainer1.Visible = False
        '
        'lbCopyright
        '
        Me.lbCopyright.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCopyright.Appearance.Options.UseFont = True
        Me.lbCopyright.Location = New System.Drawing.Point(25, 308)
        Me.lbCopyright.Name = "lbCopyright"
        Me.lbCopyright.Size = New System.Drawing.Size(59, 16)
        Me.lbCopyright.TabIndex = 11
        Me.lbCopyright.Text = "Copyright:"
        '
        'lbVersion
        '
        Me.lbVersion.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVersion.Appearance.Options.UseFont = True
        Me.lbVersion.Location = New System.Drawing.Point(25, 281)
        Me.lbVersion.Name = "lbVersion"
        Me.lbVersion.Size = New System.Drawing.Size(92, 16)
        Me.lbVersion.TabIndex = 10
        Me.lbVersion.Text = "Version: 4.0.0.0"
        '
        'lbAppName
        '
        Me.lbAppName.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAppName.Appearance.Options.UseFont = True
        Me.lbAppName.Location = New System.Drawing.Point(25, 254)
        Me.lbAppName.Name = "lbAppName"
        Me.lbAppName.Size = New System.Drawing.Size(131, 16)
        Me.lbAppName.TabIndex = 9
        Me.lbAppName.Text = "SELVOLIN Mathematical Tools"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(13, 222)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl7.TabIndex = 8
        Me.LabelControl7.Text = "Application:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(97, 187)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(124, 14)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "SELVOLIN Mathematical Tools"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(25, 152)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(189, 16)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "Sample High School"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(25, 125)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(153, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Ho Chi Minh City - Vietnam"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(25, 98)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(172, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Website: http://sample-site.example/"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(25, 71)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(147, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Email: contact@sample-site.example"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(25, 44)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(171, 16)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Developer: John Doe"
        '
        'lbQuick
        '
        Me.lbQuick.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbQuick.Appearance.Options.UseFont = True
        Me.lbQuick.Location = New System.Drawing.Point(13, 14)
        Me.lbQuick.Name = "lbQuick"
        Me.lbQuick.Size = New System.Drawing.Size(38, 16)
        Me.lbQuick.TabIndex = 1
        Me.lbQuick.Text = "About:"
        '
        'btnHide
        '
        Me.btnHide.Caption = "Show in Notifications"
        Me.btnHide.Glyph = My.Resources.Resources.down
        Me.btnHide.Id = 2
        Me.btnHide.LargeGlyph = My.Resources.Resources.down
        Me.btnHide.Name = "btnHide"
        Me.btnHide.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnExit
        '
        Me.btnExit.Caption = "Exit Application"
        Me.btnExit.Glyph = My.Resources.Resources.exiticon
        Me.btnExit.Id = 3
        Me.btnExit.LargeGlyph = My.Resources.Resources.exit_big
        Me.btnExit.Name = "btnExit"
        Me.btnExit.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnVisitUs
        '
        Me.btnVisitUs.Caption = "Visit our Website!"
        Me.btnVisitUs.Glyph = My.Resources.Resources.web
        Me.btnVisitUs.Id = 16
        Me.btnVisitUs.LargeGlyph = My.Resources.Resources.web
        Me.btnVisitUs.Name = "btnVisitUs"
        Me.btnVisitUs.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnAbout
        '
        Me.btnAbout.Caption = "About Us"
        Me.btnAbout.Glyph = My.Resources.Resources.About
        Me.btnAbout.Id = 17
        Me.btnAbout.LargeGlyph = My.Resources.Resources.about48
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'txtToolQuick
        '
        Me.txtToolQuick.Caption = "Quick Launch"
        Me.txtToolQuick.Edit = Me.RepositoryItemTextEdit2
        Me.txtToolQuick.EditValue = ""
        Me.txtToolQuick.Hint = "Enter program name or a part of the program name, then click the button Launch"
        Me.txtToolQuick.Id = 21
        Me.txtToolQuick.Name = "txtToolQuick"
        Me.txtToolQuick.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.txtToolQuick.Width = 150
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'btnQuick
        '
        Me.btnQuick.Glyph = My.Resources.Resources._next
        Me.btnQuick.Hint = "Launch"
        Me.btnQuick.Id = 22
        Me.btnQuick.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.btnQuick.LargeGlyph = My.Resources.Resources._next
        Me.btnQuick.Name = "btnQuick"
        '
        'lbTime
        '
        Me.lbTime.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lbTime.Caption = "00:00:00"
        Me.lbTime.Glyph = My.Resources.Resources.clock
        Me.lbTime.Id = 23
        Me.lbTime.Name = "lbTime"
        Me.lbTime.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'prcsTool
        '
        Me.prcsTool.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.prcsTool.Edit = Me.RepositoryItemProgressBar1
        Me.prcsTool.EditValue = 0R
        Me.prcsTool.Id = 24
        Me.prcsTool.Name = "prcsTool"
        Me.prcsTool.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.prcsTool.Width = 180
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'btngpStar
        '
        Me.btngpStar.Id = 25
        Me.btngpStar.Name = "btngpStar"
        '
        'btnStar1
        '
        Me.btnStar1.Caption = "M"
        Me.btnStar1.Id = 26
        Me.btnStar1.LargeGlyph = My.Resources.Resources.starBlack
        Me.btnStar1.Name = "btnStar1"
        Me.btnStar1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar2
        '
        Me.btnStar2.Caption = "A"
        Me.btnStar2.Id = 27
        Me.btnStar2.LargeGlyph = My.Resources.Resources.starBlue
        Me.btnStar2.Name = "btnStar2"
        Me.btnStar2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar3
        '
        Me.btnStar3.Caption = "T"
        Me.btnStar3.Id = 28
        Me.btnStar3.LargeGlyph = My.Resources.Resources.starGold
        Me.btnStar3.Name = "btnStar3"
        Me.btnStar3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar4
        '
        Me.btnStar4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStar4.Appearance.Options.UseFont = True
        Me.btnStar4.Caption = "H"
        Me.btnStar4.Id = 29
        Me.btnStar4.LargeGlyph = My.Resources.Resources.starGreen
        Me.btnStar4.Name = "btnStar4"
        Me.btnStar4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar5
        '
        Me.btnStar5.Caption = "T"
        Me.btnStar5.Id = 30
        Me.btnStar5.LargeGlyph = My.Resources.Resources.starLightBlue
        Me.btnStar5.Name = "btnStar5"
        Me.btnStar5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar6
        '
        Me.btnStar6.Caption = "O"
        Me.btnStar6.Id = 31
        Me.btnStar6.LargeGlyph = My.Resources.Resources.starOrange
        Me.btnStar6.Name = "btnStar6"
        Me.btnStar6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar7
        '
        Me.btnStar7.Caption = "O"
        Me.btnStar7.Id = 32
        Me.btnStar7.LargeGlyph = My.Resources.Resources.starPurple
        Me.btnStar7.Name = "btnStar7"
        Me.btnStar7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar8
        '
        Me.btnStar8.Caption = "L"
        Me.btnStar8.Id = 33
        Me.btnStar8.LargeGlyph = My.Resources.Resources.starRed
        Me.btnStar8.Name = "btnStar8"
        Me.btnStar8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnStar9
        '
        Me.btnStar9.Caption = "S"
        Me.btnStar9.Id = 34
        Me.btnStar9.LargeGlyph = My.Resources.Resources.starWhite
        Me.btnStar9.Name = "btnStar9"
        Me.btnStar9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'btnRestore
        '
        Me.btnRestore.Caption = "Restore"
        Me.btnRestore.Glyph = My.Resources.Resources.up
        Me.btnRestore.Id = 35
        Me.btnRestore.Name = "btnRestore"
        '
        'mnTools
        '
        Me.mnTools.Caption = "Tools"
        Me.mnTools.Glyph = My.Resources.Resources.tool_small
        Me.mnTools.Id = 36
        Me.mnTools.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSolvingEquation), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSysofEqua), New DevExpress.XtraBars.LinkPersistInfo(Me.btnOtherTools), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBase), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFactorial), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRandom), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFibonacci), New DevExpress.XtraBars.LinkPersistInfo(Me.btnFermat), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPI), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCalcIt)})
        Me.mnTools.Name = "mnTools"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Tools"
        Me.BarSubItem1.Id = 37
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 38
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'Sap1
        '
        Me.Sap1.Caption = "______________________"
        Me.Sap1.Id = 39
        Me.Sap1.Name = "Sap1"
        Me.Sap1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnStarU
        '
        Me.btnStarU.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStarU.Appearance.Options.UseFont = True
        Me.btnStarU.Caption = "Ư"
        Me.btnStarU.Id = 40
        Me.btnStarU.LargeGlyph = My.Resources.Resources.starOrange
        Me.btnStarU.Name = "btnStarU"
        '
        'btnStarN
        '
        Me.btnStarN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStarN.Appearance.Options.UseFont = True
        Me.btnStarN.Caption = "N"
        Me.btnStarN.Id = 41
        Me.btnStarN.LargeGlyph = My.Resources.Resources.starPurple
        Me.btnStarN.Name = "btnStarN"
        '
        'btnStarG
        '
        Me.btnStarG.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStarG.Appearance.Options.UseFont = True
        Me.btnStarG.Caption = "G"
        Me.btnStarG.Id = 42
        Me.btnStarG.LargeGlyph = My.Resources.Resources.starBlue
        Me.btnStarG.Name = "btnStarG"
        '
        'btnBlank
        '
        Me.btnBlank.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlank.Appearance.Options.UseFont = True
        Me.btnBlank.Id = 43
        Me.btnBlank.Name = "btnBlank"
        '
        'btnStarU2
        '
        Me.btnStarU2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStarU2.Appearance.Options.UseFont = True
        Me.btnStarU2.Caption = "U"
        Me.btnStarU2.Id = 45
        Me.btnStarU2.LargeGlyph = My.Resources.Resources.starGold
        Me.btnStarU2.Name = "btnStarU2"
        '
        'btnStarY
        '
        Me.btnStarY.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStarY.Appearance.Options.UseFont = True
        Me.btnStarY.Caption = "Y"
        Me.btnStarY.Id = 46
        Me.btnStarY.LargeGlyph = My.Resources.Resources.starRed
        Me.btnStarY.Name = "btnStarY"
        '
        'btnStarE
        '
        Me.btnStarE.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStarE.Appearance.Options.UseFont = True
        Me.btnStarE.Caption = "Ễ"
        Me.btnStarE.Id = 47
        Me.btnStarE.LargeGlyph = My.Resources.Resources.starWhite
        Me.btnStarE.Name = "btnStarE"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 48
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'ribpgControl
        '
        Me.ribpgControl.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgrpShow, Me.ribgrpExit, Me.ribgrpStar3})
        Me.ribpgControl.Image = My.Resources.Resources.control
        Me.ribpgControl.Name = "ribpgControl"
        Me.ribpgControl.Text = "  Control"
        '
        'ribgrpShow
        '
        Me.ribgrpShow.AllowTextClipping = False
        Me.ribgrpShow.ItemLinks.Add(Me.btnHide)
        Me.ribgrpShow.Name = "ribgrpShow"
        Me.ribgrpShow.ShowCaptionButton = False
        Me.ribgrpShow.Text = "Show in Notifications"
        '
        'ribgrpExit
        '
        Me.ribgrpExit.ItemLinks.Add(Me.btnExit)
        Me.ribgrpExit.Name = "ribgrpExit"
        Me.ribgrpExit.ShowCaptionButton = False
        Me.ribgrpExit.Text = "Exit"
        '
        'ribgrpStar3
        '
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarN)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarG)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarU2)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarY)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarE)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarN)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnBlank)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStar4)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarU)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarN)
        Me.ribgrpStar3.ItemLinks.Add(Me.btnStarG)
        Me.ribgrpStar3.Name = "ribgrpStar3"
        '
        'ribpgTools
        '
        Me.ribpgTools.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgrpAlgebra, Me.ribgrpArithmetic, Me.ribgrpSequence, Me.ribgrpProbability, Me.ripgrpQuiz})
        Me.ribpgTools.Image = My.Resources.Resources.tool
        Me.ribpgTools.Name = "ribpgTools"
        Me.ribpgTools.Text = "  Tools"
        '
        'ribgrpAlgebra
        '
        Me.ribgrpAlgebra.ItemLinks.Add(Me.btnSolvingEquation)
        Me.ribgrpAlgebra.ItemLinks.Add(Me.btnSysofEqua)
        Me.ribgrpAlgebra.ItemLinks.Add(Me.btnOtherTools)
        Me.ribgrpAlgebra.Name = "ribgrpAlgebra"
        Me.ribgrpAlgebra.Text = "Algebra"
        '
        'ribgrpArithmetic
        '
        Me.ribgrpArithmetic.ItemLinks.Add(Me.btnBase)
        Me.ribgrpArithmetic.ItemLinks.Add(Me.btnFactorial)
        Me.ribgrpArithmetic.ItemLinks.Add(Me.btnRandom)
        Me.ribgrpArithmetic.Name = "ribgrpArithmetic"
        Me.ribgrpArithmetic.Text = "Arithmetic - Discrete"
        '
        'ribgrpSequence
        '
        Me.ribgrpSequence.ItemLinks.Add(Me.btnFibonacci)
        Me.ribgrpSequence.ItemLinks.Add(Me.btnFermat)
        Me.ribgrpSequence.Name = "ribgrpSequence"
        Me.ribgrpSequence.Text = "Sequence"
        '
        'ribgrpProbability
        '
        Me.ribgrpProbability.ItemLinks.Add(Me.btnPI)
        Me.ribgrpProbability.Name = "ribgrpProbability"
        Me.ribgrpProbability.Text = "Probability"
        '
        'ripgrpQuiz
        '
        Me.ripgrpQuiz.ItemLinks.Add(Me.btnCalcIt)
        Me.ripgrpQuiz.Name = "ripgrpQuiz"
        Me.ripgrpQuiz.Text = "Quiz"
        '
        'ribpgHelp
        '
        Me.ribpgHelp.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgrpVisitUs, Me.ribgrpAbout, Me.ribgrpStar})
        Me.ribpgHelp.Image = My.Resources.Resources.help48
        Me.ribpgHelp.Name = "ribpgHelp"
        Me.ribpgHelp.Text = "  Help"
        '
        'ribgrpVisitUs
        '
        Me.ribgrpVisitUs.ItemLinks.Add(Me.btnVisitUs)
        Me.ribgrpVisitUs.Name = "ribgrpVisitUs"
        Me.ribgrpVisitUs.ShowCaptionButton = False
        Me.ribgrpVisitUs.Text = "Visit Us"
        '
        'ribgrpAbout
        '
        Me.ribgrpAbout.ItemLinks.Add(Me.btnAbout)
        Me.ribgrpAbout.Name = "ribgrpAbout"
        Me.ribgrpAbout.ShowCaptionButton = False
        Me.ribgrpAbout.Text = "About"
        '
        'ribgrpStar
        '
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar1)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar2)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar3)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar4)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar5)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar6)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar7)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar8)
        Me.ribgrpStar.ItemLinks.Add(Me.btnStar9)
        Me.ribgrpStar.Name = "ribgrpStar"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.txtToolQuick)
        Me.RibbonStatusBar.ItemLinks.Add(Me.btnQuick)
        Me.RibbonStatusBar.ItemLinks.Add(Me.prcsTool)
        Me.RibbonStatusBar.ItemLinks.Add(Me.lbTime)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 454)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(657, 25)
        '
        'navgrpAlgebra
        '
        Me.navgrpAlgebra.Caption = "Algebra"
        Me.navgrpAlgebra.Expanded = True
        Me.navgrpAlgebra.Name = "navgrpAlgebra"
        '
        'NavBarTools
        '
        Me.NavBarTools.ActiveGroup = Me.navgrpQuiz
        Me.NavBarTools.AllowDrop = False
        Me.NavBarTools.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.NavBarTools.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarTools.DragDropFlags = DevExpress.XtraNavBar.NavBarDragDrop.None
        Me.NavBarTools.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navgrpNAlgebra, Me.navgrpArithmetic, Me.navSequence, Me.navgrpProbability, Me.navgrpQuiz})
        Me.NavBarTools.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navSolvingEquation, Me.navSysofEqua, Me.navOtherTools, Me.navBase, Me.navFactorial, Me.navRandom, Me.navFibonacci, Me.navFermat, Me.navPI, Me.navCalcIt})
        Me.NavBarTools.Location = New System.Drawing.Point(0, 176)
        Me.NavBarTools.Name = "NavBarTools"
        Me.NavBarTools.OptionsNavPane.ExpandedWidth = 644
        Me.NavBarTools.Size = New System.Drawing.Size(657, 278)
        Me.NavBarTools.TabIndex = 3
        '
        'navgrpQuiz
        '
        Me.navgrpQuiz.Caption = "Quiz"
        Me.navgrpQuiz.Expanded = True
        Me.navgrpQuiz.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navCalcIt)})
        Me.navgrpQuiz.LargeImage = My.Resources.Resources.starBlue
        Me.navgrpQuiz.Name = "navgrpQuiz"
        '
        'navCalcIt
        '
        Me.navCalcIt.Caption = "Calculate It Quickly"
        Me.navCalcIt.Name = "navCalcIt"
        Me.navCalcIt.SmallImage = My.Resources.Resources.quiz_small
        '
        'navgrpNAlgebra
        '
        Me.navgrpNAlgebra.Caption = "Algebra"
        Me.navgrpNAlgebra.Expanded = True
        Me.navgrpNAlgebra.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navSolvingEquation), New DevExpress.XtraNavBar.NavBarItemLink(Me.navSysofEqua), New DevExpress.XtraNavBar.NavBarItemLink(Me.navOtherTools)})
        Me.navgrpNAlgebra.LargeImage = My.Resources.Resources.starGold
        Me.navgrpNAlgebra.Name = "navgrpNAlgebra"
        '
        'navSolvingEquation
        '
        Me.navSolvingEquation.Caption = "Solving Equation"
        Me.navSolvingEquation.Name = "navSolvingEquation"
        Me.navSolvingEquation.SmallImage = My.Resources.Resources.pt1
        '
        'navSysofEqua
        '
        Me.navSysofEqua.Caption = "Solving System of Equations"
        Me.navSysofEqua.Name = "navSysofEqua"
        Me.navSysofEqua.SmallImage = My.Resources.Resources.hept
        '
        'navOtherTools
        '
        Me.navOtherTools.Caption = "Other Tools"
        Me.navOtherTools.Name = "navOtherTools"
        Me.navOtherTools.SmallImage = My.Resources.Resources.calctools
        '
        'navgrpArithmetic
        '
        Me.navgrpArithmetic.Caption = "Arithmetic - Discerte"
        Me.navgrpArithmetic.Expanded = True
        Me.navgrpArithmetic.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navBase), New DevExpress.XtraNavBar.NavBarItemLink(Me.navFactorial), New DevExpress.XtraNavBar.NavBarItemLink(Me.navRandom)})
        Me.navgrpArithmetic.LargeImage = My.Resources.Resources.starGreen
        Me.navgrpArithmetic.Name = "navgrpArithmetic"
        '
        'navBase
        '
        Me.navBase.Caption = "Base Number System"
        Me.navBase.Name = "navBase"
        Me.navBase.SmallImage = My.Resources.Resources.base
        '
        'navFactorial
        '
        Me.navFactorial.Caption = "Factorial"
        Me.navFactorial.Name = "navFactorial"
        Me.navFactorial.SmallImage = My.Resources.Resources.pointscale_small
        '
        'navRandom
        '
        Me.navRandom.Caption = "Random Number Generator"
        Me.navRandom.Name = "navRandom"
        Me.navRandom.SmallImage = My.Resources.Resources.random_small
        '
        'navSequence
        '
        Me.navSequence.Caption = "Sequence"
        Me.navSequence.Expanded = True
        Me.navSequence.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navFibonacci), New DevExpress.XtraNavBar.NavBarItemLink(Me.navFermat)})
        Me.navSequence.LargeImage = My.Resources.Resources.starRed
        Me.navSequence.Name = "navSequence"
        '
        'navFibonacci
        '
        Me.navFibonacci.Caption = "Fibonacci Number"
        Me.navFibonacci.Name = "navFibonacci"
        Me.navFibonacci.SmallImage = My.Resources.Resources._function
        '
        'navFermat
        '
        Me.navFermat.Caption = "Fermat Number"
        Me.navFermat.Name = "navFermat"
        Me.navFermat.SmallImage = My.Resources.Resources.fer_small
        '
        'navgrpProbability
        '
        Me.navgrpProbability.Caption = "Probability"
        Me.navgrpProbability.Expanded = True
        Me.navgrpProbability.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navPI)})
        Me.navgrpProbability.LargeImage = My.Resources.Resources.starPurple
        Me.navgrpProbability.Name = "navgrpProbability"
        '
        'navPI
        '
        Me.navPI.Caption = "Calculate π using Probability"
        Me.navPI.Name = "navPI"
        Me.navPI.SmallImage = My.Resources.Resources.pi
        '
        'tmTime
        '
        Me.tmTime.Enabled = True
        '
        'PopupNofitications
        '
        Me.PopupNofitications.ItemLinks.Add(Me.btnRestore)
        Me.PopupNofitications.ItemLinks.Add(Me.mnTools)
        Me.PopupNofitications.ItemLinks.Add(Me.btnAbout)
        Me.PopupNofitications.ItemLinks.Add(Me.btnExit)
        Me.PopupNofitications.Name = "PopupNofitications"
        Me.PopupNofitications.Ribbon = Me.RibbonControl
        Me.PopupNofitications.ShowCaption = True
        '
        'NotifyIcon
        '
        Me.NotifyIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon.BalloonTipText = "SELVOLIN Mathematical Tools is here. Click me to show the menu!"
        Me.NotifyIcon.BalloonTipTitle = "SELVOLIN Mathematical Tools"
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "SELVOLIN Mathematical Tools"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 479)
        Me.Controls.Add(Me.PopupControlContainer1)
        Me.Controls.Add(Me.PopupControlContainer2)
        Me.Controls.Add(Me.NavBarTools)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MinimumSize = New System.Drawing.Size(665, 480)
        Me.Name = "frmMain"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "SELVOLIN Mathematical Tools"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer2.ResumeLayout(False)
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer1.ResumeLayout(False)
        Me.PopupControlContainer1.PerformLayout()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarTools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNofitications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnHide As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSolvingEquation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSysofEqua As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOtherTools As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents btnBase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFactorial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRandom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFibonacci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFermat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalcIt As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents btnVisitUs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtToolQuick As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnQuick As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbTime As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ribpgControl As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgrpShow As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribpgTools As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgrpAlgebra As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpArithmetic As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpSequence As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpProbability As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ripgrpQuiz As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribpgHelp As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgrpVisitUs As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpAbout As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar

    Friend WithEvents navgrpAlgebra As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarTools As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents navgrpQuiz As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navCalcIt As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navgrpNAlgebra As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navSolvingEquation As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSysofEqua As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navOtherTools As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navgrpArithmetic As DevExpress.XtraNavBar.NavBarGroup

    Friend WithEvents navBase As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navFactorial As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navRandom As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navSequence As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navFibonacci As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navFermat As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navgrpProbability As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents navPI As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents tmTime As System.Windows.Forms.Timer
    Friend WithEvents prcsTool As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents btngpStar As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents btnStar1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStar9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribgrpStar As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PopupNofitications As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnRestore As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnTools As DevExpress.XtraBars.BarSubItem
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ApplicationMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Sap1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnStarU As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStarN As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStarG As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBlank As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStarU2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStarY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStarE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribgrpStar3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupControlContainer1 As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents lbQuick As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PopupControlContainer2 As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents btnExitMenu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShoinNof As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReturn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbCopyright As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbAppName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
