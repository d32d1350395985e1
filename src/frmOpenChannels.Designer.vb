<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpenChannels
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
        Me.btnChannelQ = New System.Windows.Forms.Button()
        Me.btnChannelQCircle = New System.Windows.Forms.Button()
        Me.btnChannelQParabola = New System.Windows.Forms.Button()
        Me.btnChannelQRectangle = New System.Windows.Forms.Button()
        Me.btnChannelQTrapezoid = New System.Windows.Forms.Button()
        Me.btnChannelQVditch = New System.Windows.Forms.Button()
        Me.btnChannelVCircle = New System.Windows.Forms.Button()
        Me.btnChannelVParabola = New System.Windows.Forms.Button()
        Me.btnChannelVRectangle = New System.Windows.Forms.Button()
        Me.btnChannelVTrapezoid = New System.Windows.Forms.Button()
        Me.btnChannelVVditch = New System.Windows.Forms.Button()
        Me.btnWeirRectangle = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnChannelQ
        '
        Me.btnChannelQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelQ.Location = New System.Drawing.Point(12, 12)
        Me.btnChannelQ.Name = "btnChannelQ"
        Me.btnChannelQ.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelQ.TabIndex = 0
        Me.btnChannelQ.Text = "Calculate Flow (Q)"
        Me.btnChannelQ.UseVisualStyleBackColor = True
        '
        'btnChannelQCircle
        '
        Me.btnChannelQCircle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelQCircle.Location = New System.Drawing.Point(12, 51)
        Me.btnChannelQCircle.Name = "btnChannelQCircle"
        Me.btnChannelQCircle.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelQCircle.TabIndex = 1
        Me.btnChannelQCircle.Text = "Half Circle Shaped Channel - Calculate Flow Volume (Q)"
        Me.btnChannelQCircle.UseVisualStyleBackColor = True
        '
        'btnChannelQParabola
        '
        Me.btnChannelQParabola.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelQParabola.Location = New System.Drawing.Point(12, 90)
        Me.btnChannelQParabola.Name = "btnChannelQParabola"
        Me.btnChannelQParabola.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelQParabola.TabIndex = 2
        Me.btnChannelQParabola.Text = "Parabolic Shaped Channel - Calculate Flow Volume (Q)"
        Me.btnChannelQParabola.UseVisualStyleBackColor = True
        '
        'btnChannelQRectangle
        '
        Me.btnChannelQRectangle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelQRectangle.Location = New System.Drawing.Point(12, 129)
        Me.btnChannelQRectangle.Name = "btnChannelQRectangle"
        Me.btnChannelQRectangle.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelQRectangle.TabIndex = 3
        Me.btnChannelQRectangle.Text = "Rectangle Shaped Channel - Calculate Flow (Q)"
        Me.btnChannelQRectangle.UseVisualStyleBackColor = True
        '
        'btnChannelQTrapezoid
        '
        Me.btnChannelQTrapezoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelQTrapezoid.Location = New System.Drawing.Point(12, 168)
        Me.btnChannelQTrapezoid.Name = "btnChannelQTrapezoid"
        Me.btnChannelQTrapezoid.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelQTrapezoid.TabIndex = 4
        Me.btnChannelQTrapezoid.Text = "Trapezoid Shaped Channel - Calculate Flow (Q)"
        Me.btnChannelQTrapezoid.UseVisualStyleBackColor = True
        '
        'btnChannelQVditch
        '
        Me.btnChannelQVditch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelQVditch.Location = New System.Drawing.Point(12, 207)
        Me.btnChannelQVditch.Name = "btnChannelQVditch"
        Me.btnChannelQVditch.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelQVditch.TabIndex = 5
        Me.btnChannelQVditch.Text = "V - Shaped Channel (V-ditch) - Calculate Flow (Q)"
        Me.btnChannelQVditch.UseVisualStyleBackColor = True
        '
        'btnChannelVCircle
        '
        Me.btnChannelVCircle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelVCircle.Location = New System.Drawing.Point(12, 246)
        Me.btnChannelVCircle.Name = "btnChannelVCircle"
        Me.btnChannelVCircle.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelVCircle.TabIndex = 6
        Me.btnChannelVCircle.Text = "Half Circle Shaped Channel - Calculate Flow Velocity (V)"
        Me.btnChannelVCircle.UseVisualStyleBackColor = True
        '
        'btnChannelVParabola
        '
        Me.btnChannelVParabola.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelVParabola.Location = New System.Drawing.Point(12, 285)
        Me.btnChannelVParabola.Name = "btnChannelVParabola"
        Me.btnChannelVParabola.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelVParabola.TabIndex = 7
        Me.btnChannelVParabola.Text = "Parabolic Shaped Channel - Calculate Flow Velocity (V)"
        Me.btnChannelVParabola.UseVisualStyleBackColor = True
        '
        'btnChannelVRectangle
        '
        Me.btnChannelVRectangle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelVRectangle.Location = New System.Drawing.Point(12, 324)
        Me.btnChannelVRectangle.Name = "btnChannelVRectangle"
        Me.btnChannelVRectangle.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelVRectangle.TabIndex = 8
        Me.btnChannelVRectangle.Text = "Rectangle Shaped Channel - Calculate Velocity (V)"
        Me.btnChannelVRectangle.UseVisualStyleBackColor = True
        '
        'btnChannelVTrapezoid
        '
        Me.btnChannelVTrapezoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelVTrapezoid.Location = New System.Drawing.Point(12, 363)
        Me.btnChannelVTrapezoid.Name = "btnChannelVTrapezoid"
        Me.btnChannelVTrapezoid.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelVTrapezoid.TabIndex = 9
        Me.btnChannelVTrapezoid.Text = "Trapezoid Shaped Channel - Calculate Velocity (V)"
        Me.btnChannelVTrapezoid.UseVisualStyleBackColor = True
        '
        'btnChannelVVditch
        '
        Me.btnChannelVVditch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChannelVVditch.Location = New System.Drawing.Point(12, 402)
        Me.btnChannelVVditch.Name = "btnChannelVVditch"
        Me.btnChannelVVditch.Size = New System.Drawing.Size(400, 33)
        Me.btnChannelVVditch.TabIndex = 10
        Me.btnChannelVVditch.Text = "V - Shaped Channel (V-ditch) - Calculate Velocity (V)"
        Me.btnChannelVVditch.UseVisualStyleBackColor = True
        '
        'btnWeirRectangle
        '
        Me.btnWeirRectangle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWeirRectangle.Location = New System.Drawing.Point(12, 441)
        Me.btnWeirRectangle.Name = "btnWeirRectangle"
        Me.btnWeirRectangle.Size = New System.Drawing.Size(400, 33)
        Me.btnWeirRectangle.TabIndex = 11
        Me.btnWeirRectangle.Text = "Rectangular Weir - Calculate Flow (Q)"
        Me.btnWeirRectangle.UseVisualStyleBackColor = True
        '
        'frmOpenChannels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 486)
        Me.Controls.Add(Me.btnWeirRectangle)
        Me.Controls.Add(Me.btnChannelVVditch)
        Me.Controls.Add(Me.btnChannelVTrapezoid)
        Me.Controls.Add(Me.btnChannelVRectangle)
        Me.Controls.Add(Me.btnChannelVParabola)
        Me.Controls.Add(Me.btnChannelVCircle)
        Me.Controls.Add(Me.btnChannelQVditch)
        Me.Controls.Add(Me.btnChannelQTrapezoid)
        Me.Controls.Add(Me.btnChannelQRectangle)
        Me.Controls.Add(Me.btnChannelQParabola)
        Me.Controls.Add(Me.btnChannelQCircle)
        Me.Controls.Add(Me.btnChannelQ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmOpenChannels"
        Me.Text = "Open Channels"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnChannelQ As System.Windows.Forms.Button
    Friend WithEvents btnChannelQCircle As System.Windows.Forms.Button
    Friend WithEvents btnChannelQParabola As System.Windows.Forms.Button
    Friend WithEvents btnChannelQRectangle As System.Windows.Forms.Button
    Friend WithEvents btnChannelQTrapezoid As System.Windows.Forms.Button
    Friend WithEvents btnChannelQVditch As System.Windows.Forms.Button
    Friend WithEvents btnChannelVCircle As System.Windows.Forms.Button
    Friend WithEvents btnChannelVParabola As System.Windows.Forms.Button
    Friend WithEvents btnChannelVRectangle As System.Windows.Forms.Button
    Friend WithEvents btnChannelVTrapezoid As System.Windows.Forms.Button
    Friend WithEvents btnChannelVVditch As System.Windows.Forms.Button
    Friend WithEvents btnWeirRectangle As System.Windows.Forms.Button
End Class
