<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.Txt = New System.Windows.Forms.Label
        Me.Txt2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Txt
        '
        Me.Txt.BackColor = System.Drawing.Color.White
        Me.Txt.Location = New System.Drawing.Point(47, 105)
        Me.Txt.Name = "Txt"
        Me.Txt.Size = New System.Drawing.Size(189, 13)
        Me.Txt.TabIndex = 0
        Me.Txt.Text = "Txt"
        '
        'Txt2
        '
        Me.Txt2.BackColor = System.Drawing.Color.White
        Me.Txt2.Location = New System.Drawing.Point(52, 130)
        Me.Txt2.Name = "Txt2"
        Me.Txt2.Size = New System.Drawing.Size(189, 13)
        Me.Txt2.TabIndex = 1
        Me.Txt2.Text = "Txt2"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.Txt2)
        Me.Controls.Add(Me.Txt)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Txt As System.Windows.Forms.Label
    Friend WithEvents Txt2 As System.Windows.Forms.Label

End Class
