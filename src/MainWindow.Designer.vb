<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainWindow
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
        Me.arraymaker_btn = New System.Windows.Forms.Button()
        Me.ccg_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'arraymaker_btn
        '
        Me.arraymaker_btn.Location = New System.Drawing.Point(12, 12)
        Me.arraymaker_btn.Name = "arraymaker_btn"
        Me.arraymaker_btn.Size = New System.Drawing.Size(167, 36)
        Me.arraymaker_btn.TabIndex = 0
        Me.arraymaker_btn.Text = "ArrayMaker"
        Me.arraymaker_btn.UseVisualStyleBackColor = True
        '
        'ccg_btn
        '
        Me.ccg_btn.Location = New System.Drawing.Point(12, 54)
        Me.ccg_btn.Name = "ccg_btn"
        Me.ccg_btn.Size = New System.Drawing.Size(167, 36)
        Me.ccg_btn.TabIndex = 1
        Me.ccg_btn.Text = "Color code generator"
        Me.ccg_btn.UseVisualStyleBackColor = True
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(191, 102)
        Me.Controls.Add(Me.ccg_btn)
        Me.Controls.Add(Me.arraymaker_btn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "MainWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "svrmgr"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents arraymaker_btn As System.Windows.Forms.Button
    Friend WithEvents ccg_btn As System.Windows.Forms.Button
End Class
