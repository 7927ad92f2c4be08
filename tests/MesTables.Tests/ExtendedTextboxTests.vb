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

            Raise(form.exttxbxNbreItemsLimited, "OnGotFocus", EventArgs.Empty)
            Assert.Equal(2, form.exttxbxNbreItemsLimited.SelectionLength)
        End Using
    End Sub
End Class
