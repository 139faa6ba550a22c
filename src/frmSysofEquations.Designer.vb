<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSysofEquations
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.MainTab = New DevExpress.XtraTab.XtraTabControl()
        Me.tabTwo = New DevExpress.XtraTab.XtraTabPage()
        Me.lb2a = New System.Windows.Forms.Label()
        Me.lb2b = New System.Windows.Forms.Label()
        Me.lb2c = New System.Windows.Forms.Label()
        Me.txt2a1 = New DevExpress.XtraEditors.TextEdit()
        Me.txt2b1 = New DevExpress.XtraEditors.TextEdit()
        Me.txt2c1 = New DevExpress.XtraEditors.TextEdit()
        Me.txt2a2 = New DevExpress.XtraEditors.TextEdit()
        Me.txt2b2 = New DevExpress.XtraEditors.TextEdit()
        Me.txt2c2 = New DevExpress.XtraEditors.TextEdit()
        Me.btnSolve2 = New DevExpress.XtraEditors.SimpleButton()
        Me.lbResult2 = New System.Windows.Forms.Label()
        Me.tbTwo = New System.Windows.Forms.TableLayoutPanel()
        Me.tabThree = New DevExpress.XtraTab.XtraTabPage()
        Me.lb3a = New System.Windows.Forms.Label()
        Me.lb3b = New System.Windows.Forms.Label()
        Me.lb3c = New System.Windows.Forms.Label()
        Me.lb3d = New System.Windows.Forms.Label()
        Me.txt3a1 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3b1 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3c1 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3d1 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3a2 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3b2 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3c2 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3d2 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3a3 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3b3 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3c3 = New DevExpress.XtraEditors.TextEdit()
        Me.txt3d3 = New DevExpress.XtraEditors.TextEdit()
        Me.btnSolve3 = New DevExpress.XtraEditors.SimpleButton()
        Me.lbResult3 = New System.Windows.Forms.Label()
        Me.tbThree = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainTab.SuspendLayout()
        Me.tabTwo.SuspendLayout()
        CType(Me.txt2a1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2b1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2c1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2a2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2b2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2c2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbTwo.SuspendLayout()
        Me.tabThree.SuspendLayout()
        CType(Me.txt3a1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3b1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3c1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3d1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3a2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3b2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3c2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3d2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3a3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3b3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3c3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3d3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbThree.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.hept
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Size = New System.Drawing.Size(743, 48)
        '
        'MainTab
        '
        Me.MainTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTab.Name = "MainTab"
        Me.MainTab.SelectedTabPage = Me.tabTwo
        Me.MainTab.TabIndex = 4
        Me.MainTab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabTwo, Me.tabThree})
        '
        'tabTwo
        '
        Me.tabTwo.Controls.Add(Me.tbTwo)
        Me.tabTwo.Image = My.Resources.Resources.starWhite
        Me.tabTwo.Name = "tabTwo"
        Me.tabTwo.Text = "Two Unknowns"
        '
        'lb2a
        '
        Me.lb2a.AutoSize = True
        Me.lb2a.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb2a.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.Name = "lb2a"
        Me.lb2a.TabIndex = 0
        Me.lb2a.Text = "a (x)"
        '
        'lb2b
        '
        Me.lb2b.AutoSize = True
        Me.lb2b.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb2b.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2b.Name = "lb2b"
        Me.lb2b.TabIndex = 1
        Me.lb2b.Text = "b (y)"
        '
        'lb2c
        '
        Me.lb2c.AutoSize = True
        Me.lb2c.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb2c.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2c.Name = "lb2c"
        Me.lb2c.TabIndex = 2
        Me.lb2c.Text = "c"
        '
        'txt2a1
        '
        Me.txt2a1.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt2a1.MenuManager = Me.RibbonControl
        Me.txt2a1.Name = "txt2a1"
        Me.txt2a1.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2a1.Properties.Appearance.Options.UseFont = True
        Me.txt2a1.TabIndex = 3
        '
        'txt2b1
        '
        Me.txt2b1.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt2b1.MenuManager = Me.RibbonControl
        Me.txt2b1.Name = "txt2b1"
        Me.txt2b1.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2b1.Properties.Appearance.Options.UseFont = True
        Me.txt2b1.TabIndex = 4
        '
        'txt2c1
        '
        Me.txt2c1.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt2c1.MenuManager = Me.RibbonControl
        Me.txt2c1.Name = "txt2c1"
        Me.txt2c1.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2c1.Properties.Appearance.Options.UseFont = True
        Me.txt2c1.TabIndex = 5
        '
        'txt2a2
        '
        Me.txt2a2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt2a2.MenuManager = Me.RibbonControl
        Me.txt2a2.Name = "txt2a2"
        Me.txt2a2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2a2.Properties.Appearance.Options.UseFont = True
        Me.txt2a2.TabIndex = 6
        '
        'txt2b2
        '
        Me.txt2b2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt2b2.MenuManager = Me.RibbonControl
        Me.txt2b2.Name = "txt2b2"
        Me.txt2b2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2b2.Properties.Appearance.Options.UseFont = True
        Me.txt2b2.TabIndex = 7
        '
        'txt2c2
        '
        Me.txt2c2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt2c2.MenuManager = Me.RibbonControl
        Me.txt2c2.Name = "txt2c2"
        Me.txt2c2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2c2.Properties.Appearance.Options.UseFont = True
        Me.txt2c2.TabIndex = 8
        '
        'btnSolve2
        '
        Me.btnSolve2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSolve2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnSolve2.Appearance.Options.UseFont = True
        Me.btnSolve2.Appearance.Options.UseForeColor = True
        Me.btnSolve2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSolve2.Name = "btnSolve2"
        Me.btnSolve2.TabIndex = 9
        Me.btnSolve2.Text = "Solve this System"
        '
        'lbResult2
        '
        Me.lbResult2.AutoSize = True
        Me.lbResult2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbResult2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResult2.Name = "lbResult2"
        Me.lbResult2.TabIndex = 10
        Me.lbResult2.Text = ""
        '
        'tbTwo
        '
        Me.tbTwo.ColumnCount = 5
        Me.tbTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tbTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tbTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tbTwo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbTwo.Controls.Add(Me.lb2a, 1, 1)
        Me.tbTwo.Controls.Add(Me.lb2b, 2, 1)
        Me.tbTwo.Controls.Add(Me.lb2c, 3, 1)
        Me.tbTwo.Controls.Add(Me.txt2a1, 1, 2)
        Me.tbTwo.Controls.Add(Me.txt2b1, 2, 2)
        Me.tbTwo.Controls.Add(Me.txt2c1, 3, 2)
        Me.tbTwo.Controls.Add(Me.txt2a2, 1, 3)
        Me.tbTwo.Controls.Add(Me.txt2b2, 2, 3)
        Me.tbTwo.Controls.Add(Me.txt2c2, 3, 3)
        Me.tbTwo.Controls.Add(Me.btnSolve2, 3, 4)
        Me.tbTwo.Controls.Add(Me.lbResult2, 1, 5)
        Me.tbTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbTwo.Name = "tbTwo"
        Me.tbTwo.RowCount = 7
        Me.tbTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tbTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tbTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbTwo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbTwo.TabIndex = 0
        Me.tbTwo.SetColumnSpan(Me.lbResult2, 3)
        '
        'tabThree
        '
        Me.tabThree.Controls.Add(Me.tbThree)
        Me.tabThree.Image = My.Resources.Resources.starGreen
        Me.tabThree.Name = "tabThree"
        Me.tabThree.Text = "Three Unknowns"
        '
        'lb3a
        '
        Me.lb3a.AutoSize = True
        Me.lb3a.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb3a.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.Name = "lb3a"
        Me.lb3a.TabIndex = 0
        Me.lb3a.Text = "a (x)"
        '
        'lb3b
        '
        Me.lb3b.AutoSize = True
        Me.lb3b.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb3b.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3b.Name = "lb3b"
        Me.lb3b.TabIndex = 1
        Me.lb3b.Text = "b (y)"
        '
        'lb3c
        '
        Me.lb3c.AutoSize = True
        Me.lb3c.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb3c.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3c.Name = "lb3c"
        Me.lb3c.TabIndex = 2
        Me.lb3c.Text = "c (z)"
        '
        'lb3d
        '
        Me.lb3d.AutoSize = True
        Me.lb3d.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lb3d.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3d.Name = "lb3d"
        Me.lb3d.TabIndex = 3
        Me.lb3d.Text = "d"
        '
        'txt3a1
        '
        Me.txt3a1.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3a1.MenuManager = Me.RibbonControl
        Me.txt3a1.Name = "txt3a1"
        Me.txt3a1.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3a1.Properties.Appearance.Options.UseFont = True
        Me.txt3a1.TabIndex = 4
        '
        'txt3b1
        '
        Me.txt3b1.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3b1.MenuManager = Me.RibbonControl
        Me.txt3b1.Name = "txt3b1"
        Me.txt3b1.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3b1.Properties.Appearance.Options.UseFont = True
        Me.txt3b1.TabIndex = 5
        '
        'txt3c1
        '
        Me.txt3c1.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3c1.MenuManager = Me.RibbonControl
        Me.txt3c1.Name = "txt3c1"
        Me.txt3c1.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3c1.Properties.Appearance.Options.UseFont = True
        Me.txt3c1.TabIndex = 6
        '
        'txt3d1
        '
        Me.txt3d1.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3d1.MenuManager = Me.RibbonControl
        Me.txt3d1.Name = "txt3d1"
        Me.txt3d1.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3d1.Properties.Appearance.Options.UseFont = True
        Me.txt3d1.TabIndex = 7
        '
        'txt3a2
        '
        Me.txt3a2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3a2.MenuManager = Me.RibbonControl
        Me.txt3a2.Name = "txt3a2"
        Me.txt3a2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3a2.Properties.Appearance.Options.UseFont = True
        Me.txt3a2.TabIndex = 8
        '
        'txt3b2
        '
        Me.txt3b2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3b2.MenuManager = Me.RibbonControl
        Me.txt3b2.Name = "txt3b2"
        Me.txt3b2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3b2.Properties.Appearance.Options.UseFont = True
        Me.txt3b2.TabIndex = 9
        '
        'txt3c2
        '
        Me.txt3c2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3c2.MenuManager = Me.RibbonControl
        Me.txt3c2.Name = "txt3c2"
        Me.txt3c2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3c2.Properties.Appearance.Options.UseFont = True
        Me.txt3c2.TabIndex = 10
        '
        'txt3d2
        '
        Me.txt3d2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3d2.MenuManager = Me.RibbonControl
        Me.txt3d2.Name = "txt3d2"
        Me.txt3d2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3d2.Properties.Appearance.Options.UseFont = True
        Me.txt3d2.TabIndex = 11
        '
        'txt3a3
        '
        Me.txt3a3.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3a3.MenuManager = Me.RibbonControl
        Me.txt3a3.Name = "txt3a3"
        Me.txt3a3.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3a3.Properties.Appearance.Options.UseFont = True
        Me.txt3a3.TabIndex = 12
        '
        'txt3b3
        '
        Me.txt3b3.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3b3.MenuManager = Me.RibbonControl
        Me.txt3b3.Name = "txt3b3"
        Me.txt3b3.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3b3.Properties.Appearance.Options.UseFont = True
        Me.txt3b3.TabIndex = 13
        '
        'txt3c3
        '
        Me.txt3c3.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3c3.MenuManager = Me.RibbonControl
        Me.txt3c3.Name = "txt3c3"
        Me.txt3c3.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3c3.Properties.Appearance.Options.UseFont = True
        Me.txt3c3.TabIndex = 14
        '
        'txt3d3
        '
        Me.txt3d3.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt3d3.MenuManager = Me.RibbonControl
        Me.txt3d3.Name = "txt3d3"
        Me.txt3d3.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3d3.Properties.Appearance.Options.UseFont = True
        Me.txt3d3.TabIndex = 15
        '
        'btnSolve3
        '
        Me.btnSolve3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSolve3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnSolve3.Appearance.Options.UseFont = True
        Me.btnSolve3.Appearance.Options.UseForeColor = True
        Me.btnSolve3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSolve3.Name = "btnSolve3"
        Me.btnSolve3.TabIndex = 16
        Me.btnSolve3.Text = "Solve this System"
        '
        'lbResult3
        '
        Me.lbResult3.AutoSize = True
        Me.lbResult3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbResult3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResult3.Name = "lbResult3"
        Me.lbResult3.TabIndex = 17
        Me.lbResult3.Text = ""
        '
        'tbThree
        '
        Me.tbThree.ColumnCount = 6
        Me.tbThree.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbThree.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.00000!))
        Me.tbThree.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.00000!))
        Me.tbThree.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.00000!))
        Me.tbThree.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.00000!))
        Me.tbThree.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbThree.Controls.Add(Me.lb3a, 1, 1)
        Me.tbThree.Controls.Add(Me.lb3b, 2, 1)
        Me.tbThree.Controls.Add(Me.lb3c, 3, 1)
        Me.tbThree.Controls.Add(Me.lb3d, 4, 1)
        Me.tbThree.Controls.Add(Me.txt3a1, 1, 2)
        Me.tbThree.Controls.Add(Me.txt3b1, 2, 2)
        Me.tbThree.Controls.Add(Me.txt3c1, 3, 2)
        Me.tbThree.Controls.Add(Me.txt3d1, 4, 2)
        Me.tbThree.Controls.Add(Me.txt3a2, 1, 3)
        Me.tbThree.Controls.Add(Me.txt3b2, 2, 3)
        Me.tbThree.Controls.Add(Me.txt3c2, 3, 3)
        Me.tbThree.Controls.Add(Me.txt3d2, 4, 3)
        Me.tbThree.Controls.Add(Me.txt3a3, 1, 4)
        Me.tbThree.Controls.Add(Me.txt3b3, 2, 4)
        Me.tbThree.Controls.Add(Me.txt3c3, 3, 4)
        Me.tbThree.Controls.Add(Me.txt3d3, 4, 4)
        Me.tbThree.Controls.Add(Me.btnSolve3, 4, 5)
        Me.tbThree.Controls.Add(Me.lbResult3, 1, 6)
        Me.tbThree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbThree.Name = "tbThree"
        Me.tbThree.RowCount = 8
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbThree.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbThree.TabIndex = 0
        Me.tbThree.SetColumnSpan(Me.lbResult3, 4)
        '
        'frmSysofEquations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(743, 540)
        Me.Controls.Add(Me.MainTab)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmSysofEquations"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Solving System of Equations"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainTab.ResumeLayout(False)
        Me.tabTwo.ResumeLayout(False)
        CType(Me.txt2a1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2b1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2c1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2a2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2b2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2c2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbTwo.ResumeLayout(False)
        Me.tbTwo.PerformLayout()
        Me.tabThree.ResumeLayout(False)
        CType(Me.txt3a1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3b1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3c1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3d1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3a2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3b2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3c2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3d2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3a3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3b3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3c3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3d3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbThree.ResumeLayout(False)
        Me.tbThree.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents MainTab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabTwo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb2b As System.Windows.Forms.Label
    Friend WithEvents lb2c As System.Windows.Forms.Label
    Friend WithEvents txt2a1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt2b1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt2c1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt2a2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt2b2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt2c2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSolve2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbResult2 As System.Windows.Forms.Label
    Friend WithEvents tbTwo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tabThree As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb3b As System.Windows.Forms.Label
    Friend WithEvents lb3c As System.Windows.Forms.Label
    Friend WithEvents lb3d As System.Windows.Forms.Label
    Friend WithEvents txt3a1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3b1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3c1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3d1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3a2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3b2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3c2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3d2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3a3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3b3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3c3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt3d3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSolve3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbResult3 As System.Windows.Forms.Label
    Friend WithEvents tbThree As System.Windows.Forms.TableLayoutPanel
End Class
