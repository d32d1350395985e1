<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSurveying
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
        Me.btnSurveyPtElv = New System.Windows.Forms.Button()
        Me.btnSurveyPtElvIncl = New System.Windows.Forms.Button()
        Me.btnSurveyTravArea = New System.Windows.Forms.Button()
        Me.btnSurveyVolGrdSq = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnSurveyPtElv
        '
        Me.btnSurveyPtElv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyPtElv.Location = New System.Drawing.Point(12, 12)
        Me.btnSurveyPtElv.Name = "btnSurveyPtElv"
        Me.btnSurveyPtElv.Size = New System.Drawing.Size(400, 33)
        Me.btnSurveyPtElv.TabIndex = 0
        Me.btnSurveyPtElv.Text = "Calculate Point Elevations from HI"
        Me.btnSurveyPtElv.UseVisualStyleBackColor = True
        '
        'btnSurveyPtElvIncl
        '
        Me.btnSurveyPtElvIncl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyPtElvIncl.Location = New System.Drawing.Point(12, 51)
        Me.btnSurveyPtElvIncl.Name = "btnSurveyPtElvIncl"
        Me.btnSurveyPtElvIncl.Size = New System.Drawing.Size(400, 33)
        Me.btnSurveyPtElvIncl.TabIndex = 1
        Me.btnSurveyPtElvIncl.Text = "Calculate Point Elevations - Inclined Sighting"
        Me.btnSurveyPtElvIncl.UseVisualStyleBackColor = True
        '
        'btnSurveyTravArea
        '
        Me.btnSurveyTravArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyTravArea.Location = New System.Drawing.Point(12, 90)
        Me.btnSurveyTravArea.Name = "btnSurveyTravArea"
        Me.btnSurveyTravArea.Size = New System.Drawing.Size(400, 33)
        Me.btnSurveyTravArea.TabIndex = 2
        Me.btnSurveyTravArea.Text = "Area of Traverse - Coord. Method"
        Me.btnSurveyTravArea.UseVisualStyleBackColor = True
        '
        'btnSurveyVolGrdSq
        '
        Me.btnSurveyVolGrdSq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyVolGrdSq.Location = New System.Drawing.Point(12, 129)
        Me.btnSurveyVolGrdSq.Name = "btnSurveyVolGrdSq"
        Me.btnSurveyVolGrdSq.Size = New System.Drawing.Size(400, 33)
        Me.btnSurveyVolGrdSq.TabIndex = 3
        Me.btnSurveyVolGrdSq.Text = "Calc. Volume - Grid Square Method"
        Me.btnSurveyVolGrdSq.UseVisualStyleBackColor = True
        '
        'frmSurveying
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 174)
        Me.Controls.Add(Me.btnSurveyVolGrdSq)
        Me.Controls.Add(Me.btnSurveyTravArea)
        Me.Controls.Add(Me.btnSurveyPtElvIncl)
        Me.Controls.Add(Me.btnSurveyPtElv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSurveying"
        Me.Text = "Surveying/Earthwork"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSurveyPtElv As System.Windows.Forms.Button
    Friend WithEvents btnSurveyPtElvIncl As System.Windows.Forms.Button
    Friend WithEvents btnSurveyTravArea As System.Windows.Forms.Button
    Friend WithEvents btnSurveyVolGrdSq As System.Windows.Forms.Button
End Class
