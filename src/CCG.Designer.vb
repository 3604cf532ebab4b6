<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CCG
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CCG))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EXAMPLE_LBL = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ColorName_TB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RGB_TB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HEXCODE_TB = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DEFINE_TB = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EMBED_TB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.APLHA_BAR = New System.Windows.Forms.TrackBar()
        Me.color_tb = New System.Windows.Forms.TextBox()
        Me.PICK_BTN = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APLHA_BAR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(15, 243)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(562, 49)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'EXAMPLE_LBL
        '
        Me.EXAMPLE_LBL.AutoSize = True
        Me.EXAMPLE_LBL.BackColor = System.Drawing.SystemColors.GrayText
        Me.EXAMPLE_LBL.Font = New System.Drawing.Font("Corbel", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EXAMPLE_LBL.Location = New System.Drawing.Point(188, 204)
        Me.EXAMPLE_LBL.Name = "EXAMPLE_LBL"
        Me.EXAMPLE_LBL.Size = New System.Drawing.Size(389, 36)
        Me.EXAMPLE_LBL.TabIndex = 1
        Me.EXAMPLE_LBL.Text = "Example of your selected Color."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Enter color name:"
        '
        'ColorName_TB
        '
        Me.ColorName_TB.Location = New System.Drawing.Point(15, 83)
        Me.ColorName_TB.Name = "ColorName_TB"
        Me.ColorName_TB.Size = New System.Drawing.Size(208, 20)
        Me.ColorName_TB.TabIndex = 3
        Me.ColorName_TB.Text = "White"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Red, Green, Blue, Alpha:"
        '
        'RGB_TB
        '
        Me.RGB_TB.Location = New System.Drawing.Point(15, 122)
        Me.RGB_TB.Name = "RGB_TB"
        Me.RGB_TB.Size = New System.Drawing.Size(208, 20)
        Me.RGB_TB.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(15, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Hex code:"
        '
        'HEXCODE_TB
        '
        Me.HEXCODE_TB.Location = New System.Drawing.Point(15, 161)
        Me.HEXCODE_TB.Name = "HEXCODE_TB"
        Me.HEXCODE_TB.Size = New System.Drawing.Size(208, 20)
        Me.HEXCODE_TB.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(252, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "#define COL_NAME HEX"
        '
        'DEFINE_TB
        '
        Me.DEFINE_TB.Location = New System.Drawing.Point(255, 83)
        Me.DEFINE_TB.Name = "DEFINE_TB"
        Me.DEFINE_TB.Size = New System.Drawing.Size(322, 20)
        Me.DEFINE_TB.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(252, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(197, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "#define ECOL_NAME {HEX} (No Alpha)"
        '
        'EMBED_TB
        '
        Me.EMBED_TB.Location = New System.Drawing.Point(255, 122)
        Me.EMBED_TB.Name = "EMBED_TB"
        Me.EMBED_TB.Size = New System.Drawing.Size(322, 20)
        Me.EMBED_TB.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(252, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Transparency Level: -/+"
        '
        'APLHA_BAR
        '
        Me.APLHA_BAR.LargeChange = 20
        Me.APLHA_BAR.Location = New System.Drawing.Point(369, 161)
        Me.APLHA_BAR.Maximum = 255
        Me.APLHA_BAR.Minimum = 20
        Me.APLHA_BAR.Name = "APLHA_BAR"
        Me.APLHA_BAR.Size = New System.Drawing.Size(208, 45)
        Me.APLHA_BAR.TabIndex = 13
        Me.APLHA_BAR.Value = 255
        '
        'color_tb
        '
        Me.color_tb.Location = New System.Drawing.Point(12, 25)
        Me.color_tb.Name = "color_tb"
        Me.color_tb.Size = New System.Drawing.Size(208, 20)
        Me.color_tb.TabIndex = 3
        '
        'PICK_BTN
        '
        Me.PICK_BTN.ForeColor = System.Drawing.Color.Black
        Me.PICK_BTN.Location = New System.Drawing.Point(15, 204)
        Me.PICK_BTN.Name = "PICK_BTN"
        Me.PICK_BTN.Size = New System.Drawing.Size(167, 36)
        Me.PICK_BTN.TabIndex = 14
        Me.PICK_BTN.Text = "Pick Color"
        Me.PICK_BTN.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(12, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(208, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(105, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(358, 39)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "                                                       INFO:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1) Double-Click" & _
            " on any text-Box to copy it to the clipboard." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2) Transparency" & _
            " is only supported by 3D TextLabels/TextDraws and such."
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(128, 66)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox1.TabIndex = 17
        Me.CheckBox1.Text = "Try Auto-name"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(255, 180)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox2.TabIndex = 18
        Me.CheckBox2.Text = "Preview"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CCG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(588, 298)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PICK_BTN)
        Me.Controls.Add(Me.EXAMPLE_LBL)
        Me.Controls.Add(Me.APLHA_BAR)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.EMBED_TB)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DEFINE_TB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.HEXCODE_TB)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.RGB_TB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ColorName_TB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CCG"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Color code generator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APLHA_BAR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents EXAMPLE_LBL As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorName_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RGB_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HEXCODE_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DEFINE_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EMBED_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents APLHA_BAR As System.Windows.Forms.TrackBar
    Friend WithEvents color_tb As System.Windows.Forms.TextBox
    Friend WithEvents PICK_BTN As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
End Class
