<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRandom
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
        Me.lbFrom = New System.Windows.Forms.Label()
        Me.txtFrom = New DevExpress.XtraEditors.TextEdit()
        Me.lbTo = New System.Windows.Forms.Label()
        Me.txtTo = New DevExpress.XtraEditors.TextEdit()
        Me.btnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.lbResult = New System.Windows.Forms.Label()
        Me.tbRandom = New System.Windows.Forms.TableLayoutPanel()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbRandom.SuspendLayout()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.random_small
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 1
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Size = New System.Drawing.Size(690, 48)
        '
        'lbFrom
        '
        Me.lbFrom.AutoSize = True
        Me.lbFrom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbFrom.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFrom.Name = "lbFrom"
        Me.lbFrom.TabIndex = 0
        Me.lbFrom.Text = "From:"
        '
        'txtFrom
        '
        Me.txtFrom.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtFrom.EditValue = ""
        Me.txtFrom.MenuManager = Me.RibbonControl
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrom.Properties.Appearance.Options.UseFont = True
        Me.txtFrom.TabIndex = 1
        '
        'lbTo
        '
        Me.lbTo.AutoSize = True
        Me.lbTo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbTo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTo.Name = "lbTo"
        Me.lbTo.TabIndex = 2
        Me.lbTo.Text = "To:"
        '
        'txtTo
        '
        Me.txtTo.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtTo.EditValue = ""
        Me.txtTo.MenuManager = Me.RibbonControl
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTo.Properties.Appearance.Options.UseFont = True
        Me.txtTo.TabIndex = 3
        '
        'btnGenerate
        '
        Me.btnGenerate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerate.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnGenerate.Appearance.Options.UseFont = True
        Me.btnGenerate.Appearance.Options.UseForeColor = True
        Me.btnGenerate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.TabIndex = 4
        Me.btnGenerate.Text = "Generate"
        '
        'lbResult
        '
        Me.lbResult.AutoSize = True
        Me.lbResult.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbResult.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbResult.Name = "lbResult"
        Me.lbResult.TabIndex = 5
        Me.lbResult.Text = ""
        '
        'tbRandom
        '
        Me.tbRandom.ColumnCount = 5
        Me.tbRandom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbRandom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tbRandom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbRandom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tbRandom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbRandom.Controls.Add(Me.lbFrom, 1, 1)
        Me.tbRandom.Controls.Add(Me.txtFrom, 2, 1)
        Me.tbRandom.Controls.Add(Me.lbTo, 1, 2)
        Me.tbRandom.Controls.Add(Me.txtTo, 2, 2)
        Me.tbRandom.Controls.Add(Me.btnGenerate, 3, 3)
        Me.tbRandom.Controls.Add(Me.lbResult, 1, 4)
        Me.tbRandom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbRandom.Name = "tbRandom"
        Me.tbRandom.RowCount = 6
        Me.tbRandom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbRandom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbRandom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbRandom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tbRandom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tbRandom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbRandom.TabIndex = 0
        Me.tbRandom.SetColumnSpan(Me.lbResult, 3)
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.tbRandom)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.TabIndex = 2
        '
        'frmRandom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 518)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmRandom"
        Me.Ribbon = Me.RibbonControl
        Me.Text = "Random Number Generator"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbRandom.ResumeLayout(False)
        Me.tbRandom.PerformLayout()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents lbFrom As System.Windows.Forms.Label
    Friend WithEvents txtFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbTo As System.Windows.Forms.Label
    Friend WithEvents txtTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnGenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbResult As System.Windows.Forms.Label
    Friend WithEvents tbRandom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
End Class
