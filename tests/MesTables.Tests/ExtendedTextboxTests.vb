Public Class ExtendedTextboxTests

    Private Shared Function Refused(box As ExtendedTextbox, key As Char) As Boolean
        Dim press As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", press)
        Return press.Handled
    End Function

    <Fact>
    Public Sub NumbersOnly_LetsDigitsAndEditingKeysThrough_AndTheSeparatorOnlyWhereAllowed()
        Using form As Frm_main = ShowForm()
            Dim group As Char = Globalization.NumberFormatInfo.CurrentInfo.NumberGroupSeparator(0)
            Dim decimalPoint As Char = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator(0)
            For Each box As ExtendedTextbox In {form.TxtBxAnswer, form.exttxbxNbreItemsLimited}
                Assert.True(Refused(box, "a"c))
                Assert.True(Refused(box, "-"c))
                Assert.True(Refused(box, decimalPoint))
                Assert.False(Refused(box, "7"c))
                Assert.False(Refused(box, ChrW(8)))
            Next
            ' Only the answer box takes the thousands separator.
            Assert.False(Refused(form.TxtBxAnswer, group))
            Assert.True(Refused(form.exttxbxNbreItemsLimited, group))
        End Using
    End Sub

    <Fact>
    Public Sub TrimSpaces_OnLeave_HighlightText_OnFocus()
        Using form As Frm_main = ShowForm()
            form.exttxbxNbreItemsLimited.Text = " 12 "
            Raise(form.exttxbxNbreItemsLimited, "OnLeave", EventArgs.Empty)
            Assert.Equal("12", form.exttxbxNbreItemsLimited.Text)
            ' The answer box keeps its spaces.
            form.TxtBxAnswer.Text = " 3"
            Raise(form.TxtBxAnswer, "OnLeave", EventArgs.Empty)
            Assert.Equal(" 3", form.TxtBxAnswer.Text)

            Dim box As ExtendedTextbox = form.exttxbxNbreItemsLimited
            Raise(box, "OnGotFocus", EventArgs.Empty)
            Assert.Equal(2, box.SelectionLength)
            ' The click that gave the focus placed the caret after the text: its mouse-up selects all.
            Dim click As New MouseEventArgs(MouseButtons.Left, 1, box.Width - 3, 3, 0)
            Raise(box, "OnMouseDown", click) : Raise(box, "OnMouseUp", click)
            Assert.Equal(2, box.SelectionLength)
            ' A later click, or one after a focus given by the keyboard, places the caret; the pauses
            ' keep two clicks from making a double click.
            Dim pause As Double = SystemInformation.DoubleClickTime / 1000 + 0.1
            Pump(pause)
            Raise(box, "OnMouseDown", click) : Raise(box, "OnMouseUp", click)
            Assert.Equal(0, box.SelectionLength)
            Raise(box, "OnGotFocus", EventArgs.Empty)
            Pump(pause)
            Raise(box, "OnMouseDown", click) : Raise(box, "OnMouseUp", click)
            Assert.Equal(0, box.SelectionLength)
        End Using
    End Sub
End Class
