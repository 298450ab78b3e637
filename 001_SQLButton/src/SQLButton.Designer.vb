<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLButton
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnSQL = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnSQL
        '
        Me.btnSQL.Location = New System.Drawing.Point(0, 0)
        Me.btnSQL.Name = "btnSQL"
        Me.btnSQL.Size = New System.Drawing.Size(75, 23)
        Me.btnSQL.TabIndex = 0
        Me.btnSQL.Text = "SQLButton"
        Me.btnSQL.UseVisualStyleBackColor = True
        '
        'SQLButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSQL)
        Me.Name = "SQLButton"
        Me.Size = New System.Drawing.Size(74, 22)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSQL As System.Windows.Forms.Button

End Class
