'Convert (Replace) and Convert (Append), then the rules that each row rests on.
Public Class ArrayMakerTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test works on its own
    ''' ArrayMaker form, and Dispose frees it afterwards.
    ''' </summary>
    Private ReadOnly Maker As New Global.svrmgr.ArrayMaker()

    Public Sub New()
        Maker.Show()
        ' Both combos start at index 0, which the Replace and Append tests depend on; only the
        ' Method2 test switches them to 1.
        Maker.input_combo.SelectedIndex = 0
        Maker.output_combo.SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub ReplaceWritesTheWholeArray()
        ' Worked example: "Soda can - 1200$" becomes { "Soda can " , 1200 }, keeping the space
        ' before " - " and dropping the "$". "9,999,999$" also loses its commas, giving 9999999.
        ' The last row gets no trailing comma.
        Maker.input_box.Text = "Soda can - 1200$" & vbCrLf & "Trollface - 9,999,999$"
        Maker.clear_btn.PerformClick()
        Assert.Equal("new MyArray[][] =" & vbCrLf & "{" & vbCrLf &
                     vbTab & "{ ""Soda can "" ,  1200 }," & vbCrLf &
                     vbTab & "{ ""Trollface "" ,  9999999 }" & vbCrLf & "};", Maker.output_box.Text)
    End Sub

    <Fact>
    Public Sub AppendJoinsTheRowsToTheExistingArray()
        Maker.input_box.Text = "Soda can - 1200$"
        ' Replace builds a one-row array first. Append then adds a comma to that row and puts the
        ' new row before the closing "};".
        Maker.clear_btn.PerformClick()
        Maker.input_box.Text = "Gold Foil - 50$"
        Maker.convert_btn.PerformClick()
        Assert.Equal("new MyArray[][] =" & vbCrLf & "{" & vbCrLf &
                     vbTab & "{ ""Soda can "" ,  1200 }," & vbCrLf &
                     vbTab & "{ ""Gold Foil "" ,  50 }" & vbCrLf & "};", Maker.output_box.Text)
    End Sub

    <Fact>
    Public Sub Method2BothWays_SkipsLinesWithoutSeparator_StripsOnlyTheNumber()
        ' With index 1 on both combos the number leads in the input and in the output. The header
        ' line without " - " is dropped, and "$" inside "Soda$ can" is kept because only the
        ' number part is stripped.
        Maker.input_combo.SelectedIndex = 1
        Maker.output_combo.SelectedIndex = 1
        Maker.input_box.Text = "Header without it" & vbCrLf & "9,999$ - Soda$ can"
        Maker.clear_btn.PerformClick()
        Assert.Equal("new MyArray[][] =" & vbCrLf & "{" & vbCrLf &
                     vbTab & "{ 9999  , "" Soda$ can"" }" & vbCrLf & "};", Maker.output_box.Text)
    End Sub

    <Fact>
    Public Sub AppendOntoTextWithoutArrayEndAddsRowsAndEnd()
        ' On empty output, Append writes no header. A line without a separator adds only a newline
        ' and "};", while a valid line adds the row and then "};".
        Maker.output_box.Text = ""
        Maker.input_box.Text = "No separator here"
        Maker.convert_btn.PerformClick()
        Assert.Equal(vbCrLf & "};", Maker.output_box.Text)
        Maker.output_box.Text = ""
        Maker.input_box.Text = "Soda can - 1200$"
        Maker.convert_btn.PerformClick()
        Assert.Equal(vbTab & "{ ""Soda can "" ,  1200 }" & vbCrLf & "};", Maker.output_box.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Maker.Dispose()
    End Sub
End Class
