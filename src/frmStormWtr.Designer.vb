<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStormWtr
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
        Me.btnStormWtrTCOFIzz = New System.Windows.Forms.Button()
        Me.btnStormWtrModRatMet = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnStormWtrTCOFIzz
        '
        Me.btnStormWtrTCOFIzz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStormWtrTCOFIzz.Location = New System.Drawing.Point(12, 12)
        Me.btnStormWtrTCOFIzz.Name = "btnStormWtrTCOFIzz"
        Me.btnStormWtrTCOFIzz.Size = New System.Drawing.Size(400, 33)
        Me.btnStormWtrTCOFIzz.TabIndex = 0
        Me.btnStormWtrTCOFIzz.Text = "Time of Concentration - Overland Flow - Izzard Formula"
        Me.btnStormWtrTCOFIzz.UseVisualStyleBackColor = True
        '
        'btnStormWtrModRatMet
        '
        Me.btnStormWtrModRatMet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStormWtrModRatMet.Location = New System.Drawing.Point(12, 51)
        Me.btnStormWtrModRatMet.Name = "btnStormWtrModRatMet"
        Me.btnStormWtrModRatMet.Size = New System.Drawing.Size(400, 33)
        Me.btnStormWtrModRatMet.TabIndex = 1
        Me.btnStormWtrModRatMet.Text = "Stormwater Runoff - Modified Rational Method"
        Me.btnStormWtrModRatMet.UseVisualStyleBackColor = True
        '
        'frmStormWtr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 96)
        Me.Controls.Add(Me.btnStormWtrModRatMet)
        Me.Controls.Add(Me.btnStormWtrTCOFIzz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmStormWtr"
        Me.Text = "Hydrology"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnStormWtrTCOFIzz As System.Windows.Forms.Button
    Friend WithEvents btnStormWtrModRatMet As System.Windows.Forms.Button
End Class
