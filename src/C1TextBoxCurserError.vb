''' <summary>
''' Form that makes txtItemNo right-to-left when it loads and switches the box to 10-point Tahoma
''' whenever Button1 is clicked.
''' </summary>
Public Class C1TextBoxCurserError

    Private Sub C1TextBoxCurserError_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtItemNo.RightToLeft = Windows.Forms.RightToLeft.Yes
        txtItemNo.Focus()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.txtItemNo.Font = New Font("Tahoma", 10, FontStyle.Regular)
        ' Clicking Button1 takes focus, so this hands it back to the text box.
        txtItemNo.Focus()
    End Sub
End Class
