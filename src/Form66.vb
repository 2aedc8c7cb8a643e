''' <summary>
''' Post picker of Form22: Form6's list of posts, with OK setting Form22's post and its amount.
''' </summary>
Public Class Form66
    Inherits Form6

    Protected Overrides Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        If pos.Text = "" Then
            MsgBox("قم باختيار منصب الموظف  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Dim amount As Double = If(Val(postee.Text) = 0, 0, CDbl(postee.Text))
        Form22.poste.Text = If(amount = 0, "0,00", amount.ToString("##,##,###.00"))
        Form22.poss.Text = pos.Text
        Form22.data2()
        Form22.data3()
        Me.Close()
        Form22.Show()
    End Sub
End Class
