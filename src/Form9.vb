Imports System.Data.OleDb
Imports System.Globalization
''' <summary>
''' The period of the attestation of work and salary: page 1 (Form10) prints debt and fint, and
''' page 2 (Form12) lists one row of tb4 for each month of the period.
''' </summary>
Public Class Form9
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    Dim debut, fin As Date

    ''' <summary>
    ''' Reads debt and fint as dd/mm/yyyy; a missing or unreadable date gives the message.
    ''' </summary>
    Function period() As Boolean
        If Date.TryParseExact(debt.Text, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, debut) And
           Date.TryParseExact(fint.Text, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, fin) Then
            Return True
        End If
        MsgBox("أدخل تاريخ بداية ونهاية الفترة على الشكل يوم/شهر/سنة  ", MsgBoxStyle.Information, "renvafen message ")
        Return False
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If period() Then Form10.Show()
    End Sub

    ''' <summary>
    ''' Puts into tb4 the pay subject to social security and its deduction, as Form7 shows them,
    ''' for each month from debt's to fint's; Form12 empties tb4 when it closes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not period() Then Exit Sub
        Dim cmd As New OleDbCommand
        cmd.Connection = con
        con.Open()
        cmd.CommandText = "insert into tb4(annee,n,sb,ss) values (@annee,@n,@sb,@ss)"
        Dim mois As Date = New Date(debut.Year, debut.Month, 1)
        While mois <= fin
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@annee", mois.Year)
            cmd.Parameters.AddWithValue("@n", mois.Month)
            cmd.Parameters.AddWithValue("@sb", CDbl(Form7.monsb.Text))
            cmd.Parameters.AddWithValue("@ss", CDbl(Form7.monss.Text))
            cmd.ExecuteNonQuery()
            mois = mois.AddMonths(1)
        End While
        cmd.Dispose()
        con.Close()
        Me.Hide()
        Form12.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Form9_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Form7.Show()
    End Sub
End Class
