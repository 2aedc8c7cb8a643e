Imports System.Data.OleDb

Namespace DataSet1TableAdapters

    Partial Public Class tb1TableAdapter

        ''' <summary>
        ''' Created on the first read of Adapter and reused by every later read.
        ''' </summary>
        Private _adapter As OleDbDataAdapter

        ''' <summary>
        ''' The adapter that Insert fills: its InsertCommand takes the 57 columns of tb1 in order,
        ''' one positional parameter each, on paie.mdb beside the program.
        ''' </summary>
        Protected Friend ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If _adapter Is Nothing Then
                    ' This list fixes both the column names and the parameter order; OLE DB binds
                    ' the ? markers by position, so a column is added or moved here only.
                    Dim columns() As String = Split("n,noma,prea,nomf,pref,lieun,daten,nemp,sfam,nbre,ccp,datee,dates,nss,adre,cho,silke,roteba,categorie,echlant,postes,postem,sb,fami,exp,expm,idr,deu,monreg,monact,monadm,montech,monrisque,mondom,moninsp,mondoc,ftravail,joza,total,ss,impp,ne,bpri,spri,irgpri,monpri,ncho,p1,p2,p3,p4,p5,p6,p7,p8,p9,p10", ",")
                    ' One marker is generated per column, so their count always matches the
                    ' parameters; the connection is created but not opened here.
                    Dim command As New OleDbCommand("INSERT INTO tb1 (" & Join(columns, ",") & ") VALUES (" & Join(Enumerable.Repeat("?", columns.Length).ToArray(), ",") & ")", New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & System.Windows.Forms.Application.StartupPath & "\paie.mdb"))
                    For Each column As String In columns
                        ' Each parameter starts as DBNull; its name only labels it.
                        command.Parameters.AddWithValue("@" & column, DBNull.Value)
                    Next
                    _adapter = New OleDbDataAdapter()
                    ' Only InsertCommand is set; the other commands stay Nothing.
                    _adapter.InsertCommand = command
                End If
                Return _adapter
            End Get
        End Property
    End Class

End Namespace
