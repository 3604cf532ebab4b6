''' <summary>
''' Lets the user pick a color and an alpha value, then shows them as C-style text: a #define with
''' an RGBA hex value, an embed #define with RGB hex in braces, a bare hex code, and a decimal list.
''' The color is kept in PictureBox1.BackColor and the alpha in APLHA_BAR.Value. Picking, renaming
''' and scrolling all call UpdateBoxes, which rebuilds every output from that shared state.
''' </summary>
Public Class CCG
    Private Sub CCG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Focus() 'force focus kills the mousescroll update
    End Sub

    Private Sub PICK_BTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PICK_BTN.Click
        ColorDialog1.ShowDialog()
        PictureBox1.BackColor = ColorDialog1.Color
        EXAMPLE_LBL.ForeColor = ColorDialog1.Color
        'update check
        If (CheckBox1.Checked = True) Then
            ' For a color without a known name, Color.Name returns its ARGB hex digits. Setting
            ' this text fires TextChanged, so UpdateBoxes runs once there and again below.
            ColorName_TB.Text = ColorDialog1.Color.Name
        End If
        UpdateBoxes()

    End Sub
    Function UpdateBoxes()
        ' Example: R=255, G=128, B=0, alpha 200 and name "orange" give "#define COL_ORANGE
        ' 0xFF8000C8" and "#define EMBED_ORANGE {FF8000}".
        DEFINE_TB.Text = "#define COL_" & ColorName_TB.Text.ToUpper() & " 0x" & ToHexColor(PictureBox1.BackColor, APLHA_BAR.Value)
        EMBED_TB.Text = "#define EMBED_" & ColorName_TB.Text.ToUpper() & " {" & ToHexColor(PictureBox1.BackColor, -1) & "}"
        HEXCODE_TB.Text = "0x" & ToHexColor(PictureBox1.BackColor, APLHA_BAR.Value)
        RGB_TB.Text = PictureBox1.BackColor.R & ", " & PictureBox1.BackColor.G & ", " & PictureBox1.BackColor.B & ", " & APLHA_BAR.Value
        Return True
    End Function

    Private Sub DEFINE_TB_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DEFINE_TB.MouseDoubleClick
        DEFINE_TB.SelectAll()
        ' Selecting everything first makes Copy put the whole text on the clipboard. Deselecting
        ' afterwards restores the box's normal look.
        DEFINE_TB.Copy()
        DEFINE_TB.DeselectAll()
    End Sub

    Private Sub HEXCODE_TB_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HEXCODE_TB.MouseDoubleClick
        HEXCODE_TB.SelectAll()
        HEXCODE_TB.Copy()
        HEXCODE_TB.DeselectAll()
    End Sub
    Private Sub EMBED_TB_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EMBED_TB.MouseDoubleClick
        EMBED_TB.SelectAll()
        EMBED_TB.Copy()
        EMBED_TB.DeselectAll()
    End Sub
    Private Sub RGB_TB_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RGB_TB.MouseDoubleClick
        RGB_TB.SelectAll()
        RGB_TB.Copy()
        RGB_TB.DeselectAll()
    End Sub


    Private Sub ColorName_TB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorName_TB.TextChanged
        ' An empty name skips the update, so the outputs keep the last non-empty name.
        If ColorName_TB.Text <> "" Then
            UpdateBoxes()
        End If
    End Sub
    ''' <summary>
    ''' Hex gives uppercase digits with no padding, so single-digit values get a leading zero and
    ''' each channel always takes two characters. Passing -1 as the alpha leaves the alpha out of
    ''' the result.
    ''' </summary>
    Private Function ToHexColor(ByVal ColorVal As Color, ByVal AlphaVal As Integer) As String

        Dim red_str = Hex(ColorVal.R)
        Dim green_str = Hex(ColorVal.G)
        Dim blue_str = Hex(ColorVal.B)
        Dim alpha_str = Hex(AlphaVal)

        If (red_str.Length = 1) Then
            red_str = red_str.Insert(0, "0")
        End If
        If (green_str.Length = 1) Then
            green_str = green_str.Insert(0, "0")
        End If
        If (blue_str.Length = 1) Then
            blue_str = blue_str.Insert(0, "0")
        End If
        If (alpha_str.Length = 1) Then
            alpha_str = alpha_str.Insert(0, "0")
        End If

        If AlphaVal = -1 Then
            Return red_str & green_str & blue_str
        Else
            Return red_str & green_str & blue_str & alpha_str
        End If
    End Function

    Private Sub APLHA_BAR_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APLHA_BAR.Scroll
        If (CheckBox2.Checked = True) Then
            ' Form opacity runs from 0 to 1. Dividing by 255 maps the bar onto that range; for
            ' example, 128 gives about 0.50.
            Me.Opacity = (APLHA_BAR.Value / 255) * 100 * 0.01
        End If

        UpdateBoxes()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If (CheckBox2.Checked <> True) Then
            ' Unchecking restores full opacity, 1.0.
            Me.Opacity = 100 * 0.01
        End If
    End Sub
End Class
