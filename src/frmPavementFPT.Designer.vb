<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPavementFPT
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPavementFPT))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConversionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.cbxMetric = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblOutputs = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblOutputc = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rbtnr30 = New System.Windows.Forms.RadioButton()
        Me.rbtnr25 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtbxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbtnr20 = New System.Windows.Forms.RadioButton()
        Me.rbtnr18 = New System.Windows.Forms.RadioButton()
        Me.rbtnr16 = New System.Windows.Forms.RadioButton()
        Me.rbtnr14 = New System.Windows.Forms.RadioButton()
        Me.rbtnr12 = New System.Windows.Forms.RadioButton()
        Me.rbtnr10 = New System.Windows.Forms.RadioButton()
        Me.rbtnr08 = New System.Windows.Forms.RadioButton()
        Me.rbtnr06 = New System.Windows.Forms.RadioButton()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblOutputb = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtbxFP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtbxTitle = New System.Windows.Forms.TextBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ReferenceToolStripMenuItem, Me.ConversionsToolStripMenuItem, Me.CalculatorToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(459, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem1.Text = "Open"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem2.Text = "Close"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem3.Text = "Save"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem4.Text = "Print"
        '
        'ReferenceToolStripMenuItem
        '
        Me.ReferenceToolStripMenuItem.Name = "ReferenceToolStripMenuItem"
        Me.ReferenceToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.ReferenceToolStripMenuItem.Text = "References"
        '
        'ConversionsToolStripMenuItem
        '
        Me.ConversionsToolStripMenuItem.Name = "ConversionsToolStripMenuItem"
        Me.ConversionsToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.ConversionsToolStripMenuItem.Text = "Conversions"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'cbxMetric
        '
        Me.cbxMetric.AutoSize = True
        Me.cbxMetric.Location = New System.Drawing.Point(25, 66)
        Me.cbxMetric.Name = "cbxMetric"
        Me.cbxMetric.Size = New System.Drawing.Size(80, 17)
        Me.cbxMetric.TabIndex = 410
        Me.cbxMetric.Text = "Metric units"
        Me.cbxMetric.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(392, 478)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 409
        Me.Label6.Text = "in or mm"
        '
        'lblOutputs
        '
        Me.lblOutputs.BackColor = System.Drawing.SystemColors.Window
        Me.lblOutputs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOutputs.Location = New System.Drawing.Point(263, 471)
        Me.lblOutputs.Name = "lblOutputs"
        Me.lblOutputs.Size = New System.Drawing.Size(120, 20)
        Me.lblOutputs.TabIndex = 408
        Me.lblOutputs.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 478)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(203, 13)
        Me.Label9.TabIndex = 407
        Me.Label9.Text = "Fig. 18-4, subgrade frost penetration (s) = "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(392, 420)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 406
        Me.Label5.Text = "in or mm"
        '
        'lblOutputc
        '
        Me.lblOutputc.BackColor = System.Drawing.SystemColors.Window
        Me.lblOutputc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOutputc.Location = New System.Drawing.Point(263, 413)
        Me.lblOutputc.Name = "lblOutputc"
        Me.lblOutputc.Size = New System.Drawing.Size(120, 20)
        Me.lblOutputc.TabIndex = 405
        Me.lblOutputc.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 420)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(215, 13)
        Me.Label7.TabIndex = 404
        Me.Label7.Text = "Base thickness for no frost penetration (c) = "
        '
        'rbtnr30
        '
        Me.rbtnr30.AutoSize = True
        Me.rbtnr30.Location = New System.Drawing.Point(22, 239)
        Me.rbtnr30.Name = "rbtnr30"
        Me.rbtnr30.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr30.TabIndex = 403
        Me.rbtnr30.TabStop = True
        Me.rbtnr30.Text = "r = 3.0"
        Me.rbtnr30.UseVisualStyleBackColor = True
        '
        'rbtnr25
        '
        Me.rbtnr25.AutoSize = True
        Me.rbtnr25.Location = New System.Drawing.Point(302, 201)
        Me.rbtnr25.Name = "rbtnr25"
        Me.rbtnr25.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr25.TabIndex = 402
        Me.rbtnr25.TabStop = True
        Me.rbtnr25.Text = "r = 2.5"
        Me.rbtnr25.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(266, 13)
        Me.Label4.TabIndex = 401
        Me.Label4.Text = "r = (water content of subgrade)/(water content of base)"
        '
        'txtbxt
        '
        Me.txtbxt.Location = New System.Drawing.Point(283, 306)
        Me.txtbxt.Name = "txtbxt"
        Me.txtbxt.Size = New System.Drawing.Size(100, 20)
        Me.txtbxt.TabIndex = 400
        Me.txtbxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 13)
        Me.Label1.TabIndex = 399
        Me.Label1.Text = "Pavement thickness (t - in or mm)"
        '
        'rbtnr20
        '
        Me.rbtnr20.AutoSize = True
        Me.rbtnr20.Location = New System.Drawing.Point(160, 201)
        Me.rbtnr20.Name = "rbtnr20"
        Me.rbtnr20.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr20.TabIndex = 398
        Me.rbtnr20.TabStop = True
        Me.rbtnr20.Text = "r = 2.0"
        Me.rbtnr20.UseVisualStyleBackColor = True
        '
        'rbtnr18
        '
        Me.rbtnr18.AutoSize = True
        Me.rbtnr18.Location = New System.Drawing.Point(22, 201)
        Me.rbtnr18.Name = "rbtnr18"
        Me.rbtnr18.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr18.TabIndex = 397
        Me.rbtnr18.TabStop = True
        Me.rbtnr18.Text = "r = 1.8"
        Me.rbtnr18.UseVisualStyleBackColor = True
        '
        'rbtnr16
        '
        Me.rbtnr16.AutoSize = True
        Me.rbtnr16.Location = New System.Drawing.Point(302, 163)
        Me.rbtnr16.Name = "rbtnr16"
        Me.rbtnr16.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr16.TabIndex = 396
        Me.rbtnr16.TabStop = True
        Me.rbtnr16.Text = "r = 1.6"
        Me.rbtnr16.UseVisualStyleBackColor = True
        '
        'rbtnr14
        '
        Me.rbtnr14.AutoSize = True
        Me.rbtnr14.Location = New System.Drawing.Point(160, 163)
        Me.rbtnr14.Name = "rbtnr14"
        Me.rbtnr14.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr14.TabIndex = 395
        Me.rbtnr14.TabStop = True
        Me.rbtnr14.Text = "r = 1.4"
        Me.rbtnr14.UseVisualStyleBackColor = True
        '
        'rbtnr12
        '
        Me.rbtnr12.AutoSize = True
        Me.rbtnr12.Location = New System.Drawing.Point(22, 163)
        Me.rbtnr12.Name = "rbtnr12"
        Me.rbtnr12.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr12.TabIndex = 394
        Me.rbtnr12.TabStop = True
        Me.rbtnr12.Text = "r = 1.2"
        Me.rbtnr12.UseVisualStyleBackColor = True
        '
        'rbtnr10
        '
        Me.rbtnr10.AutoSize = True
        Me.rbtnr10.Location = New System.Drawing.Point(302, 125)
        Me.rbtnr10.Name = "rbtnr10"
        Me.rbtnr10.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr10.TabIndex = 393
        Me.rbtnr10.TabStop = True
        Me.rbtnr10.Text = "r = 1.0"
        Me.rbtnr10.UseVisualStyleBackColor = True
        '
        'rbtnr08
        '
        Me.rbtnr08.AutoSize = True
        Me.rbtnr08.Location = New System.Drawing.Point(160, 125)
        Me.rbtnr08.Name = "rbtnr08"
        Me.rbtnr08.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr08.TabIndex = 392
        Me.rbtnr08.TabStop = True
        Me.rbtnr08.Text = "r = 0.8"
        Me.rbtnr08.UseVisualStyleBackColor = True
        '
        'rbtnr06
        '
        Me.rbtnr06.AutoSize = True
        Me.rbtnr06.Location = New System.Drawing.Point(22, 125)
        Me.rbtnr06.Name = "rbtnr06"
        Me.rbtnr06.Size = New System.Drawing.Size(55, 17)
        Me.rbtnr06.TabIndex = 391
        Me.rbtnr06.TabStop = True
        Me.rbtnr06.Text = "r = 0.6"
        Me.rbtnr06.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(308, 356)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 390
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(392, 449)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 389
        Me.Label14.Text = "in or mm"
        '
        'lblOutputb
        '
        Me.lblOutputb.BackColor = System.Drawing.SystemColors.Window
        Me.lblOutputb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOutputb.Location = New System.Drawing.Point(263, 442)
        Me.lblOutputb.Name = "lblOutputb"
        Me.lblOutputb.Size = New System.Drawing.Size(120, 20)
        Me.lblOutputb.TabIndex = 388
        Me.lblOutputb.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(22, 449)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(244, 13)
        Me.Label20.TabIndex = 387
        Me.Label20.Text = "Fig. 18-4, base thickness (b) w/frost penetration = "
        '
        'txtbxFP
        '
        Me.txtbxFP.Location = New System.Drawing.Point(283, 277)
        Me.txtbxFP.Name = "txtbxFP"
        Me.txtbxFP.Size = New System.Drawing.Size(100, 20)
        Me.txtbxFP.TabIndex = 386
        Me.txtbxFP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 284)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 13)
        Me.Label3.TabIndex = 385
        Me.Label3.Text = "Frost penetration depth (FP - in or mm)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 384
        Me.Label2.Text = "Calculation Title:"
        '
        'txtbxTitle
        '
        Me.txtbxTitle.Location = New System.Drawing.Point(124, 32)
        Me.txtbxTitle.Name = "txtbxTitle"
        Me.txtbxTitle.Size = New System.Drawing.Size(259, 20)
        Me.txtbxTitle.TabIndex = 383
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(22, 356)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 382
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'frmPavementFPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 504)
        Me.Controls.Add(Me.cbxMetric)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblOutputs)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblOutputc)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.rbtnr30)
        Me.Controls.Add(Me.rbtnr25)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtbxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbtnr20)
        Me.Controls.Add(Me.rbtnr18)
        Me.Controls.Add(Me.rbtnr16)
        Me.Controls.Add(Me.rbtnr14)
        Me.Controls.Add(Me.rbtnr12)
        Me.Controls.Add(Me.rbtnr10)
        Me.Controls.Add(Me.rbtnr08)
        Me.Controls.Add(Me.rbtnr06)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblOutputb)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtbxFP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtbxTitle)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmPavementFPT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CE CALC - Pavement - Frost Penetration Base Thickness"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConversionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbxMetric As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblOutputs As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblOutputc As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rbtnr30 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr25 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtbxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbtnr20 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr18 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr16 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr14 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr08 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnr06 As System.Windows.Forms.RadioButton
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblOutputb As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtbxFP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtbxTitle As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
End Class
