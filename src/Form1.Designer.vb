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
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnHello = New System.Windows.Forms.Button
        Me.btnGoodbye = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'btnHello
        '
        Me.btnHello.Location = New System.Drawing.Point(39, 61)
        Me.btnHello.Name = "btnHello"
        Me.btnHello.TabIndex = 1
        Me.btnHello.Text = "Hello"
        '
        'btnGoodbye
        '
        Me.btnGoodbye.Location = New System.Drawing.Point(39, 105)
        Me.btnGoodbye.Name = "btnGoodbye"
        Me.btnGoodbye.TabIndex = 2
        Me.btnGoodbye.Text = "Goodbye"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(160, 161)
        Me.Controls.Add(Me.btnGoodbye)
        Me.Controls.Add(Me.btnHello)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnHello As System.Windows.Forms.Button
    Friend WithEvents btnGoodbye As System.Windows.Forms.Button

End Class
