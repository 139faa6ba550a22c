<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFibonacci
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFibonacci))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.grpFib = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtFib = New DevExpress.XtraEditors.TextEdit()
        Me.btnFib = New DevExpress.XtraEditors.SimpleButton()
        Me.lbSolution = New System.Windows.Forms.Label()
        Me.lbFibResult = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mncontextCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mncontextCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnContextPast = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mncontextSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.RibbonControlText = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCut = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.lbDigit = New DevExpress.XtraBars.BarStaticItem()
        Me.btnFont = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBack = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemColorEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.btnText = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemColorEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.ribpgTools = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ribgrpSave = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpCutCopy = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribpgColor = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpFont = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribgrpDigits = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ErrorProvider = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.grpFib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFib.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.txtFib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.RibbonControlText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = Global.TelvoVio._0.My.Resources.Resources._function
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Size = New System.Drawing.Size(700, 48)
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.TableLayoutPanel1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 48)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(700, 463)
        Me.ClientPanel.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.grpFib, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.173913!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 97.82609!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(700, 463)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label16.Location = New System.Drawing.Point(23, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(654, 80)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'grpFib
        '
        Me.grpFib.CaptionImage = Global.TelvoVio._0.My.Resources.Resources.starBlue
        Me.grpFib.Controls.Add(Me.TableLayoutPanel2)
        Me.grpFib.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFib.Location = New System.Drawing.Point(23, 110)
        Me.grpFib.Name = "grpFib"
        Me.grpFib.Size = New System.Drawing.Size(654, 329)
        Me.grpFib.TabIndex = 7
        Me.grpFib.Text = "Find out the value of the Fibonacci Number"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lbSolution, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lbFibResult, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 1, 5)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(2, 40)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 9
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(650, 287)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.txtFib, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnFib, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(23, 23)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(604, 34)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(94, 28)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 21)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Number:"
        '
        'txtFib
        '
        Me.txtFib.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFib.EditValue = ""
        Me.ErrorProvider.SetError(Me.txtFib, "The value more than 30000 might make your computer be Not Responding")
        Me.ErrorProvider.SetErrorType(Me.txtFib, DevExpress.XtraEditors.DXErrorProvider.ErrorType.Warning)
        Me.ErrorProvider.SetIconAlignment(Me.txtFib, System.Windows.Forms.ErrorIconAlignment.MiddleRight)
        Me.txtFib.Location = New System.Drawing.Point(103, 3)
        Me.txtFib.MenuManager = Me.RibbonControl
        Me.txtFib.Name = "txtFib"
        Me.txtFib.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFib.Properties.Appearance.Options.UseFont = True
        Me.txtFib.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFib.Size = New System.Drawing.Size(348, 25)
        Me.txtFib.TabIndex = 6
        '
        'btnFib
        '
        Me.btnFib.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFib.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnFib.Appearance.Options.UseFont = True
        Me.btnFib.Appearance.Options.UseForeColor = True
        Me.btnFib.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFib.Location = New System.Drawing.Point(457, 3)
        Me.btnFib.Name = "btnFib"
        Me.btnFib.Size = New System.Drawing.Size(144, 25)
        Me.btnFib.TabIndex = 7
        Me.btnFib.Text = "Look up"
        '
        'lbSolution
        '
        Me.lbSolution.AutoSize = True
        Me.lbSolution.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbSolution.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSolution.Location = New System.Drawing.Point(23, 57)
        Me.lbSolution.Name = "lbSolution"
        Me.lbSolution.Size = New System.Drawing.Size(604, 21)
        Me.lbSolution.TabIndex = 4
        Me.lbSolution.Text = "Result:"
        '
        'lbFibResult
        '
        Me.lbFibResult.BackColor = System.Drawing.SystemColors.Window
        Me.lbFibResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbFibResult.ContextMenuStrip = Me.ContextMenuStrip
        Me.lbFibResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbFibResult.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFibResult.Location = New System.Drawing.Point(23, 211)
        Me.lbFibResult.Name = "lbFibResult"
        Me.lbFibResult.ReadOnly = True
        Me.lbFibResult.Size = New System.Drawing.Size(604, 84)
        Me.lbFibResult.TabIndex = 5
        Me.lbFibResult.Text = ""
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mncontextCopy, Me.mncontextCut, Me.mnContextPast, Me.ToolStripSeparator4, Me.mncontextSelectAll})
        Me.ContextMenuStrip.Name = "ContextMenuStrip"
        Me.ContextMenuStrip.Size = New System.Drawing.Size(168, 98)
        '
        'mncontextCopy
        '
        Me.mncontextCopy.Image = Global.TelvoVio._0.My.Resources.Resources.copy
        Me.mncontextCopy.Name = "mncontextCopy"
        Me.mncontextCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mncontextCopy.Size = New System.Drawing.Size(167, 22)
        Me.mncontextCopy.Text = "Copy"
        '
        'mncontextCut
        '
        Me.mncontextCut.Enabled = False
        Me.mncontextCut.Image = Global.TelvoVio._0.My.Resources.Resources.cut
        Me.mncontextCut.Name = "mncontextCut"
        Me.mncontextCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mncontextCut.Size = New System.Drawing.Size(167, 22)
        Me.mncontextCut.Text = "Cut"
        '
        'mnContextPast
        '
        Me.mnContextPast.Enabled = False
        Me.mnContextPast.Image = Global.TelvoVio._0.My.Resources.Resources.paste
        Me.mnContextPast.Name = "mnContextPast"
        Me.mnContextPast.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnContextPast.Size = New System.Drawing.Size(167, 22)
        Me.mnContextPast.Text = "Paste"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(164, 6)
        '
        'mncontextSelectAll
        '
        Me.mncontextSelectAll.Image = Global.TelvoVio._0.My.Resources.Resources.select_all
        Me.mncontextSelectAll.Name = "mncontextSelectAll"
        Me.mncontextSelectAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mncontextSelectAll.Size = New System.Drawing.Size(167, 22)
        Me.mncontextSelectAll.Text = "Select All"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.RibbonControlText, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(23, 101)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(604, 104)
        Me.TableLayoutPanel5.TabIndex = 7
        '
        'RibbonControlText
        '
        Me.RibbonControlText.ApplicationButtonText = Nothing
        Me.RibbonControlText.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RibbonControlText.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnSave, Me.btnCut, Me.btnCopy, Me.lbDigit, Me.btnFont, Me.btnBack, Me.btnText})
        Me.RibbonControlText.Location = New System.Drawing.Point(8, 6)
        Me.RibbonControlText.MaxItemId = 27
        Me.RibbonControlText.Name = "RibbonControlText"
        Me.RibbonControlText.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ribpgTools})
        Me.RibbonControlText.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemColorEdit1, Me.RepositoryItemColorEdit2})
        Me.RibbonControlText.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControlText.SelectedPage = Me.ribpgTools
        Me.RibbonControlText.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControlText.Size = New System.Drawing.Size(588, 95)
        Me.RibbonControlText.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save As"
        Me.btnSave.Glyph = Global.TelvoVio._0.My.Resources.Resources.save
        Me.btnSave.Id = 3
        Me.btnSave.Name = "btnSave"
        '
        'btnCut
        '
        Me.btnCut.Caption = "Cut"
        Me.btnCut.Glyph = Global.TelvoVio._0.My.Resources.Resources.cut
        Me.btnCut.Id = 4
        Me.btnCut.Name = "btnCut"
        '
        'btnCopy
        '
        Me.btnCopy.Caption = "Copy"
        Me.btnCopy.Glyph = Global.TelvoVio._0.My.Resources.Resources.copy
        Me.btnCopy.Id = 5
        Me.btnCopy.Name = "btnCopy"
        '
        'lbDigit
        '
        Me.lbDigit.Caption = "Digits: 0"
        Me.lbDigit.Id = 16
        Me.lbDigit.Name = "lbDigit"
        Me.lbDigit.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'btnFont
        '
        Me.btnFont.Caption = "Format Font"
        Me.btnFont.Glyph = Global.TelvoVio._0.My.Resources.Resources.font
        Me.btnFont.Id = 21
        Me.btnFont.Name = "btnFont"
        '
        'btnBack
        '
        Me.btnBack.Caption = "Background Color"
        Me.btnBack.Edit = Me.RepositoryItemColorEdit1
        Me.btnBack.EditValue = "White"
        Me.btnBack.Glyph = Global.TelvoVio._0.My.Resources.Resources.color
        Me.btnBack.Id = 25
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Width = 100
        '
        'RepositoryItemColorEdit1
        '
        Me.RepositoryItemColorEdit1.AutoHeight = False
        Me.RepositoryItemColorEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemColorEdit1.Name = "RepositoryItemColorEdit1"
        '
        'btnText
        '
        Me.btnText.Caption = "Text Color"
        Me.btnText.Edit = Me.RepositoryItemColorEdit2
        Me.btnText.EditValue = "Black"
        Me.btnText.Glyph = Global.TelvoVio._0.My.Resources.Resources.color_line
        Me.btnText.Id = 26
        Me.btnText.Name = "btnText"
        Me.btnText.Width = 100
        '
        'RepositoryItemColorEdit2
        '
        Me.RepositoryItemColorEdit2.AutoHeight = False
        Me.RepositoryItemColorEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemColorEdit2.Name = "RepositoryItemColorEdit2"
        '
        'ribpgTools
        '
        Me.ribpgTools.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribgrpSave, Me.ribgrpCutCopy, Me.ribpgColor, Me.ribgrpFont, Me.ribgrpDigits})
        Me.ribpgTools.Name = "ribpgTools"
        Me.ribpgTools.Text = "Text Tools"
        '
        'ribgrpSave
        '
        Me.ribgrpSave.ItemLinks.Add(Me.btnSave)
        Me.ribgrpSave.Name = "ribgrpSave"
        Me.ribgrpSave.Text = "Save"
        '
        'ribgrpCutCopy
        '
        Me.ribgrpCutCopy.ItemLinks.Add(Me.btnCut)
        Me.ribgrpCutCopy.ItemLinks.Add(Me.btnCopy)
        Me.ribgrpCutCopy.Name = "ribgrpCutCopy"
        Me.ribgrpCutCopy.Text = "Edit"
        '
        'ribpgColor
        '
        Me.ribpgColor.ItemLinks.Add(Me.btnText)
        Me.ribpgColor.ItemLinks.Add(Me.btnBack)
        Me.ribpgColor.Name = "ribpgColor"
        Me.ribpgColor.Text = "Color"
        '
        'ribgrpFont
        '
        Me.ribgrpFont.ItemLinks.Add(Me.btnFont)
        Me.ribgrpFont.Name = "ribgrpFont"
        Me.ribgrpFont.Text = "Format"
        '
        'ribgrpDigits
        '
        Me.ribgrpDigits.AllowTextClipping = False
        Me.ribgrpDigits.ItemLinks.Add(Me.lbDigit)
        Me.ribgrpDigits.Name = "ribgrpDigits"
        Me.ribgrpDigits.Text = "Number of Digits"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'frmFibonacci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 511)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFibonacci"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Fibonacci Number"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.grpFib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFib.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.txtFib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.RibbonControlText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mncontextCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mncontextCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnContextPast As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mncontextSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpFib As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnFib As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbSolution As System.Windows.Forms.Label
    Friend WithEvents lbFibResult As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RibbonControlText As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbDigit As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnFont As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribpgTools As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ribgrpSave As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpCutCopy As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribpgColor As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpFont As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribgrpDigits As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnBack As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemColorEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents btnText As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemColorEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents ErrorProvider As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
End Class
