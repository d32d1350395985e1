<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConcreteFloorSlabs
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
        Me.btnFloorsModSoil = New System.Windows.Forms.Button()
        Me.btnFloorsReinfTh = New System.Windows.Forms.Button()
        Me.btnFloorsSlabLength = New System.Windows.Forms.Button()
        Me.btnFloorsFiberConcDefl = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnFloorsModSoil
        '
        Me.btnFloorsModSoil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFloorsModSoil.Location = New System.Drawing.Point(12, 12)
        Me.btnFloorsModSoil.Name = "btnFloorsModSoil"
        Me.btnFloorsModSoil.Size = New System.Drawing.Size(400, 33)
        Me.btnFloorsModSoil.TabIndex = 0
        Me.btnFloorsModSoil.Text = "Mod. Soil"
        Me.btnFloorsModSoil.UseVisualStyleBackColor = True
        '
        'btnFloorsReinfTh
        '
        Me.btnFloorsReinfTh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFloorsReinfTh.Location = New System.Drawing.Point(12, 51)
        Me.btnFloorsReinfTh.Name = "btnFloorsReinfTh"
        Me.btnFloorsReinfTh.Size = New System.Drawing.Size(400, 33)
        Me.btnFloorsReinfTh.TabIndex = 1
        Me.btnFloorsReinfTh.Text = "% Steel"
        Me.btnFloorsReinfTh.UseVisualStyleBackColor = True
        '
        'btnFloorsSlabLength
        '
        Me.btnFloorsSlabLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFloorsSlabLength.Location = New System.Drawing.Point(12, 90)
        Me.btnFloorsSlabLength.Name = "btnFloorsSlabLength"
        Me.btnFloorsSlabLength.Size = New System.Drawing.Size(400, 33)
        Me.btnFloorsSlabLength.TabIndex = 2
        Me.btnFloorsSlabLength.Text = "Maximum Slab Length"
        Me.btnFloorsSlabLength.UseVisualStyleBackColor = True
        '
        'btnFloorsFiberConcDefl
        '
        Me.btnFloorsFiberConcDefl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFloorsFiberConcDefl.Location = New System.Drawing.Point(12, 129)
        Me.btnFloorsFiberConcDefl.Name = "btnFloorsFiberConcDefl"
        Me.btnFloorsFiberConcDefl.Size = New System.Drawing.Size(400, 33)
        Me.btnFloorsFiberConcDefl.TabIndex = 3
        Me.btnFloorsFiberConcDefl.Text = "Fiber Concrete Defl."
        Me.btnFloorsFiberConcDefl.UseVisualStyleBackColor = True
        '
        'frmConcreteFloorSlabs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 174)
        Me.Controls.Add(Me.btnFloorsFiberConcDefl)
        Me.Controls.Add(Me.btnFloorsSlabLength)
        Me.Controls.Add(Me.btnFloorsReinfTh)
        Me.Controls.Add(Me.btnFloorsModSoil)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmConcreteFloorSlabs"
        Me.Text = "Concrete Floors on Grade"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFloorsModSoil As System.Windows.Forms.Button
    Friend WithEvents btnFloorsReinfTh As System.Windows.Forms.Button
    Friend WithEvents btnFloorsSlabLength As System.Windows.Forms.Button
    Friend WithEvents btnFloorsFiberConcDefl As System.Windows.Forms.Button
End Class
