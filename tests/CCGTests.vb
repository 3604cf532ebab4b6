'The Color code generator's boxes, opacity and clipboard.
Public Class CCGTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh CCG form, disposed after the test.
    ''' </summary>
    Private ReadOnly Generator As New Global.svrmgr.CCG()

    Public Sub New()
        Generator.Show()
    End Sub

    ' Sets the dialog's colour, then closes the dialog that Pick Color opens; the code reads the colour either way.
    Private Sub PickColor(ByVal picked As Color)
        Generator.ColorDialog1.Color = picked
        ' Tick comes from the form timer's message loop, which the modal dialog keeps pumping. It
        ' therefore fires while PerformClick is still blocked waiting for the dialog.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' The timer stops first so the close runs only once.
                                    closer.Stop()
                                    Application.OpenForms(Application.OpenForms.Count - 1).Close()
                                End Sub
        closer.Start()
        ' This call returns only after the timer has closed the dialog.
        Generator.PICK_BTN.PerformClick()
    End Sub

    Private Sub ScrollAlphaTo(ByVal value As Integer)
        ' Setting Value does not raise Scroll, so the protected OnScroll is invoked through
        ' reflection to run the form's handler.
        Generator.APLHA_BAR.Value = value
        Generator.APLHA_BAR.GetType().GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Generator.APLHA_BAR, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub PickColorFillsSwatchNameAndBoxes()
        ' Alpha 200 is 0xC8, the last byte of 0xFF0800C8 and the fourth RGB value. The name
        ' "ffff0800" is the colour's ARGB in lowercase, and the define names use it in uppercase.
        Generator.APLHA_BAR.Value = 200
        PickColor(Color.FromArgb(255, 8, 0))
        Assert.Equal(Color.FromArgb(255, 8, 0).ToArgb(), Generator.PictureBox1.BackColor.ToArgb())
        Assert.Equal(Color.FromArgb(255, 8, 0).ToArgb(), Generator.EXAMPLE_LBL.ForeColor.ToArgb())
        Assert.Equal("ffff0800", Generator.ColorName_TB.Text)
        Assert.Equal("#define COL_FFFF0800 0xFF0800C8", Generator.DEFINE_TB.Text)
        Assert.Equal("#define EMBED_FFFF0800 {FF0800}", Generator.EMBED_TB.Text)
        Assert.Equal("0xFF0800C8", Generator.HEXCODE_TB.Text)
        Assert.Equal("255, 8, 0, 200", Generator.RGB_TB.Text)
    End Sub

    <Fact>
    Public Sub NameFollowsIntoDefinesAndEmptyNameKeepsThem()
        ' The default colour is white at full alpha. A typed name goes straight into both defines
        ' in uppercase, and clearing the name leaves the previous defines in place.
        Generator.ColorName_TB.Text = "sky"
        Assert.Equal("#define COL_SKY 0xFFFFFFFF", Generator.DEFINE_TB.Text)
        Assert.Equal("#define EMBED_SKY {FFFFFF}", Generator.EMBED_TB.Text)
        Generator.ColorName_TB.Text = ""
        Assert.Equal("#define COL_SKY 0xFFFFFFFF", Generator.DEFINE_TB.Text)
        Assert.Equal("#define EMBED_SKY {FFFFFF}", Generator.EMBED_TB.Text)
    End Sub

    <Fact>
    Public Sub TransparencySetsAlphaAndPreviewOpacity()
        ' 128 is 0x80, so the hex code ends in 80. While CheckBox2 is ticked, Opacity is 128/255,
        ' about 0.50. Unticking it sets Opacity to 1.0, and later scrolls leave it there.
        ScrollAlphaTo(128)
        Assert.Equal("0xFFFFFF80", Generator.HEXCODE_TB.Text)
        Assert.Equal("#define COL_WHITE 0xFFFFFF80", Generator.DEFINE_TB.Text)
        Assert.Equal("255, 255, 255, 128", Generator.RGB_TB.Text)
        Assert.Equal(128 / 255, Generator.Opacity, 2)
        Generator.CheckBox2.Checked = False
        Assert.Equal(1.0, Generator.Opacity)
        ScrollAlphaTo(64)
        Assert.Equal(1.0, Generator.Opacity)
    End Sub

    <Fact>
    Public Sub DoubleClickCopiesEachCodeBox()
        Generator.ColorName_TB.Text = "sky"
        For Each box In {Generator.DEFINE_TB, Generator.EMBED_TB, Generator.HEXCODE_TB, Generator.RGB_TB}
            ' Clearing the clipboard first stops text left by the previous box from passing the
            ' check.
            Clipboard.Clear()
            ' OnMouseDoubleClick is protected, so it is invoked through reflection with a
            ' two-click left-button event.
            box.GetType().GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)})
            Assert.Equal(box.Text, Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub AutoNameUntickedKeepsTheTypedName()
        ' With CheckBox1 unticked, picking a colour keeps the typed name. The define is the
        ' uppercased name followed by the RGBA value 0080FF plus alpha FF.
        Generator.CheckBox1.Checked = False
        Generator.ColorName_TB.Text = "mine"
        PickColor(Color.FromArgb(0, 128, 255))
        Assert.Equal("mine", Generator.ColorName_TB.Text)
        Assert.Equal("#define COL_MINE 0x0080FFFF", Generator.DEFINE_TB.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Generator.Dispose()
    End Sub
End Class
