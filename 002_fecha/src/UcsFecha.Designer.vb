<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcsFecha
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
        Me.tbxFecha = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'tbxFecha
        '
        Me.tbxFecha.Location = New System.Drawing.Point(0, 2)
        Me.tbxFecha.MaxLength = 10
        Me.tbxFecha.Name = "tbxFecha"
        Me.tbxFecha.Size = New System.Drawing.Size(70, 20)
        Me.tbxFecha.TabIndex = 0
        '
        'UcsFecha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbxFecha)
        Me.Name = "UcsFecha"
        Me.Size = New System.Drawing.Size(72, 25)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbxFecha As System.Windows.Forms.TextBox

End Class
