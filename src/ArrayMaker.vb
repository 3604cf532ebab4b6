''' <summary>
''' Turns the lines of separator-delimited text in input_box into rows of a two-element array
''' initializer, written as text to output_box. Each line that holds the separator splits at the
''' separator's first occurrence into a quoted string part and an unquoted numeric part. input_combo
''' sets the order of the two parts on input, and output_combo sets their order on output. clear_btn
''' rebuilds the whole array, while convert_btn reopens an existing array by trimming its closing
''' brace and appends new rows. Closing the form shows MainWindow again.
''' </summary>
Public Class ArrayMaker


    'MODE 2: Replace (Clears the output first)
    Private Sub clear_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear_btn.Click
        ' Starting from an empty box means the header and the closing brace are written exactly
        ' once for this run.
        output_box.Text = ""
        output_box.AppendText("new MyArray[][] =" & vbCrLf & "{" & vbCrLf)
        Dim MyString As String = "Not assigned."
        Dim MySep As String = seperator_box.Text
        Dim MyInt As String = "0"
        ' Lines without the separator are skipped. Only the first occurrence splits a line: with
        ' "=" as the separator and input_combo index 0, "Apple=5=6" gives the string "Apple" and
        ' the number "5=6".
        For Each line As String In input_box.Lines
            If line.Contains(MySep) Then
                If input_combo.SelectedIndex = 0 Then
                    MyString = line.Remove(line.IndexOf(MySep))
                    MyInt = line.Remove(0, line.IndexOf(MySep) + MySep.Length)
                ElseIf input_combo.SelectedIndex = 1 Then
                    MyInt = line.Remove(line.IndexOf(MySep))
                    MyString = line.Remove(0, line.IndexOf(MySep) + MySep.Length)
                End If
                ' Each character listed in remove_box is stripped from the numeric part only, so
                ' with "$," the value "$1,000" becomes "1000".
                For Each chr As Char In remove_box.Text
                    MyInt = MyInt.Replace(chr, "")
                Next
                ' With output_combo index 0, a row reads { "Apple" , 5 } followed by a comma and
                ' CrLf. For the last row, the trim after the loop removes that comma and CrLf.
                If output_combo.SelectedIndex = 0 Then
                    output_box.AppendText(vbTab & "{ " & ControlChars.Quote & MyString & ControlChars.Quote & " , " & MyInt & " }," & vbCrLf)
                ElseIf output_combo.SelectedIndex = 1 Then
                    output_box.AppendText(vbTab & "{ " & MyInt & " , " & ControlChars.Quote & MyString & ControlChars.Quote & " }," & vbCrLf)
                End If
            End If
        Next
        ' Drops the last row's trailing comma and CrLf (3 characters), when a row was written, so
        ' "};" follows the final entry directly.
        If output_box.Text.EndsWith("," & vbCrLf) Then output_box.Text = output_box.Text.Remove(output_box.Text.Length - 3)
        output_box.AppendText(vbCrLf & "};")
    End Sub
    'MODE 1: Append (Removes LAST [};])
    Private Sub convert_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles convert_btn.Click
        'Assuming that you're in an array
        If output_box.Text.EndsWith("};") Then
            ' Trims the closing CrLf and "};" (4 characters) and adds a comma so appended rows
            ' continue the existing array.
            output_box.Text = output_box.Text.Remove(output_box.Text.Length - 4)
            ' Inserting at Text.Length appends, so the text now ends with the last row's "}"
            ' followed by a comma and CrLf, ready for the next row.
            output_box.Text = output_box.Text.Insert(output_box.Text.Length, "," & vbCrLf)
        End If
        ' The split, strip and formatting steps below repeat clear_btn's loop step for step. A
        ' change to the row format must be made in both handlers, or appended rows will not match.
        Dim MyString As String = "Not assigned."
        Dim MySep As String = seperator_box.Text
        Dim MyInt As String = "0"
        For Each line As String In input_box.Lines
            If line.Contains(MySep) Then
                If input_combo.SelectedIndex = 0 Then
                    MyString = line.Remove(line.IndexOf(MySep))
                    MyInt = line.Remove(0, line.IndexOf(MySep) + MySep.Length)
                ElseIf input_combo.SelectedIndex = 1 Then
                    MyInt = line.Remove(line.IndexOf(MySep))
                    MyString = line.Remove(0, line.IndexOf(MySep) + MySep.Length)
                End If
                For Each chr As Char In remove_box.Text
                    MyInt = MyInt.Replace(chr, "")
                Next
                If output_combo.SelectedIndex = 0 Then
                    output_box.AppendText(vbTab & "{ " & ControlChars.Quote & MyString & ControlChars.Quote & " , " & MyInt & " }," & vbCrLf)
                ElseIf output_combo.SelectedIndex = 1 Then
                    output_box.AppendText(vbTab & "{ " & MyInt & " , " & ControlChars.Quote & MyString & ControlChars.Quote & " }," & vbCrLf)
                End If
            End If
        Next
        ' If no line was added, this removes the comma inserted above again, so the reopened array
        ' closes exactly as it did before.
        If output_box.Text.EndsWith("," & vbCrLf) Then output_box.Text = output_box.Text.Remove(output_box.Text.Length - 3)
        output_box.AppendText(vbCrLf & "};")
    End Sub
    
    ''' <summary>
    ''' Closing this form brings the MainWindow form back into view.
    ''' </summary>
    Private Sub ArrayMaker_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainWindow.Show()
    End Sub
End Class
