''' <summary>
''' Lets the user into Form7 only after a fixed password is typed into pass. Clicking Button1 and
''' pressing Enter in the box run the same check. A match hides this form and shows Form7; a
''' mismatch shows a message, clears the box and puts focus back in it.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If pass.Text = "2013" Then
            Me.Hide()
            Form7.Show()
        Else
            MsgBox("كلمة المرور خاطئة  ", MsgBoxStyle.Information, "renvafen message ")
            pass.Text = ""
            pass.Select()
        End If
    End Sub

    Private Sub pass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles pass.KeyDown
        If e.KeyCode = Keys.Enter Then

            If pass.Text = "2013" Then
                Me.Hide()
                Form7.Show()
            Else
                MsgBox("كلمة المرور خاطئة  ", MsgBoxStyle.Information, "renvafen message ")
                pass.Text = ""
                pass.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Focus starts in the password box, so the user can type and press Enter without clicking.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pass.Select()
    End Sub
End Class
