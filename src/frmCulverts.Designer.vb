<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCulverts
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
        Me.btnCulvertSelRnd = New System.Windows.Forms.Button()
        Me.btnCulvertSelBox = New System.Windows.Forms.Button()
        Me.btnCulvertSelOth = New System.Windows.Forms.Button()
        Me.btnCulvertsICSubmerged = New System.Windows.Forms.Button()
        Me.btnCulvertsBoxOC = New System.Windows.Forms.Button()
        Me.btnCulvertsArchPipeOC = New System.Windows.Forms.Button()
        Me.btnCulvertOvalOC = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnCulvertSelRnd
        '
        Me.btnCulvertSelRnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCulvertSelRnd.Location = New System.Drawing.Point(12, 12)
        Me.btnCulvertSelRnd.Name = "btnCulvertSelRnd"
        Me.btnCulvertSelRnd.Size = New System.Drawing.Size(400, 33)
        Me.btnCulvertSelRnd.TabIndex = 0
        Me.btnCulvertSelRnd.Text = "Initial Trial Culvert Selection - Round Pipe"
        Me.btnCulvertSelRnd.UseVisualStyleBackColor = True
        '
        'btnCulvertSelBox
        '
        Me.btnCulvertSelBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCulvertSelBox.Location = New System.Drawing.Point(12, 51)
        Me.btnCulvertSelBox.Name = "btnCulvertSelBox"
        Me.btnCulvertSelBox.Size = New System.Drawing.Size(400, 33)
        Me.btnCulvertSelBox.TabIndex = 1
        Me.btnCulvertSelBox.Text = "Initial Trial Culvert Selection - Box Section"
        Me.btnCulvertSelBox.UseVisualStyleBackColor = True
        '
        'btnCulvertSelOth
        '
        Me.btnCulvertSelOth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCulvertSelOth.Location = New System.Drawing.Point(12, 90)
        Me.btnCulvertSelOth.Name = "btnCulvertSelOth"
        Me.btnCulvertSelOth.Size = New System.Drawing.Size(400, 33)
        Me.btnCulvertSelOth.TabIndex = 2
        Me.btnCulvertSelOth.Text = "Initial Trial Culvert Selection - Other Shapes"
        Me.btnCulvertSelOth.UseVisualStyleBackColor = True
        '
        'btnCulvertsICSubmerged
        '
        Me.btnCulvertsICSubmerged.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCulvertsICSubmerged.Location = New System.Drawing.Point(12, 129)
        Me.btnCulvertsICSubmerged.Name = "btnCulvertsICSubmerged"
        Me.btnCulvertsICSubmerged.Size = New System.Drawing.Size(400, 33)
        Me.btnCulvertsICSubmerged.TabIndex = 3
        Me.btnCulvertsICSubmerged.Text = "Calculate Headwater - Submerged Inlet - Inlet Control"
        Me.btnCulvertsICSubmerged.UseVisualStyleBackColor = True
        '
        'btnCulvertsBoxOC
        '
        Me.btnCulvertsBoxOC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCulvertsBoxOC.Location = New System.Drawing.Point(12, 168)
        Me.btnCulvertsBoxOC.Name = "btnCulvertsBoxOC"
        Me.btnCulvertsBoxOC.Size = New System.Drawing.Size(400, 33)
        Me.btnCulvertsBoxOC.TabIndex = 4
        Me.btnCulvertsBoxOC.Text = "Calculate Head - Square Box - Outlet Control"
        Me.btnCulvertsBoxOC.UseVisualStyleBackColor = True
        '
        'btnCulvertsArchPipeOC
        '
        Me.btnCulvertsArchPipeOC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCulvertsArchPipeOC.Location = New System.Drawing.Point(12, 207)
        Me.btnCulvertsArchPipeOC.Name = "btnCulvertsArchPipeOC"
        Me.btnCulvertsArchPipeOC.Size = New System.Drawing.Size(400, 33)
        Me.btnCulvertsArchPipeOC.TabIndex = 5
        Me.btnCulvertsArchPipeOC.Text = "Calculate Head - Arch Pipe - Outlet Control"
        Me.btnCulvertsArchPipeOC.UseVisualStyleBackColor = True
        '
        'btnCulvertOvalOC
        '
        Me.btnCulvertOvalOC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCulvertOvalOC.Location = New System.Drawing.Point(12, 246)
        Me.btnCulvertOvalOC.Name = "btnCulvertOvalOC"
        Me.btnCulvertOvalOC.Size = New System.Drawing.Size(400, 33)
        Me.btnCulvertOvalOC.TabIndex = 6
        Me.btnCulvertOvalOC.Text = "Calculate Head - Oval Pipe - Outlet Control"
        Me.btnCulvertOvalOC.UseVisualStyleBackColor = True
        '
        'frmCulverts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 291)
        Me.Controls.Add(Me.btnCulvertOvalOC)
        Me.Controls.Add(Me.btnCulvertsArchPipeOC)
        Me.Controls.Add(Me.btnCulvertsBoxOC)
        Me.Controls.Add(Me.btnCulvertsICSubmerged)
        Me.Controls.Add(Me.btnCulvertSelOth)
        Me.Controls.Add(Me.btnCulvertSelBox)
        Me.Controls.Add(Me.btnCulvertSelRnd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmCulverts"
        Me.Text = "Culverts"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCulvertSelRnd As System.Windows.Forms.Button
    Friend WithEvents btnCulvertSelBox As System.Windows.Forms.Button
    Friend WithEvents btnCulvertSelOth As System.Windows.Forms.Button
    Friend WithEvents btnCulvertsICSubmerged As System.Windows.Forms.Button
    Friend WithEvents btnCulvertsBoxOC As System.Windows.Forms.Button
    Friend WithEvents btnCulvertsArchPipeOC As System.Windows.Forms.Button
    Friend WithEvents btnCulvertOvalOC As System.Windows.Forms.Button
End Class
