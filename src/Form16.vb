Imports System.Data.OleDb
''' <summary>
''' The employer's details, the first row of tb2, which the attestation, the information sheet, the
''' certificate and the annual statement print.
''' </summary>
Public Class Form16
    ''' <summary>
    ''' Each form instance gets its own connection, which is opened and closed around each query
    ''' instead of being held open.
    ''' </summary>
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    Dim dp As OleDbDataAdapter
    Dim id As Integer

    ''' <summary>
    ''' Only the first row of tb2 is shown. If tb2 is empty, Rows(0) throws, and a DBNull in any of
    ''' columns 1 to 7 throws when it is assigned to Text.
    ''' </summary>
    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con.Open()
        dp = New OleDbDataAdapter("Select * From tb2 ", con)
        Dim ds As New DataSet
        dp.Fill(ds, "tb2")
        con.Close()
        ' Column 0 is kept as the key used by the WHERE clause when saving.
        id = ds.Tables(0).Rows(0).Item(0)
        nomh.Text = ds.Tables(0).Rows(0).Item(1)
        neh.Text = ds.Tables(0).Rows(0).Item(2)
        nh.Text = ds.Tables(0).Rows(0).Item(3)
        adresh.Text = ds.Tables(0).Rows(0).Item(4)
        wilaya.Text = ds.Tables(0).Rows(0).Item(5)
        daira.Text = ds.Tables(0).Rows(0).Item(6)
        commune.Text = ds.Tables(0).Rows(0).Item(7)
    End Sub

    ''' <summary>
    ''' All seven fields are written back to the row loaded at startup, whether or not they changed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim cmd As New OleDbCommand
        cmd.Connection = con
        con.Open()
        ' OLE DB ignores the @ names and binds by position, so the AddWithValue calls below follow
        ' the order of the markers here, with id last for the WHERE.
        cmd.CommandText = "update tb2 set nomh=@nomh,neh=@neh,nh=@nh,adresh=@adresh,wilaya=@wilaya,daira=@daira,commune=@commune where id=@id"
        cmd.Parameters.AddWithValue("@nomh", nomh.Text)
        cmd.Parameters.AddWithValue("@neh", neh.Text)
        cmd.Parameters.AddWithValue("@nh", nh.Text)
        cmd.Parameters.AddWithValue("@adresh", adresh.Text)
        cmd.Parameters.AddWithValue("@wilaya", wilaya.Text)
        cmd.Parameters.AddWithValue("@daira", daira.Text)
        cmd.Parameters.AddWithValue("@commune", commune.Text)
        cmd.Parameters.AddWithValue("@id", id)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        con.Close()
        MsgBox("تم حفظ معلومات الهيئة المستخدمة بنجاح", MsgBoxStyle.Information, "renvafen message")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' However the screen is left, Form7 reads the employer again and comes back.
    ''' </summary>
    Private Sub Form16_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' datahome runs before Show, so the reloaded values are already in place when Form7
        ' appears.
        Form7.datahome()
        Form7.Show()
    End Sub
End Class
