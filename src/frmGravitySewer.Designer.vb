<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGravitySewer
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
        Me.btnRndPipeV = New System.Windows.Forms.Button()
        Me.btnArchPipeQ = New System.Windows.Forms.Button()
        Me.btnArchPipeS = New System.Windows.Forms.Button()
        Me.btnFFExpansion = New System.Windows.Forms.Button()
        Me.btnMHBendCurved = New System.Windows.Forms.Button()
        Me.btnTrenchLDRigidPipe = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnRndPipeV
        '
        Me.btnRndPipeV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRndPipeV.Location = New System.Drawing.Point(12, 12)
        Me.btnRndPipeV.Name = "btnRndPipeV"
        Me.btnRndPipeV.Size = New System.Drawing.Size(400, 33)
        Me.btnRndPipeV.TabIndex = 0
        Me.btnRndPipeV.Text = "Calculate Velocity (V) - (Round Pipe)"
        Me.btnRndPipeV.UseVisualStyleBackColor = True
        '
        'btnArchPipeQ
        '
        Me.btnArchPipeQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnArchPipeQ.Location = New System.Drawing.Point(12, 51)
        Me.btnArchPipeQ.Name = "btnArchPipeQ"
        Me.btnArchPipeQ.Size = New System.Drawing.Size(400, 33)
        Me.btnArchPipeQ.TabIndex = 1
        Me.btnArchPipeQ.Text = "Calculate Flow (Q) - (Arch Pipe)"
        Me.btnArchPipeQ.UseVisualStyleBackColor = True
        '
        'btnArchPipeS
        '
        Me.btnArchPipeS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnArchPipeS.Location = New System.Drawing.Point(12, 90)
        Me.btnArchPipeS.Name = "btnArchPipeS"
        Me.btnArchPipeS.Size = New System.Drawing.Size(400, 33)
        Me.btnArchPipeS.TabIndex = 2
        Me.btnArchPipeS.Text = "Calculate Slope (S) - (Arch Pipe)"
        Me.btnArchPipeS.UseVisualStyleBackColor = True
        '
        'btnFFExpansion
        '
        Me.btnFFExpansion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFFExpansion.Location = New System.Drawing.Point(12, 129)
        Me.btnFFExpansion.Name = "btnFFExpansion"
        Me.btnFFExpansion.Size = New System.Drawing.Size(400, 33)
        Me.btnFFExpansion.TabIndex = 3
        Me.btnFFExpansion.Text = "Friction Losses - Expansion - Pressure Flow"
        Me.btnFFExpansion.UseVisualStyleBackColor = True
        '
        'btnMHBendCurved
        '
        Me.btnMHBendCurved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMHBendCurved.Location = New System.Drawing.Point(12, 168)
        Me.btnMHBendCurved.Name = "btnMHBendCurved"
        Me.btnMHBendCurved.Size = New System.Drawing.Size(400, 33)
        Me.btnMHBendCurved.TabIndex = 4
        Me.btnMHBendCurved.Text = "Friction Losses - Bends in Manhole (Curved or Deflector)"
        Me.btnMHBendCurved.UseVisualStyleBackColor = True
        '
        'btnTrenchLDRigidPipe
        '
        Me.btnTrenchLDRigidPipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrenchLDRigidPipe.Location = New System.Drawing.Point(12, 207)
        Me.btnTrenchLDRigidPipe.Name = "btnTrenchLDRigidPipe"
        Me.btnTrenchLDRigidPipe.Size = New System.Drawing.Size(400, 33)
        Me.btnTrenchLDRigidPipe.TabIndex = 5
        Me.btnTrenchLDRigidPipe.Text = "Buried Pipe - Trench Fill Loading - Rigid Pipe"
        Me.btnTrenchLDRigidPipe.UseVisualStyleBackColor = True
        '
        'frmGravitySewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 252)
        Me.Controls.Add(Me.btnTrenchLDRigidPipe)
        Me.Controls.Add(Me.btnMHBendCurved)
        Me.Controls.Add(Me.btnFFExpansion)
        Me.Controls.Add(Me.btnArchPipeS)
        Me.Controls.Add(Me.btnArchPipeQ)
        Me.Controls.Add(Me.btnRndPipeV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmGravitySewer"
        Me.Text = "Gravity Sewer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRndPipeV As System.Windows.Forms.Button
    Friend WithEvents btnArchPipeQ As System.Windows.Forms.Button
    Friend WithEvents btnArchPipeS As System.Windows.Forms.Button
    Friend WithEvents btnFFExpansion As System.Windows.Forms.Button
    Friend WithEvents btnMHBendCurved As System.Windows.Forms.Button
    Friend WithEvents btnTrenchLDRigidPipe As System.Windows.Forms.Button
End Class
