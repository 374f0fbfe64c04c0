<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatusControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.statusVar = New System.Windows.Forms.Label()
        Me.statusValue = New System.Windows.Forms.TextBox()
        Me.statusValueBar = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'statusVar
        '
        Me.statusVar.Location = New System.Drawing.Point(3, 0)
        Me.statusVar.Name = "statusVar"
        Me.statusVar.Size = New System.Drawing.Size(122, 23)
        Me.statusVar.TabIndex = 0
        Me.statusVar.Text = "[statusVar]"
        Me.statusVar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'statusValue
        '
        Me.statusValue.Location = New System.Drawing.Point(131, 3)
        Me.statusValue.Name = "statusValue"
        Me.statusValue.ReadOnly = True
        Me.statusValue.Size = New System.Drawing.Size(164, 20)
        Me.statusValue.TabIndex = 1
        '
        'statusValueBar
        '
        Me.statusValueBar.Location = New System.Drawing.Point(131, 3)
        Me.statusValueBar.Name = "statusValueBar"
        Me.statusValueBar.Size = New System.Drawing.Size(163, 20)
        Me.statusValueBar.TabIndex = 2
        Me.statusValueBar.Visible = False
        '
        'StatusControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.statusValueBar)
        Me.Controls.Add(Me.statusValue)
        Me.Controls.Add(Me.statusVar)
        Me.Name = "StatusControl"
        Me.Size = New System.Drawing.Size(298, 29)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents statusVar As System.Windows.Forms.Label
    Friend WithEvents statusValue As System.Windows.Forms.TextBox
    Friend WithEvents statusValueBar As System.Windows.Forms.ProgressBar

End Class
