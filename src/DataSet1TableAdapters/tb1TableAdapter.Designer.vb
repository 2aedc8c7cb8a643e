Namespace DataSet1TableAdapters
    
    Partial Public Class tb1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal n As Global.System.Nullable(Of Short),  _
                    ByVal noma As String,  _
                    ByVal prea As String,  _
                    ByVal nomf As String,  _
                    ByVal pref As String,  _
                    ByVal lieun As String,  _
                    ByVal daten As String,  _
                    ByVal nemp As String,  _
                    ByVal sfam As String,  _
                    ByVal nbre As String,  _
                    ByVal ccp As String,  _
                    ByVal datee As String,  _
                    ByVal dates As String,  _
                    ByVal nss As String,  _
                    ByVal adre As String,  _
                    ByVal cho As String,  _
                    ByVal silke As String,  _
                    ByVal roteba As String,  _
                    ByVal categorie As Global.System.Nullable(Of Short),  _
                    ByVal echlant As Global.System.Nullable(Of Short),  _
                    ByVal postes As String,  _
                    ByVal postem As Global.System.Nullable(Of Single),  _
                    ByVal sb As Global.System.Nullable(Of Single),  _
                    ByVal fami As Global.System.Nullable(Of Single),  _
                    ByVal exp As Global.System.Nullable(Of Short),  _
                    ByVal expm As Global.System.Nullable(Of Single),  _
                    ByVal idr As Global.System.Nullable(Of Single),  _
                    ByVal deu As Global.System.Nullable(Of Single),  _
                    ByVal monreg As Global.System.Nullable(Of Single),  _
                    ByVal monact As Global.System.Nullable(Of Single),  _
                    ByVal monadm As Global.System.Nullable(Of Single),  _
                    ByVal montech As Global.System.Nullable(Of Single),  _
                    ByVal monrisque As Global.System.Nullable(Of Single),  _
                    ByVal mondom As Global.System.Nullable(Of Single),  _
                    ByVal moninsp As Global.System.Nullable(Of Single),  _
                    ByVal mondoc As Global.System.Nullable(Of Single),  _
                    ByVal ftravail As Global.System.Nullable(Of Single),  _
                    ByVal joza As Global.System.Nullable(Of Single),  _
                    ByVal total As Global.System.Nullable(Of Single),  _
                    ByVal ss As Global.System.Nullable(Of Single),  _
                    ByVal impp As Global.System.Nullable(Of Single),  _
                    ByVal ne As Global.System.Nullable(Of Single),  _
                    ByVal bpri As Global.System.Nullable(Of Single),  _
                    ByVal spri As Global.System.Nullable(Of Single),  _
                    ByVal irgpri As Global.System.Nullable(Of Single),  _
                    ByVal monpri As Global.System.Nullable(Of Single),  _
                    ByVal ncho As Global.System.Nullable(Of Short),  _
                    ByVal p1 As Global.System.Nullable(Of Short),  _
                    ByVal p2 As Global.System.Nullable(Of Short),  _
                    ByVal p3 As Global.System.Nullable(Of Short),  _
                    ByVal p4 As Global.System.Nullable(Of Short),  _
                    ByVal p5 As Global.System.Nullable(Of Short),  _
                    ByVal p6 As Global.System.Nullable(Of Short),  _
                    ByVal p7 As Global.System.Nullable(Of Short),  _
                    ByVal p8 As Global.System.Nullable(Of Short),  _
                    ByVal p9 As Global.System.Nullable(Of Short),  _
                    ByVal p10 As Global.System.Nullable(Of Short)) As Integer
            If (n.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(n.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (noma Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(noma,String)
            End If
            If (prea Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(prea,String)
            End If
            If (nomf Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(nomf,String)
            End If
            If (pref Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(pref,String)
            End If
            If (lieun Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(lieun,String)
            End If
            If (daten Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(daten,String)
            End If
            If (nemp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(nemp,String)
            End If
            If (sfam Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(sfam,String)
            End If
            If (nbre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(nbre,String)
            End If
            If (ccp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ccp,String)
            End If
            If (datee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(datee,String)
            End If
            If (dates Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(dates,String)
            End If
            If (nss Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(nss,String)
            End If
            If (adre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(adre,String)
            End If
            If (cho Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(cho,String)
            End If
            If (silke Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(silke,String)
            End If
            If (roteba Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(roteba,String)
            End If
            If (categorie.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(categorie.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (echlant.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(echlant.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (postes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(postes,String)
            End If
            If (postem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(postem.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (sb.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(sb.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (fami.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(fami.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (exp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(exp.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (expm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(expm.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (idr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(idr.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (deu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(deu.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (monreg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(monreg.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (monact.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(monact.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (monadm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(monadm.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (montech.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(montech.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (monrisque.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(monrisque.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (mondom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(mondom.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (moninsp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(moninsp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (mondoc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(mondoc.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (ftravail.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ftravail.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (joza.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(joza.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (total.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(total.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (ss.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ss.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (impp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(impp.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ne.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ne.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (bpri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(bpri.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (spri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(spri.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (irgpri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(irgpri.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (monpri.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(monpri.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (ncho.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ncho.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (p1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(p1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(p2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (p3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(p3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (p4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(p4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(p5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (p6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(p6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(p7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (p8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(p8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (p9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(p9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (p10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(p10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
