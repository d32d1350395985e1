<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReferences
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
        Me.lstReferences = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lstReferences
        '
        Me.lstReferences.FormattingEnabled = True
        Me.lstReferences.Items.AddRange(New Object() {"Unified Facilities Criteria (UFC) - Concrete Floor Slabs", "Unified Facilities Criteria (UFC) - Drainage", "Unified Facilities Criteria (UFC) - Geometric Design of Roads", "Unified Facilities Criteria (UFC) - Pavement Design", "Unified Facilities Criteria (UFC) - Wastewater Collection/Pumping", "Unified Facilities Criteria (UFC) - Water Distribution"})
        Me.lstReferences.Location = New System.Drawing.Point(12, 12)
        Me.lstReferences.Name = "lstReferences"
        Me.lstReferences.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lstReferences.Size = New System.Drawing.Size(400, 95)
        Me.lstReferences.TabIndex = 0
        '
        'frmReferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 120)
        Me.Controls.Add(Me.lstReferences)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmReferences"
        Me.Text = "References"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstReferences As System.Windows.Forms.ListBox
End Class
