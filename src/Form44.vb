''' <summary>
''' Grade picker of Form22: Form4's list, with OK copying the chosen grade into Form22.
''' </summary>
Public Class Form44
    Inherits Form4

    ''' <summary>
    ''' This override has no Handles clause of its own, yet it runs on a click: Form4 wires
    ''' Button1.Click to the overridable method, and the call dispatches to this override.
    ''' </summary>
    Protected Overrides Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        ' rot.Text and srow are set together by a row click, so a non-empty rot means srow names a
        ' real row.
        If rot.Text = "" Then
            MsgBox("قم باختيار رتبة الموظف  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Form22.TextBox2.Text = rot.Text
        Form22.Label6.Text = DataGridView1.Item(2, srow).Value
        Form22.Label7.Text = DataGridView1.Item(3, srow).Value
        Form22.Label8.Text = DataGridView1.Item(4, srow).Value
        ' With "##,##,###.00" the commas only turn on grouping in threes, with the current
        ' culture's separators, so 1234567.5 becomes 1,234,567.50.
        Form22.sbtext.Text = CDbl(DataGridView1.Item(5, srow).Value).ToString("##,##,###.00")
        Dim joza As Double = DataGridView1.Item(6, srow).Value
        ' The zero case is spelled out because 0 in this format gives just ".00", since the #
        ' places print no leading digit.
        Form22.joza.Text = If(joza = 0, "0,00", joza.ToString("##,##,###.00"))
        Form22.p1.Text = DataGridView1.Item(7, srow).Value
        Form22.p2.Text = DataGridView1.Item(8, srow).Value
        Form22.p3.Text = DataGridView1.Item(9, srow).Value
        Form22.p4.Text = DataGridView1.Item(10, srow).Value
        Form22.p5.Text = DataGridView1.Item(11, srow).Value
        Form22.p6.Text = DataGridView1.Item(12, srow).Value
        Form22.p7.Text = DataGridView1.Item(13, srow).Value
        Form22.p8.Text = DataGridView1.Item(14, srow).Value
        Form22.p9.Text = DataGridView1.Item(15, srow).Value
        Form22.p10.Text = DataGridView1.Item(16, srow).Value
        ' The echelon fields are cleared so that an echelon is picked again for the new grade.
        Form22.exp.Text = "0,00"
        Form22.dara.Text = "0"
        ' These run only after every field above is filled, so they see the new grade.
        Form22.data2()
        Form22.data3()
        Me.Close()
        Form22.Show()
    End Sub
End Class
