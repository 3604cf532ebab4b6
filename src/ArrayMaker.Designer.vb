<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArrayMaker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArrayMaker))
        Me.input_box = New System.Windows.Forms.TextBox()
        Me.output_box = New System.Windows.Forms.TextBox()
        Me.input_combo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.seperator_box = New System.Windows.Forms.TextBox()
        Me.output_combo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.remove_box = New System.Windows.Forms.TextBox()
        Me.convert_btn = New System.Windows.Forms.Button()
        Me.clear_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'input_box
        '
        Me.input_box.Location = New System.Drawing.Point(12, 12)
        Me.input_box.Multiline = True
        Me.input_box.Name = "input_box"
        Me.input_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.input_box.Size = New System.Drawing.Size(637, 186)
        Me.input_box.TabIndex = 0
        Me.input_box.Text = "Paste your things here.." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Example:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Soda can " & _
    "- 1200$" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Portable Computer - 95$" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table Cloth - 1710$" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gold Foil " & _
    "- 50$" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trollface - 9,999,999$"
        '
        'output_box
        '
        Me.output_box.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.output_box.Location = New System.Drawing.Point(12, 231)
        Me.output_box.Multiline = True
        Me.output_box.Name = "output_box"
        Me.output_box.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.output_box.Size = New System.Drawing.Size(637, 214)
        Me.output_box.TabIndex = 1
        Me.output_box.Text = "And output will be given out here.." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Example:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MyArray[][]" & _
    " = {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{""Soda can"", 1200}," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{""Portable Computer"", 95}," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{""Table Cloth"", 1710}," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{""G" & _
    "old Foil"", 50}," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{""Trollface"", 9999999}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "};"
        '
        'input_combo
        '
        Me.input_combo.FormattingEnabled = True
        Me.input_combo.Items.AddRange(New Object() {"Method 1: {""String"", Integer}", "Method 2: {Integer, ""String""}"})
        Me.input_combo.Location = New System.Drawing.Point(12, 204)
        Me.input_combo.Name = "input_combo"
        Me.input_combo.Size = New System.Drawing.Size(211, 21)
        Me.input_combo.TabIndex = 2
        Me.input_combo.Text = "Select Input type:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(229, 207)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Seperator:"
        '
        'seperator_box
        '
        Me.seperator_box.Location = New System.Drawing.Point(291, 204)
        Me.seperator_box.Name = "seperator_box"
        Me.seperator_box.Size = New System.Drawing.Size(37, 20)
        Me.seperator_box.TabIndex = 4
        Me.seperator_box.Text = "-"
        Me.seperator_box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'output_combo
        '
        Me.output_combo.FormattingEnabled = True
        Me.output_combo.Items.AddRange(New Object() {"Method 1: {""String"", Integer}", "Method 2: {Integer, ""String""}"})
        Me.output_combo.Location = New System.Drawing.Point(437, 204)
        Me.output_combo.Name = "output_combo"
        Me.output_combo.Size = New System.Drawing.Size(212, 21)
        Me.output_combo.TabIndex = 5
        Me.output_combo.Text = "Select Output type:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(334, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Remove:"
        '
        'remove_box
        '
        Me.remove_box.Location = New System.Drawing.Point(390, 205)
        Me.remove_box.Name = "remove_box"
        Me.remove_box.Size = New System.Drawing.Size(41, 20)
        Me.remove_box.TabIndex = 7
        Me.remove_box.Text = ",$"
        Me.remove_box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'convert_btn
        '
        Me.convert_btn.Location = New System.Drawing.Point(334, 451)
        Me.convert_btn.Name = "convert_btn"
        Me.convert_btn.Size = New System.Drawing.Size(113, 27)
        Me.convert_btn.TabIndex = 8
        Me.convert_btn.Text = "Convert (Append)"
        Me.convert_btn.UseVisualStyleBackColor = True
        '
        'clear_btn
        '
        Me.clear_btn.Location = New System.Drawing.Point(218, 451)
        Me.clear_btn.Name = "clear_btn"
        Me.clear_btn.Size = New System.Drawing.Size(110, 27)
        Me.clear_btn.TabIndex = 9
        Me.clear_btn.Text = "Convert (Replace)"
        Me.clear_btn.UseVisualStyleBackColor = True
        '
        'ArrayMaker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 484)
        Me.Controls.Add(Me.clear_btn)
        Me.Controls.Add(Me.convert_btn)
        Me.Controls.Add(Me.remove_box)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.output_combo)
        Me.Controls.Add(Me.seperator_box)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.input_combo)
        Me.Controls.Add(Me.output_box)
        Me.Controls.Add(Me.input_box)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ArrayMaker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArrayMaker BETA - aldaRo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents input_box As System.Windows.Forms.TextBox
    Friend WithEvents output_box As System.Windows.Forms.TextBox
    Friend WithEvents input_combo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents seperator_box As System.Windows.Forms.TextBox
    Friend WithEvents output_combo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents remove_box As System.Windows.Forms.TextBox
    Friend WithEvents convert_btn As System.Windows.Forms.Button
    Friend WithEvents clear_btn As System.Windows.Forms.Button
End Class
