<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBase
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
        Me.lbNumber = New System.Windows.Forms.Label()
        Me.txtNumber = New DevExpress.XtraEditors.TextEdit()
        Me.lbFrom = New System.Windows.Forms.Label()
        Me.cboBase = New System.Windows.Forms.ComboBox()
        Me.btnConvert = New DevExpress.XtraEditors.SimpleButton()
        Me.lbBase2 = New System.Windows.Forms.Label()
        Me.txtBase2 = New DevExpress.XtraEditors.TextEdit()
        Me.lbBase8 = New System.Windows.Forms.Label()
        Me.txtBase8 = New DevExpress.XtraEditors.TextEdit()
        Me.lbBase10 = New System.Windows.Forms.Label()
        Me.txtBase10 = New DevExpress.XtraEditors.TextEdit()
        Me.lbBase16 = New System.Windows.Forms.Label()
        Me.txtBase16 = New DevExpress.XtraEditors.TextEdit()
        Me.tbBase = New System.Windows.Forms.TableLayoutPanel()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBase2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBase8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBase10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBase16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbBase.SuspendLayout()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.base
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Size = New System.Drawing.Size(690, 48)
        '
        'lbNumber
        '
        Me.lbNumber.AutoSize = True
        Me.lbNumber.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbNumber.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumber.Name = "lbNumber"
        Me.lbNumber.TabIndex = 0
        Me.lbNumber.Text = "Number:"
        '
        'txtNumber
        '
        Me.txtNumber.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtNumber.EditValue = ""
        Me.txtNumber.MenuManager = Me.RibbonControl
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumber.Properties.Appearance.Options.UseFont = True
        Me.txtNumber.TabIndex = 1
        '
        'lbFrom
        '
        Me.lbFrom.AutoSize = True
        Me.lbFrom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbFrom.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFrom.Name = "lbFrom"
        Me.lbFrom.TabIndex = 2
        Me.lbFrom.Text = "In base:"
        '
        'cboBase
        '
        Me.cboBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBase.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBase.Items.AddRange(New Object() {"2", "8", "10", "16"})
        Me.cboBase.Name = "cboBase"
        Me.cboBase.TabIndex = 3
        '
        'btnConvert
        '
        Me.btnConvert.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvert.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnConvert.Appearance.Options.UseFont = True
        Me.btnConvert.Appearance.Options.UseForeColor = True
        Me.btnConvert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.TabIndex = 4
        Me.btnConvert.Text = "Convert"
        '
        'lbBase2
        '
        Me.lbBase2.AutoSize = True
        Me.lbBase2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBase2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBase2.Name = "lbBase2"
        Me.lbBase2.TabIndex = 5
        Me.lbBase2.Text = "Base 2:"
        '
        'txtBase2
        '
        Me.txtBase2.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtBase2.MenuManager = Me.RibbonControl
        Me.txtBase2.Name = "txtBase2"
        Me.txtBase2.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBase2.Properties.Appearance.Options.UseFont = True
        Me.txtBase2.Properties.ReadOnly = True
        Me.txtBase2.TabIndex = 6
        '
        'lbBase8
        '
        Me.lbBase8.AutoSize = True
        Me.lbBase8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBase8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBase8.Name = "lbBase8"
        Me.lbBase8.TabIndex = 7
        Me.lbBase8.Text = "Base 8:"
        '
        'txtBase8
        '
        Me.txtBase8.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtBase8.MenuManager = Me.RibbonControl
        Me.txtBase8.Name = "txtBase8"
        Me.txtBase8.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBase8.Properties.Appearance.Options.UseFont = True
        Me.txtBase8.Properties.ReadOnly = True
        Me.txtBase8.TabIndex = 8
        '
        'lbBase10
        '
        Me.lbBase10.AutoSize = True
        Me.lbBase10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBase10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBase10.Name = "lbBase10"
        Me.lbBase10.TabIndex = 9
        Me.lbBase10.Text = "Base 10:"
        '
        'txtBase10
        '
        Me.txtBase10.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtBase10.MenuManager = Me.RibbonControl
        Me.txtBase10.Name = "txtBase10"
        Me.txtBase10.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBase10.Properties.Appearance.Options.UseFont = True
        Me.txtBase10.Properties.ReadOnly = True
        Me.txtBase10.TabIndex = 10
        '
        'lbBase16
        '
        Me.lbBase16.AutoSize = True
        Me.lbBase16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbBase16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBase16.Name = "lbBase16"
        Me.lbBase16.TabIndex = 11
        Me.lbBase16.Text = "Base 16:"
        '
        'txtBase16
        '
        Me.txtBase16.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtBase16.MenuManager = Me.RibbonControl
        Me.txtBase16.Name = "txtBase16"
        Me.txtBase16.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBase16.Properties.Appearance.Options.UseFont = True
        Me.txtBase16.Properties.ReadOnly = True
        Me.txtBase16.TabIndex = 12
        '
        'tbBase
        '
        Me.tbBase.ColumnCount = 5
        Me.tbBase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbBase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tbBase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbBase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tbBase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbBase.Controls.Add(Me.lbNumber, 1, 1)
        Me.tbBase.Controls.Add(Me.txtNumber, 2, 1)
        Me.tbBase.Controls.Add(Me.lbFrom, 1, 2)
        Me.tbBase.Controls.Add(Me.cboBase, 2, 2)
        Me.tbBase.Controls.Add(Me.btnConvert, 3, 2)
        Me.tbBase.Controls.Add(Me.lbBase2, 1, 4)
        Me.tbBase.Controls.Add(Me.txtBase2, 2, 4)
        Me.tbBase.Controls.Add(Me.lbBase8, 1, 5)
        Me.tbBase.Controls.Add(Me.txtBase8, 2, 5)
        Me.tbBase.Controls.Add(Me.lbBase10, 1, 6)
        Me.tbBase.Controls.Add(Me.txtBase10, 2, 6)
        Me.tbBase.Controls.Add(Me.lbBase16, 1, 7)
        Me.tbBase.Controls.Add(Me.txtBase16, 2, 7)
        Me.tbBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBase.Name = "tbBase"
        Me.tbBase.RowCount = 9
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbBase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbBase.TabIndex = 0
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.tbBase)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.TabIndex = 2
        '
        'frmBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 518)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmBase"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Base Number System"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBase2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBase8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBase10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBase16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbBase.ResumeLayout(False)
        Me.tbBase.PerformLayout()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents lbNumber As System.Windows.Forms.Label
    Friend WithEvents txtNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbFrom As System.Windows.Forms.Label
    Friend WithEvents cboBase As System.Windows.Forms.ComboBox
    Friend WithEvents btnConvert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbBase2 As System.Windows.Forms.Label
    Friend WithEvents txtBase2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbBase8 As System.Windows.Forms.Label
    Friend WithEvents txtBase8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbBase10 As System.Windows.Forms.Label
    Friend WithEvents txtBase10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbBase16 As System.Windows.Forms.Label
    Friend WithEvents txtBase16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbBase As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
End Class
