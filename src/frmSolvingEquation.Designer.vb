<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSolvingEquation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSolvingEquation))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.MainTab = New DevExpress.XtraTab.XtraTabControl()
        Me.tabBac2 = New DevExpress.XtraTab.XtraTabPage()
        Me.tbSolving2Equation = New System.Windows.Forms.TableLayoutPanel()
        Me.tb2Input = New System.Windows.Forms.TableLayoutPanel()
        Me.txtBac2c = New DevExpress.XtraEditors.TextEdit()
        Me.txtBac2b = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbLabel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbBac2b = New System.Windows.Forms.Label()
        Me.tbLabel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbBac2a = New System.Windows.Forms.Label()
        Me.txtBac2a = New DevExpress.XtraEditors.TextEdit()
        Me.lbBac2Nghiem = New System.Windows.Forms.Label()
        Me.tbBac2Btn = New System.Windows.Forms.TableLayoutPanel()
        Me.btnBac2Baigiai = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBac2Solve = New DevExpress.XtraEditors.SimpleButton()
        Me.tabBac3 = New DevExpress.XtraTab.XtraTabPage()
        Me.tbSolving3Equation = New System.Windows.Forms.TableLayoutPanel()
        Me.tb3Input = New System.Windows.Forms.TableLayoutPanel()
        Me.txtBac3a = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbBac3b = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbBac3a = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbBac3c = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbBac3d = New System.Windows.Forms.Label()
        Me.txtBac3b = New DevExpress.XtraEditors.TextEdit()
        Me.txtBac3c = New DevExpress.XtraEditors.TextEdit()
        Me.txtBac3d = New DevExpress.XtraEditors.TextEdit()
        Me.lbBac3Btn = New System.Windows.Forms.TableLayoutPanel()
        Me.btnBac3Solve = New DevExpress.XtraEditors.SimpleButton()
        Me.lbBac3Nghiem = New System.Windows.Forms.Label()
        Me.lbNumofRoot = New System.Windows.Forms.Label()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        Me.tabBac2.SuspendLayout()
        Me.tbSolving2Equation.SuspendLayout()
        Me.tb2Input.SuspendLayout()
        CType(Me.txtBac2c.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBac2b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tbLabel2.SuspendLayout()
        Me.tbLabel1.SuspendLayout()
        CType(Me.txtBac2a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbBac2Btn.SuspendLayout()
        Me.tabBac3.SuspendLayout()
        Me.tbSolving3Equation.SuspendLayout()
        Me.tb3Input.SuspendLayout()
        CType(Me.txtBac3a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.txtBac3b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBac3c.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBac3d.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lbBac3Btn.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = Global.TelvoVio._0.My.Resources.Resources.pt1
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Size = New System.Drawing.Size(743, 48)
        '
        'MainTab
        '
        Me.MainTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTab.Location = New System.Drawing.Point(0, 48)
        Me.MainTab.Name = "MainTab"
        Me.MainTab.SelectedTabPage = Me.tabBac2
        Me.MainTab.Size = New System.Drawing.Size(743, 492)
        Me.MainTab.TabIndex = 4
        Me.MainTab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabBac2, Me.tabBac3})
        '
        'tabBac2
        '
        Me.tabBac2.Controls.Add(Me.tbSolving2Equation)
        Me.tabBac2.Image = Global.TelvoVio._0.My.Resources.Resources.starWhite
        Me.tabBac2.Name = "tabBac2"
        Me.tabBac2.Size = New System.Drawing.Size(736, 445)
        Me.tabBac2.Text = "Quadratic Equation"
        '
        'tbSolving2Equation
        '
        Me.tbSolving2Equation.ColumnCount = 3
        Me.tbSolving2Equation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tbSolving2Equation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbSolving2Equation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tbSolving2Equation.Controls.Add(Me.tb2Input, 1, 1)
        Me.tbSolving2Equation.Controls.Add(Me.lbBac2Nghiem, 1, 3)
        Me.tbSolving2Equation.Controls.Add(Me.tbBac2Btn, 1, 5)
        Me.tbSolving2Equation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbSolving2Equation.Location = New System.Drawing.Point(0, 0)
        Me.tbSolving2Equation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbSolving2Equation.Name = "tbSolving2Equation"
        Me.tbSolving2Equation.RowCount = 7
        Me.tbSolving2Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbSolving2Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.tbSolving2Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.tbSolving2Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.tbSolving2Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbSolving2Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.tbSolving2Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbSolving2Equation.Size = New System.Drawing.Size(736, 445)
        Me.tbSolving2Equation.TabIndex = 2
        '
        'tb2Input
        '
        Me.tb2Input.ColumnCount = 6
        Me.tb2Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tb2Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.tb2Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tb2Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.tb2Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tb2Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.tb2Input.Controls.Add(Me.txtBac2c, 4, 0)
        Me.tb2Input.Controls.Add(Me.txtBac2b, 2, 0)
        Me.tb2Input.Controls.Add(Me.TableLayoutPanel1, 5, 0)
        Me.tb2Input.Controls.Add(Me.tbLabel2, 3, 0)
        Me.tb2Input.Controls.Add(Me.tbLabel1, 1, 0)
        Me.tb2Input.Controls.Add(Me.txtBac2a, 0, 0)
        Me.tb2Input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tb2Input.Location = New System.Drawing.Point(26, 29)
        Me.tb2Input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tb2Input.Name = "tb2Input"
        Me.tb2Input.RowCount = 1
        Me.tb2Input.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tb2Input.Size = New System.Drawing.Size(684, 54)
        Me.tb2Input.TabIndex = 0
        '
        'txtBac2c
        '
        Me.txtBac2c.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBac2c.Location = New System.Drawing.Point(432, 26)
        Me.txtBac2c.MenuManager = Me.RibbonControl
        Me.txtBac2c.Name = "txtBac2c"
        Me.txtBac2c.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBac2c.Properties.Appearance.Options.UseFont = True
        Me.txtBac2c.Size = New System.Drawing.Size(116, 25)
        Me.txtBac2c.TabIndex = 3
        '
        'txtBac2b
        '
        Me.txtBac2b.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBac2b.Location = New System.Drawing.Point(217, 26)
        Me.txtBac2b.MenuManager = Me.RibbonControl
        Me.txtBac2b.Name = "txtBac2b"
        Me.txtBac2b.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBac2b.Properties.Appearance.Options.UseFont = True
        Me.txtBac2b.Size = New System.Drawing.Size(116, 25)
        Me.txtBac2b.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(554, 4)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(127, 46)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(3, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 19)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "    =     0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLabel2
        '
        Me.tbLabel2.ColumnCount = 1
        Me.tbLabel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbLabel2.Controls.Add(Me.lbBac2b, 0, 0)
        Me.tbLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLabel2.Location = New System.Drawing.Point(339, 4)
        Me.tbLabel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbLabel2.Name = "tbLabel2"
        Me.tbLabel2.RowCount = 2
        Me.tbLabel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbLabel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.tbLabel2.Size = New System.Drawing.Size(87, 46)
        Me.tbLabel2.TabIndex = 6
        '
        'lbBac2b
        '
        Me.lbBac2b.AutoSize = True
        Me.lbBac2b.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBac2b.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac2b.Image = Global.TelvoVio._0.My.Resources.Resources.x_normal
        Me.lbBac2b.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbBac2b.Location = New System.Drawing.Point(3, 25)
        Me.lbBac2b.Name = "lbBac2b"
        Me.lbBac2b.Size = New System.Drawing.Size(81, 19)
        Me.lbBac2b.TabIndex = 5
        Me.lbBac2b.Text = "     + "
        Me.lbBac2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbLabel1
        '
        Me.tbLabel1.ColumnCount = 1
        Me.tbLabel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbLabel1.Controls.Add(Me.lbBac2a, 0, 0)
        Me.tbLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLabel1.Location = New System.Drawing.Point(124, 4)
        Me.tbLabel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbLabel1.Name = "tbLabel1"
        Me.tbLabel1.RowCount = 2
        Me.tbLabel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbLabel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.tbLabel1.Size = New System.Drawing.Size(87, 46)
        Me.tbLabel1.TabIndex = 5
        '
        'lbBac2a
        '
        Me.lbBac2a.AutoSize = True
        Me.lbBac2a.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBac2a.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac2a.Image = Global.TelvoVio._0.My.Resources.Resources.square
        Me.lbBac2a.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbBac2a.Location = New System.Drawing.Point(3, 25)
        Me.lbBac2a.Name = "lbBac2a"
        Me.lbBac2a.Size = New System.Drawing.Size(81, 19)
        Me.lbBac2a.TabIndex = 5
        Me.lbBac2a.Text = "     + "
        Me.lbBac2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBac2a
        '
        Me.txtBac2a.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBac2a.Location = New System.Drawing.Point(3, 26)
        Me.txtBac2a.MenuManager = Me.RibbonControl
        Me.txtBac2a.Name = "txtBac2a"
        Me.txtBac2a.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBac2a.Properties.Appearance.Options.UseFont = True
        Me.txtBac2a.Size = New System.Drawing.Size(115, 25)
        Me.txtBac2a.TabIndex = 1
        '
        'lbBac2Nghiem
        '
        Me.lbBac2Nghiem.AutoSize = True
        Me.lbBac2Nghiem.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbBac2Nghiem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac2Nghiem.Location = New System.Drawing.Point(26, 179)
        Me.lbBac2Nghiem.Name = "lbBac2Nghiem"
        Me.lbBac2Nghiem.Size = New System.Drawing.Size(684, 19)
        Me.lbBac2Nghiem.TabIndex = 9
        '
        'tbBac2Btn
        '
        Me.tbBac2Btn.ColumnCount = 3
        Me.tbBac2Btn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbBac2Btn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 187.0!))
        Me.tbBac2Btn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 187.0!))
        Me.tbBac2Btn.Controls.Add(Me.btnBac2Baigiai, 1, 0)
        Me.tbBac2Btn.Controls.Add(Me.btnBac2Solve, 2, 0)
        Me.tbBac2Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBac2Btn.Location = New System.Drawing.Point(26, 362)
        Me.tbBac2Btn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbBac2Btn.Name = "tbBac2Btn"
        Me.tbBac2Btn.RowCount = 1
        Me.tbBac2Btn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbBac2Btn.Size = New System.Drawing.Size(684, 54)
        Me.tbBac2Btn.TabIndex = 12
        '
        'btnBac2Baigiai
        '
        Me.btnBac2Baigiai.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBac2Baigiai.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnBac2Baigiai.Appearance.Options.UseFont = True
        Me.btnBac2Baigiai.Appearance.Options.UseForeColor = True
        Me.btnBac2Baigiai.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBac2Baigiai.Location = New System.Drawing.Point(313, 3)
        Me.btnBac2Baigiai.Name = "btnBac2Baigiai"
        Me.btnBac2Baigiai.Size = New System.Drawing.Size(181, 48)
        Me.btnBac2Baigiai.TabIndex = 5
        Me.btnBac2Baigiai.Text = "Detailed Solution"
        '
        'btnBac2Solve
        '
        Me.btnBac2Solve.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBac2Solve.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnBac2Solve.Appearance.Options.UseFont = True
        Me.btnBac2Solve.Appearance.Options.UseForeColor = True
        Me.btnBac2Solve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBac2Solve.Location = New System.Drawing.Point(500, 3)
        Me.btnBac2Solve.Name = "btnBac2Solve"
        Me.btnBac2Solve.Size = New System.Drawing.Size(181, 48)
        Me.btnBac2Solve.TabIndex = 4
        Me.btnBac2Solve.Text = "Solve this Equation"
        '
        'tabBac3
        '
        Me.tabBac3.Controls.Add(Me.tbSolving3Equation)
        Me.tabBac3.Image = Global.TelvoVio._0.My.Resources.Resources.starGreen
        Me.tabBac3.Name = "tabBac3"
        Me.tabBac3.Size = New System.Drawing.Size(736, 445)
        Me.tabBac3.Text = "Cubic Equation"
        '
        'tbSolving3Equation
        '
        Me.tbSolving3Equation.ColumnCount = 3
        Me.tbSolving3Equation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tbSolving3Equation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbSolving3Equation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tbSolving3Equation.Controls.Add(Me.tb3Input, 1, 1)
        Me.tbSolving3Equation.Controls.Add(Me.lbBac3Btn, 1, 5)
        Me.tbSolving3Equation.Controls.Add(Me.lbBac3Nghiem, 1, 3)
        Me.tbSolving3Equation.Controls.Add(Me.lbNumofRoot, 1, 2)
        Me.tbSolving3Equation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbSolving3Equation.Location = New System.Drawing.Point(0, 0)
        Me.tbSolving3Equation.Name = "tbSolving3Equation"
        Me.tbSolving3Equation.RowCount = 7
        Me.tbSolving3Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbSolving3Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.tbSolving3Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.tbSolving3Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.tbSolving3Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbSolving3Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.tbSolving3Equation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tbSolving3Equation.Size = New System.Drawing.Size(736, 445)
        Me.tbSolving3Equation.TabIndex = 1
        '
        'tb3Input
        '
        Me.tb3Input.ColumnCount = 8
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.00062!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.00063!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.00063!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.99812!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tb3Input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tb3Input.Controls.Add(Me.txtBac3a, 0, 0)
        Me.tb3Input.Controls.Add(Me.TableLayoutPanel5, 3, 0)
        Me.tb3Input.Controls.Add(Me.TableLayoutPanel6, 1, 0)
        Me.tb3Input.Controls.Add(Me.TableLayoutPanel4, 5, 0)
        Me.tb3Input.Controls.Add(Me.TableLayoutPanel3, 7, 0)
        Me.tb3Input.Controls.Add(Me.txtBac3b, 2, 0)
        Me.tb3Input.Controls.Add(Me.txtBac3c, 4, 0)
        Me.tb3Input.Controls.Add(Me.txtBac3d, 6, 0)
        Me.tb3Input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tb3Input.Location = New System.Drawing.Point(26, 29)
        Me.tb3Input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tb3Input.Name = "tb3Input"
        Me.tb3Input.RowCount = 1
        Me.tb3Input.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tb3Input.Size = New System.Drawing.Size(684, 54)
        Me.tb3Input.TabIndex = 1
        '
        'txtBac3a
        '
        Me.txtBac3a.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBac3a.Location = New System.Drawing.Point(3, 26)
        Me.txtBac3a.MenuManager = Me.RibbonControl
        Me.txtBac3a.Name = "txtBac3a"
        Me.txtBac3a.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBac3a.Properties.Appearance.Options.UseFont = True
        Me.txtBac3a.Size = New System.Drawing.Size(63, 25)
        Me.txtBac3a.TabIndex = 9
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.lbBac3b, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(234, 4)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(87, 46)
        Me.TableLayoutPanel5.TabIndex = 6
        '
        'lbBac3b
        '
        Me.lbBac3b.AutoSize = True
        Me.lbBac3b.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBac3b.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac3b.Image = Global.TelvoVio._0.My.Resources.Resources.square
        Me.lbBac3b.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbBac3b.Location = New System.Drawing.Point(3, 25)
        Me.lbBac3b.Name = "lbBac3b"
        Me.lbBac3b.Size = New System.Drawing.Size(81, 19)
        Me.lbBac3b.TabIndex = 6
        Me.lbBac3b.Text = "     + "
        Me.lbBac3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.lbBac3a, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(72, 4)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(87, 46)
        Me.TableLayoutPanel6.TabIndex = 5
        '
        'lbBac3a
        '
        Me.lbBac3a.AutoSize = True
        Me.lbBac3a.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBac3a.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac3a.Image = Global.TelvoVio._0.My.Resources.Resources.trip
        Me.lbBac3a.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbBac3a.Location = New System.Drawing.Point(3, 25)
        Me.lbBac3a.Name = "lbBac3a"
        Me.lbBac3a.Size = New System.Drawing.Size(81, 19)
        Me.lbBac3a.TabIndex = 5
        Me.lbBac3a.Text = "     + "
        Me.lbBac3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.lbBac3c, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(396, 4)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(87, 46)
        Me.TableLayoutPanel4.TabIndex = 7
        '
        'lbBac3c
        '
        Me.lbBac3c.AutoSize = True
        Me.lbBac3c.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBac3c.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac3c.Image = Global.TelvoVio._0.My.Resources.Resources.x_normal
        Me.lbBac3c.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbBac3c.Location = New System.Drawing.Point(3, 25)
        Me.lbBac3c.Name = "lbBac3c"
        Me.lbBac3c.Size = New System.Drawing.Size(81, 19)
        Me.lbBac3c.TabIndex = 6
        Me.lbBac3c.Text = "     + "
        Me.lbBac3c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lbBac3d, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(558, 4)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 2.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(123, 46)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'lbBac3d
        '
        Me.lbBac3d.AutoSize = True
        Me.lbBac3d.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBac3d.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac3d.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbBac3d.Location = New System.Drawing.Point(3, 25)
        Me.lbBac3d.Name = "lbBac3d"
        Me.lbBac3d.Size = New System.Drawing.Size(117, 19)
        Me.lbBac3d.TabIndex = 5
        Me.lbBac3d.Text = "    =     0"
        Me.lbBac3d.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBac3b
        '
        Me.txtBac3b.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBac3b.Location = New System.Drawing.Point(165, 26)
        Me.txtBac3b.Name = "txtBac3b"
        Me.txtBac3b.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBac3b.Properties.Appearance.Options.UseFont = True
        Me.txtBac3b.Size = New System.Drawing.Size(63, 25)
        Me.txtBac3b.TabIndex = 9
        '
        'txtBac3c
        '
        Me.txtBac3c.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBac3c.Location = New System.Drawing.Point(327, 26)
        Me.txtBac3c.Name = "txtBac3c"
        Me.txtBac3c.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBac3c.Properties.Appearance.Options.UseFont = True
        Me.txtBac3c.Size = New System.Drawing.Size(63, 25)
        Me.txtBac3c.TabIndex = 9
        '
        'txtBac3d
        '
        Me.txtBac3d.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtBac3d.Location = New System.Drawing.Point(489, 26)
        Me.txtBac3d.Name = "txtBac3d"
        Me.txtBac3d.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBac3d.Properties.Appearance.Options.UseFont = True
        Me.txtBac3d.Size = New System.Drawing.Size(63, 25)
        Me.txtBac3d.TabIndex = 9
        '
        'lbBac3Btn
        '
        Me.lbBac3Btn.ColumnCount = 2
        Me.lbBac3Btn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.lbBac3Btn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 187.0!))
        Me.lbBac3Btn.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.lbBac3Btn.Controls.Add(Me.btnBac3Solve, 1, 0)
        Me.lbBac3Btn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbBac3Btn.Location = New System.Drawing.Point(26, 362)
        Me.lbBac3Btn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbBac3Btn.Name = "lbBac3Btn"
        Me.lbBac3Btn.RowCount = 1
        Me.lbBac3Btn.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.lbBac3Btn.Size = New System.Drawing.Size(684, 54)
        Me.lbBac3Btn.TabIndex = 13
        '
        'btnBac3Solve
        '
        Me.btnBac3Solve.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBac3Solve.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnBac3Solve.Appearance.Options.UseFont = True
        Me.btnBac3Solve.Appearance.Options.UseForeColor = True
        Me.btnBac3Solve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBac3Solve.Location = New System.Drawing.Point(500, 3)
        Me.btnBac3Solve.Name = "btnBac3Solve"
        Me.btnBac3Solve.Size = New System.Drawing.Size(181, 48)
        Me.btnBac3Solve.TabIndex = 0
        Me.btnBac3Solve.Text = "Solve this Equation"
        '
        'lbBac3Nghiem
        '
        Me.lbBac3Nghiem.AutoSize = True
        Me.lbBac3Nghiem.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbBac3Nghiem.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBac3Nghiem.Location = New System.Drawing.Point(26, 179)
        Me.lbBac3Nghiem.Name = "lbBac3Nghiem"
        Me.lbBac3Nghiem.Size = New System.Drawing.Size(684, 19)
        Me.lbBac3Nghiem.TabIndex = 14
        '
        'lbNumofRoot
        '
        Me.lbNumofRoot.AutoSize = True
        Me.lbNumofRoot.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbNumofRoot.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumofRoot.Location = New System.Drawing.Point(26, 160)
        Me.lbNumofRoot.Name = "lbNumofRoot"
        Me.lbNumofRoot.Size = New System.Drawing.Size(684, 19)
        Me.lbNumofRoot.TabIndex = 15
        '
        'frmSolvingEquation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(743, 540)
        Me.Controls.Add(Me.MainTab)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSolvingEquation"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Solving Equation"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        Me.tabBac2.ResumeLayout(False)
        Me.tbSolving2Equation.ResumeLayout(False)
        Me.tbSolving2Equation.PerformLayout()
        Me.tb2Input.ResumeLayout(False)
        CType(Me.txtBac2c.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBac2b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tbLabel2.ResumeLayout(False)
        Me.tbLabel2.PerformLayout()
        Me.tbLabel1.ResumeLayout(False)
        Me.tbLabel1.PerformLayout()
        CType(Me.txtBac2a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbBac2Btn.ResumeLayout(False)
        Me.tabBac3.ResumeLayout(False)
        Me.tbSolving3Equation.ResumeLayout(False)
        Me.tbSolving3Equation.PerformLayout()
        Me.tb3Input.ResumeLayout(False)
        CType(Me.txtBac3a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.txtBac3b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBac3c.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBac3d.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lbBac3Btn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents MainTab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabBac2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabBac3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbSolving2Equation As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tb2Input As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbLabel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbBac2b As System.Windows.Forms.Label
    Friend WithEvents tbLabel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbBac2a As System.Windows.Forms.Label
    Friend WithEvents lbBac2Nghiem As System.Windows.Forms.Label
    Friend WithEvents tbBac2Btn As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtBac2a As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBac2b As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBac2Baigiai As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBac2Solve As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbSolving3Equation As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tb3Input As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbBac3b As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbBac3a As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbBac3c As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbBac3d As System.Windows.Forms.Label
    Friend WithEvents lbBac3Btn As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbBac3Nghiem As System.Windows.Forms.Label
    Friend WithEvents lbNumofRoot As System.Windows.Forms.Label
    Friend WithEvents txtBac2c As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBac3a As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBac3b As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBac3c As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBac3d As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBac3Solve As DevExpress.XtraEditors.SimpleButton
End Class
