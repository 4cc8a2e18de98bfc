''' <summary>
''' Opens the C1TextBoxCurserError form and checks its picture, right-to-left layout and start
''' focus, then clicks Button1 and expects txtItemNo in regular 10-point Tahoma with focus back.
''' </summary>
Public Class C1TextBoxCurserErrorTests

    <Fact>
    Public Sub MainWindowShowsPictureAndFocusesRightToLeftTextBox()
        Using form As New C1TextBoxCurserError()
            form.Show()
            ' DoEvents runs pending window messages so focus settles before it is checked.
            Application.DoEvents()
            Assert.NotNull(form.PictureBox1.Image)
            Assert.Equal(RightToLeft.Yes, form.txtItemNo.RightToLeft)
            Assert.True(form.txtItemNo.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyFontSetsTahomaTenAndGivesFocusBack()
        Using form As New C1TextBoxCurserError()
            form.Show()
            form.Button1.Focus()
            ' Focus must first leave txtItemNo, so the later Focused check proves the click
            ' restored it.
            Assert.False(form.txtItemNo.Focused)
            form.Button1.PerformClick()
            Assert.Equal("Tahoma", form.txtItemNo.Font.OriginalFontName)
            Assert.Equal(10.0F, form.txtItemNo.Font.SizeInPoints)
            Assert.Equal(FontStyle.Regular, form.txtItemNo.Font.Style)
            Assert.True(form.txtItemNo.Focused)
        End Using
    End Sub
End Class
