<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmForceMainsPumps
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
        Me.btnPumpDesign = New System.Windows.Forms.Button()
        Me.btnThrustBlocksBends = New System.Windows.Forms.Button()
        Me.btnRestrainedJointLength = New System.Windows.Forms.Button()
        Me.btnPipeFrictResist = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnPumpDesign
        '
        Me.btnPumpDesign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPumpDesign.Location = New System.Drawing.Point(12, 12)
        Me.btnPumpDesign.Name = "btnPumpDesign"
        Me.btnPumpDesign.Size = New System.Drawing.Size(400, 33)
        Me.btnPumpDesign.TabIndex = 0
        Me.btnPumpDesign.Text = "Pump Design Variables"
        Me.btnPumpDesign.UseVisualStyleBackColor = True
        '
        'btnThrustBlocksBends
        '
        Me.btnThrustBlocksBends.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThrustBlocksBends.Location = New System.Drawing.Point(12, 51)
        Me.btnThrustBlocksBends.Name = "btnThrustBlocksBends"
        Me.btnThrustBlocksBends.Size = New System.Drawing.Size(400, 33)
        Me.btnThrustBlocksBends.TabIndex = 1
        Me.btnThrustBlocksBends.Text = "Thrust Block Area - Bends"
        Me.btnThrustBlocksBends.UseVisualStyleBackColor = True
        '
        'btnRestrainedJointLength
        '
        Me.btnRestrainedJointLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestrainedJointLength.Location = New System.Drawing.Point(12, 90)
        Me.btnRestrainedJointLength.Name = "btnRestrainedJointLength"
        Me.btnRestrainedJointLength.Size = New System.Drawing.Size(400, 33)
        Me.btnRestrainedJointLength.TabIndex = 2
        Me.btnRestrainedJointLength.Text = "Restrained Jnt - Calc. Length"
        Me.btnRestrainedJointLength.UseVisualStyleBackColor = True
        '
        'btnPipeFrictResist
        '
        Me.btnPipeFrictResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPipeFrictResist.Location = New System.Drawing.Point(12, 129)
        Me.btnPipeFrictResist.Name = "btnPipeFrictResist"
        Me.btnPipeFrictResist.Size = New System.Drawing.Size(400, 33)
        Me.btnPipeFrictResist.TabIndex = 3
        Me.btnPipeFrictResist.Text = "Calc. Pipe Frictional Resistance And Passive Soil Pressure"
        Me.btnPipeFrictResist.UseVisualStyleBackColor = True
        '
        'frmForceMainsPumps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 174)
        Me.Controls.Add(Me.btnPipeFrictResist)
        Me.Controls.Add(Me.btnRestrainedJointLength)
        Me.Controls.Add(Me.btnThrustBlocksBends)
        Me.Controls.Add(Me.btnPumpDesign)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmForceMainsPumps"
        Me.Text = "Transmission Lines"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPumpDesign As System.Windows.Forms.Button
    Friend WithEvents btnThrustBlocksBends As System.Windows.Forms.Button
    Friend WithEvents btnRestrainedJointLength As System.Windows.Forms.Button
    Friend WithEvents btnPipeFrictResist As System.Windows.Forms.Button
End Class
