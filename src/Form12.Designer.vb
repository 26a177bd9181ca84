<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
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
        Me.Chart33 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.SuspendLayout()
        '
        'Chart33
        '
        Me.Chart33.Location = New System.Drawing.Point(12, 12)
        Me.Chart33.Name = "Chart33"
        Dim Series1 As New System.Windows.Forms.DataVisualization.Charting.Series()
        Series1.Name = "DQOconvert"
        Me.Chart33.Series.Add(Series1)
        Me.Chart33.Size = New System.Drawing.Size(560, 340)
        Me.Chart33.TabIndex = 0
        Me.Chart33.Text = "Em relação a DQO convertida em CH4"
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(584, 364)
        Me.Controls.Add(Me.Chart33)
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Em relação a DQO convertida em CH4"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Chart33 As System.Windows.Forms.DataVisualization.Charting.Chart

End Class
