<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTraffic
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
        Me.btnTrafficMinCrvRad = New System.Windows.Forms.Button()
        Me.btnTrafficCrstVrtCrvPass = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnTrafficMinCrvRad
        '
        Me.btnTrafficMinCrvRad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrafficMinCrvRad.Location = New System.Drawing.Point(12, 12)
        Me.btnTrafficMinCrvRad.Name = "btnTrafficMinCrvRad"
        Me.btnTrafficMinCrvRad.Size = New System.Drawing.Size(400, 33)
        Me.btnTrafficMinCrvRad.TabIndex = 0
        Me.btnTrafficMinCrvRad.Text = "Calculate Minimum Curve Radius"
        Me.btnTrafficMinCrvRad.UseVisualStyleBackColor = True
        '
        'btnTrafficCrstVrtCrvPass
        '
        Me.btnTrafficCrstVrtCrvPass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrafficCrstVrtCrvPass.Location = New System.Drawing.Point(12, 51)
        Me.btnTrafficCrstVrtCrvPass.Name = "btnTrafficCrstVrtCrvPass"
        Me.btnTrafficCrstVrtCrvPass.Size = New System.Drawing.Size(400, 33)
        Me.btnTrafficCrstVrtCrvPass.TabIndex = 1
        Me.btnTrafficCrstVrtCrvPass.Text = "Passing Sight Distance - Min. Length Crest Vertical Curve"
        Me.btnTrafficCrstVrtCrvPass.UseVisualStyleBackColor = True
        '
        'frmTraffic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 96)
        Me.Controls.Add(Me.btnTrafficCrstVrtCrvPass)
        Me.Controls.Add(Me.btnTrafficMinCrvRad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmTraffic"
        Me.Text = "Traffic/Road Geometry"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTrafficMinCrvRad As System.Windows.Forms.Button
    Friend WithEvents btnTrafficCrstVrtCrvPass As System.Windows.Forms.Button
End Class
