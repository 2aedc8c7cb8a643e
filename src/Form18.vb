''' <summary>
''' The year of the annual statement; Form13 reads anee and closes this form when it closes.
''' </summary>
Public Class Form18

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If anee.Text = "" Then
            MsgBox("أدخل السنة  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Form13.d22 = CInt(Form7.nemp.Text)
        Me.Hide()
        Form13.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Form18_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Form7.Show()
    End Sub
End Class
