<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalcIt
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalcIt))
    Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
    Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
    Me.lbScore = New System.Windows.Forms.Label()
    Me.btnQuit = New DevExpress.XtraEditors.SimpleButton()
    Me.btnHint = New DevExpress.XtraEditors.SimpleButton()
    Me.lbQuestion = New System.Windows.Forms.Label()
    Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
    Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.btnAnswer = New DevExpress.XtraEditors.SimpleButton()
    Me.txtResult = New DevExpress.XtraEditors.TextEdit()
    Me.tmTime = New System.Windows.Forms.Timer(Me.components)
    CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.ClientPanel.SuspendLayout()
    Me.TableLayoutPanel1.SuspendLayout()
    Me.TableLayoutPanel2.SuspendLayout()
    Me.TableLayoutPanel3.SuspendLayout()
    Me.TableLayoutPanel4.SuspendLayout()
    CType(Me.txtResult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'RibbonControl
    '
    Me.RibbonControl.ApplicationButtonText = Nothing
    Me.RibbonControl.ApplicationIcon = My.Resources.Resources.quiz_small
    Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
    Me.RibbonControl.MaxItemId = 1
    Me.RibbonControl.Name = "RibbonControl"
    Me.RibbonControl.Size = New System.Drawing.Size(676, 48)
    '
    'ClientPanel
    '
    Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.ClientPanel.Controls.Add(Me.TableLayoutPanel1)
    Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ClientPanel.Location = New System.Drawing.Point(0, 48)
    Me.ClientPanel.Name = "ClientPanel"
    Me.ClientPanel.Size = New System.Drawing.Size(676, 383)
    Me.ClientPanel.TabIndex = 2
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
    Me.TableLayoutPanel1.ColumnCount = 3
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 6)
    Me.TableLayoutPanel1.Controls.Add(Me.lbQuestion, 1, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 3)
    Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 8
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(676, 383)
    Me.TableLayoutPanel1.TabIndex = 1
    '
    'TableLayoutPanel2
    '
    Me.TableLayoutPanel2.ColumnCount = 3
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    Me.TableLayoutPanel2.Controls.Add(Me.lbScore, 0, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.btnQuit, 2, 0)
    Me.TableLayoutPanel2.Controls.Add(Me.btnHint, 1, 0)
    Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel2.Location = New System.Drawing.Point(23, 316)
    Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
    Me.TableLayoutPanel2.RowCount = 1
    Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel2.Size = New System.Drawing.Size(630, 44)
    Me.TableLayoutPanel2.TabIndex = 0
    '
    'lbScore
    '
    Me.lbScore.AutoSize = True
    Me.lbScore.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lbScore.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbScore.ForeColor = System.Drawing.Color.MidnightBlue
    Me.lbScore.Location = New System.Drawing.Point(3, 0)
    Me.lbScore.Name = "lbScore"
    Me.lbScore.Size = New System.Drawing.Size(424, 44)
    Me.lbScore.TabIndex = 1
    Me.lbScore.Text = "Score: 0 / 0"
    Me.lbScore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btnQuit
    '
    Me.btnQuit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnQuit.Appearance.ForeColor = System.Drawing.Color.Red
    Me.btnQuit.Appearance.Options.UseFont = True
    Me.btnQuit.Appearance.Options.UseForeColor = True
    Me.btnQuit.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnQuit.Location = New System.Drawing.Point(533, 3)
    Me.btnQuit.Name = "btnQuit"
    Me.btnQuit.Size = New System.Drawing.Size(94, 38)
    Me.btnQuit.TabIndex = 2
    Me.btnQuit.Text = "Quit Game"
    '
    'btnHint
    '
    Me.btnHint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnHint.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
    Me.btnHint.Appearance.Options.UseFont = True
    Me.btnHint.Appearance.Options.UseForeColor = True
    Me.btnHint.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnHint.Location = New System.Drawing.Point(433, 3)
    Me.btnHint.Name = "btnHint"
    Me.btnHint.Size = New System.Drawing.Size(94, 38)
    Me.btnHint.TabIndex = 3
    Me.btnHint.Text = "Hint"
    '
    'lbQuestion
    '
    Me.lbQuestion.AutoSize = True
    Me.lbQuestion.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lbQuestion.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbQuestion.Location = New System.Drawing.Point(23, 20)
    Me.lbQuestion.Name = "lbQuestion"
    Me.lbQuestion.Size = New System.Drawing.Size(630, 50)
    Me.lbQuestion.TabIndex = 1
    Me.lbQuestion.Text = "Question: X + Y = ?"
    Me.lbQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TableLayoutPanel3
    '
    Me.TableLayoutPanel3.ColumnCount = 3
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 0)
    Me.TableLayoutPanel3.Controls.Add(Me.btnAnswer, 2, 0)
    Me.TableLayoutPanel3.Controls.Add(Me.txtResult, 1, 0)
    Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel3.Location = New System.Drawing.Point(23, 93)
    Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
    Me.TableLayoutPanel3.RowCount = 2
    Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel3.Size = New System.Drawing.Size(630, 94)
    Me.TableLayoutPanel3.TabIndex = 2
    '
    'TableLayoutPanel4
    '
    Me.TableLayoutPanel4.ColumnCount = 1
    Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
    Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
    Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
    Me.TableLayoutPanel4.RowCount = 2
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
    Me.TableLayoutPanel4.Size = New System.Drawing.Size(144, 44)
    Me.TableLayoutPanel4.TabIndex = 2
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Label1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(3, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(138, 27)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Result:"
    '
    'btnAnswer
    '
    Me.btnAnswer.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAnswer.Appearance.ForeColor = System.Drawing.Color.Red
    Me.btnAnswer.Appearance.Options.UseFont = True
    Me.btnAnswer.Appearance.Options.UseForeColor = True
    Me.btnAnswer.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.btnAnswer.Location = New System.Drawing.Point(533, 13)
    Me.btnAnswer.Name = "btnAnswer"
    Me.btnAnswer.Size = New System.Drawing.Size(94, 34)
    Me.btnAnswer.TabIndex = 4
    Me.btnAnswer.Text = "Answer"
    '
    'txtResult
    '
    Me.txtResult.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.txtResult.Location = New System.Drawing.Point(153, 13)
    Me.txtResult.MenuManager = Me.RibbonControl
    Me.txtResult.Name = "txtResult"
    Me.txtResult.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtResult.Properties.Appearance.Options.UseFont = True
    Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.txtResult.Size = New System.Drawing.Size(374, 34)
    Me.txtResult.TabIndex = 5
    '
    'tmTime
    '
    Me.tmTime.Interval = 1000
    '
    'frmCalcIt
    '
    Me.AcceptButton = Me.btnAnswer
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(676, 431)
    Me.Controls.Add(Me.ClientPanel)
    Me.Controls.Add(Me.RibbonControl)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmCalcIt"
    Me.Ribbon = Me.RibbonControl
    Me.Text = "Calculate It Quickly"
    CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ClientPanel.ResumeLayout(False)
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.TableLayoutPanel1.PerformLayout()
    Me.TableLayoutPanel2.ResumeLayout(False)
    Me.TableLayoutPanel2.PerformLayout()
    Me.TableLayoutPanel3.ResumeLayout(False)
    Me.TableLayoutPanel4.ResumeLayout(False)
    Me.TableLayoutPanel4.PerformLayout()
    CType(Me.txtResult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
  Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
  Friend WithEvents tmTime As System.Windows.Forms.Timer
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents lbScore As System.Windows.Forms.Label
  Friend WithEvents lbQuestion As System.Windows.Forms.Label
  Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents btnAnswer As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnQuit As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnHint As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents txtResult As DevExpress.XtraEditors.TextEdit
End Class
