''' <summary>
''' Echelon picker of Form22: Form5's list for Form22's division, with OK setting Form22's echelon.
''' </summary>
Public Class Form55
    Inherits Form5

    ''' <summary>
    ''' Val gives 0 for empty or non-numeric text.
    ''' </summary>
    Protected Overrides Function division() As Integer
        Return Val(Form22.ncho.Text)
    End Function

    Protected Overrides Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        If ok.Text = "" Then
            MsgBox("قم باختيار درجة الموظف  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        If Val(ok.Text) = 0 Then
            Form22.exp.Text = "0,00"
        ElseIf division() = 11 Then
            ' With echelon 3, division 11 gives 3 × 90 × 1.4 = 378.00, and any other division
            ' gives 3 × 45 = 135.00.
            Form22.exp.Text = (Val(ok.Text) * 90 * 1.4).ToString("##,##,###.00")
        Else
            Form22.exp.Text = (Val(ok.Text) * 45).ToString("##,##,###.00")
        End If
        Form22.dara.Text = okk.Text
        ' Unlike Form44, the form is closed and Form22 shown before data2 and data3 run.
        Me.Close()
        Form22.Show()
        Form22.data2()
        Form22.data3()
    End Sub
End Class
