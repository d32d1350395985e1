<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPavement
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
        Me.btnPavementSN = New System.Windows.Forms.Button()
        Me.btnPavementFlex = New System.Windows.Forms.Button()
        Me.btnPavementRigid = New System.Windows.Forms.Button()
        Me.btnPavementAs = New System.Windows.Forms.Button()
        Me.btnPavementESAL = New System.Windows.Forms.Button()
        Me.btnPavementFP = New System.Windows.Forms.Button()
        Me.btnPavementFPT = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnPavementSN
        '
        Me.btnPavementSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavementSN.Location = New System.Drawing.Point(12, 12)
        Me.btnPavementSN.Name = "btnPavementSN"
        Me.btnPavementSN.Size = New System.Drawing.Size(400, 33)
        Me.btnPavementSN.TabIndex = 0
        Me.btnPavementSN.Text = "Calc. Structural Number (SN) for Flexible Pavement Section"
        Me.btnPavementSN.UseVisualStyleBackColor = True
        '
        'btnPavementFlex
        '
        Me.btnPavementFlex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavementFlex.Location = New System.Drawing.Point(12, 51)
        Me.btnPavementFlex.Name = "btnPavementFlex"
        Me.btnPavementFlex.Size = New System.Drawing.Size(400, 33)
        Me.btnPavementFlex.TabIndex = 1
        Me.btnPavementFlex.Text = "ESAL - Flexible Pavement Section - 1993 AASHTO Equation"
        Me.btnPavementFlex.UseVisualStyleBackColor = True
        '
        'btnPavementRigid
        '
        Me.btnPavementRigid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavementRigid.Location = New System.Drawing.Point(12, 90)
        Me.btnPavementRigid.Name = "btnPavementRigid"
        Me.btnPavementRigid.Size = New System.Drawing.Size(400, 33)
        Me.btnPavementRigid.TabIndex = 2
        Me.btnPavementRigid.Text = "ESAL - Rigid Pavement Section - 1993 AASHTO Equation"
        Me.btnPavementRigid.UseVisualStyleBackColor = True
        '
        'btnPavementAs
        '
        Me.btnPavementAs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavementAs.Location = New System.Drawing.Point(12, 129)
        Me.btnPavementAs.Name = "btnPavementAs"
        Me.btnPavementAs.Size = New System.Drawing.Size(400, 33)
        Me.btnPavementAs.TabIndex = 3
        Me.btnPavementAs.Text = "Calculate Required Area of Steel (As) for Rigid Pavement"
        Me.btnPavementAs.UseVisualStyleBackColor = True
        '
        'btnPavementESAL
        '
        Me.btnPavementESAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavementESAL.Location = New System.Drawing.Point(12, 168)
        Me.btnPavementESAL.Name = "btnPavementESAL"
        Me.btnPavementESAL.Size = New System.Drawing.Size(400, 33)
        Me.btnPavementESAL.TabIndex = 4
        Me.btnPavementESAL.Text = "ESALs - Convert ESAL (n-kips) to ESAL (18-kips)"
        Me.btnPavementESAL.UseVisualStyleBackColor = True
        '
        'btnPavementFP
        '
        Me.btnPavementFP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavementFP.Location = New System.Drawing.Point(12, 207)
        Me.btnPavementFP.Name = "btnPavementFP"
        Me.btnPavementFP.Size = New System.Drawing.Size(400, 33)
        Me.btnPavementFP.TabIndex = 5
        Me.btnPavementFP.Text = "Calculate Frost Penetration Depth"
        Me.btnPavementFP.UseVisualStyleBackColor = True
        '
        'btnPavementFPT
        '
        Me.btnPavementFPT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavementFPT.Location = New System.Drawing.Point(12, 246)
        Me.btnPavementFPT.Name = "btnPavementFPT"
        Me.btnPavementFPT.Size = New System.Drawing.Size(400, 33)
        Me.btnPavementFPT.TabIndex = 6
        Me.btnPavementFPT.Text = "Frost Penetration Base Thickness"
        Me.btnPavementFPT.UseVisualStyleBackColor = True
        '
        'frmPavement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 291)
        Me.Controls.Add(Me.btnPavementFPT)
        Me.Controls.Add(Me.btnPavementFP)
        Me.Controls.Add(Me.btnPavementESAL)
        Me.Controls.Add(Me.btnPavementAs)
        Me.Controls.Add(Me.btnPavementRigid)
        Me.Controls.Add(Me.btnPavementFlex)
        Me.Controls.Add(Me.btnPavementSN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPavement"
        Me.Text = "Pavement"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPavementSN As System.Windows.Forms.Button
    Friend WithEvents btnPavementFlex As System.Windows.Forms.Button
    Friend WithEvents btnPavementRigid As System.Windows.Forms.Button
    Friend WithEvents btnPavementAs As System.Windows.Forms.Button
    Friend WithEvents btnPavementESAL As System.Windows.Forms.Button
    Friend WithEvents btnPavementFP As System.Windows.Forms.Button
    Friend WithEvents btnPavementFPT As System.Windows.Forms.Button
End Class
