' Computes a pay slip on the form. data2 turns a base (sbtext plus exp) and the percentage fields
' p1 to p10 into item amounts written to text boxes. data3 sums those items into a gross, takes a
' deduction k and a bracketed tax from IRG2008, and writes the total and the net. When ncho reads
' 11, item amounts are divided by 173.33 and truncated to two decimals, and the gross is rescaled
' by 108.33. In that mode data3 reads back the texts data2 wrote, so data2 must run first.
Imports System.Globalization

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' Each item is the base times its percentage divided by 100. A zero percentage shows the
    ''' literal "0,00", because formatting 0 with "##,##,###.00" prints no leading digit. Only p1 is
    ''' also multiplied by 3 and split into bpri (gross), spri (deduction), irgpri and monpri.
    ''' </summary>
    Sub data2()

        If Val(ncho.Text) = 11 Then

            If CInt(p1.Text) = 0 Then
                monpri.Text = "0,00"

            Else

                ' Truncates at three stages: the percentage product, the value divided by 173.33
                ' kept to two decimals, and the product with 108.33 and 3 kept to two decimals.
                ' Example: base 20000 with p1 at 10 gives 2000, then 11.53, then 3747.13.
                hh = Fix(Fix(Fix((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) / 100 / 173.33 * 100) / 100 * 108.33 * 300) / 100

                ' A value that is a multiple of 5 but not of 10 is raised by 5 before the
                ' deduction is taken, so 3745 becomes 3750. Mod on a Double keeps the fraction, so
                ' 3747.13 falls through to the last branch unchanged.
                If hh Mod 10 = 0 Then
                    tt = hh
                ElseIf hh Mod 5 = 0 Then
                    tt = hh + 5
                Else
                    tt = hh
                End If

                ttt = tt / 100
                ' The deduction is the hundredth rounded to one decimal, times 9, and Math.Round
                ' defaults to round-half-to-even. Example: tt 3750 gives 37.5 and kk 337.5.
                kk = Math.Round(ttt, 1) * 9

                ' monpri is 90 percent of hh minus kk, and irgpri holds the other 10 percent, so
                ' the two add back to hh minus kk.
                monpri.Text = (hh - kk - ((hh - kk) * 0.1)).ToString("##,##,###.00")
                bpri.Text = hh.ToString("##,##,###.00")
                spri.Text = kk.ToString("##,##,###.00")
                irgpri.Text = ((hh - kk) * 0.1).ToString("##,##,###.00")


            End If
        Else


            If CInt(p1.Text) = 0 Then
                monpri.Text = "0,00"

            Else
                ' Outside mode 11 the p1 gross is just base times p1 percent times 3, recomputed
                ' inline in each expression. It gets the same 5/10 adjustment and deduction as
                ' above.
                If (((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3) Mod 10 = 0 Then
                    tt = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3
                ElseIf (((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3) Mod 5 = 0 Then
                    tt = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3 + 5
                Else
                    tt = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3
                End If

                ttt = tt / 100
                kk = Math.Round(ttt, 1) * 9
                monpri.Text = (((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3 - kk - (((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3 - kk) * 0.1).ToString("##,##,###.00")
                bpri.Text = (((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3).ToString("##,##,###.00")
                spri.Text = kk.ToString("##,##,###.00")
                irgpri.Text = ((((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text))) * 0.01) * 3 - kk) * 0.1).ToString("##,##,###.00")


            End If
        End If


        If CInt(p5.Text) = 0 Then
            montech.Text = "0,00"
        Else
            ' In mode 11 the formatted text is read back as a number, divided by 173.33 and
            ' truncated to two decimals, so it depends on that text converting back under the
            ' current culture. Example: base 20000 with p5 at 5 gives 1000.00, then 5.76.
            montech.Text = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p5.Text)) * 0.01)).ToString("##,##,###.00")

            If Val(ncho.Text) = 11 Then
                montech.Text = Fix(montech.Text / 173.33 * 100) / 100
            End If

        End If

        If CInt(p6.Text) = 0 Then
            monrisque.Text = "0,00"
        Else
            monrisque.Text = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p6.Text)) * 0.01)).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then
                monrisque.Text = Fix(monrisque.Text / 173.33 * 100) / 100
            End If
        End If
        If CInt(p2.Text) = 0 Then
            monreg.Text = "0,00"
        Else
            monreg.Text = (((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p2.Text))) * 0.01)).ToString("##,##,###.00")

            If Val(ncho.Text) = 11 Then

                monreg.Text = Fix(monreg.Text / 173.33 * 100) / 100
            End If

        End If

        If CInt(p8.Text) = 0 Then
            moninsp.Text = "0,00"
        Else
            moninsp.Text = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p8.Text)) * 0.01)).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then
                moninsp.Text = Fix(moninsp.Text / 173.33 * 100) / 100
            End If


        End If

        If CInt(p9.Text) = 0 Then
            mondoc.Text = "0,00"
        Else

            ' mondoc takes p9 as a fixed amount, with no base, no percentage and no mode-11
            ' division.
            mondoc.Text = CInt(p9.Text).ToString("##,##,###.00")

        End If

        ' p3 and p10 are read with Val, which accepts a decimal point and yields 0 for text
        ' without a leading number. The CInt fields raise an exception on empty or non-numeric
        ' text.
        If Val(p3.Text) = 0 Then
            monact.Text = "0,00"
        Else
            monact.Text = ((((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p3.Text)) * 0.01)).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then
                monact.Text = Fix(monact.Text / 173.33 * 100) / 100
            End If
        End If

        If CInt(p4.Text) = 0 Then
            monadm.Text = "0,00"
        Else
            monadm.Text = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p4.Text)) * 0.01)).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then
                monadm.Text = Fix(monadm.Text / 173.33 * 100) / 100
            End If
        End If

        If CInt(p7.Text) = 0 Then
            mondom.Text = "0,00"
        Else
            mondom.Text = ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p7.Text)) * 0.01)).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then
                mondom.Text = Fix(mondom.Text / 173.33 * 100) / 100
            End If
        End If
       

        If Val(p10.Text) = 0 Then
            ftravail.Text = "0,00"
        Else
            ftravail.Text = (((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p10.Text) * 0.01)).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                ftravail.Text = Fix(ftravail.Text / 173.33 * 100) / 100
            End If
        End If

    End Sub
    
    ''' <summary>
    ''' Returns a monthly tax from a progressive annual scale. TR holds bracket upper bounds, TC the
    ''' percentage rates and T1 the tax accumulated up to each bound. The amount is floored to a
    ''' multiple of 10 and annualised, taxed on its excess over the bracket's lower bound plus the
    ''' accumulated tax, then divided by 12.
    ''' </summary>
    Function IRG2008(ByVal soumis As Double)
        Dim d2, d1 As Double
        Dim c2 As Double
        Dim TR(), T1()
        Dim TC()
        Dim CECH, ttr, ttc, rcech, r217 As Double
        Dim r216, CF As Double
        soumis = (Int(soumis / 10)) * 10
        ReDim TR(5), TC(5), T1(5)
        TR(1) = 0
        TR(2) = 120000
        TR(3) = 360000
        TR(4) = 1440000
        TR(5) = 9999999
        TC(1) = 0
        TC(2) = 0
        TC(3) = 20
        TC(4) = 30
        TC(5) = 35
        T1(1) = 0
        T1(2) = 0
        T1(3) = 48000
        T1(4) = 372000
        T1(5) = 3367999.65
        ttr = soumis * 12
        ' Stops at the first bracket whose upper bound reaches the annual amount. Above TR(4) the
        ' loop ends with d2 at 5, the top bracket, whatever the amount.
        For d2 = 1 To 4
            If ttr <= TR(d2) Then
                Exit For
            End If
        Next

        ' The rate comes from the bracket found, while the lower bound and accumulated tax come
        ' from the bracket below it. For the first bracket, index 0 is read, an unset element that
        ' converts to 0.
        ttc = TC(d2)
        d2 = d2 - 1
        c2 = TR(d2)
        CF = T1(d2)
        d1 = ttr - c2
        CF = d1 * ttc / 100 + CF
        rcech = CF / 12
        ' A reduction of 40 percent of the monthly tax, held between 1000 and 1500, is subtracted,
        ' floored at zero and truncated to one decimal. Example: 30005 becomes 30000, annual
        ' 360000, bracket 3, 240000 at 20 percent gives 48000, monthly 4000, reduction 1600 capped
        ' to 1500, result 2500.
        CECH = 40 * rcech / 100
        If CECH < 1000 Then
            CECH = 1000
        End If
        If CECH > 1500 Then
            CECH = 1500
        End If
        r217 = rcech - CECH
        If r217 < 0 Then
            r217 = 0
        End If
        r216 = r217 * 10
        r216 = Int(r216)
        r216 = r216 / 10
        IRG2008 = r216
    End Function

   

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Form6.Show()

    End Sub

    Private Sub def_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles def.TextChanged
        ' Edits to def, autre or fam recompute only data3, since none of them feeds the item
        ' amounts from data2.
        data3()

    End Sub

    Private Sub autre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autre.TextChanged
        data3()

    End Sub

    Private Sub fam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fam.TextChanged
        data3()

    End Sub

    Sub data3()

        If Val(ncho.Text) = 11 Then

            ' In mode 11 the gross is the item texts from data2 plus joza, poste, def and autre.
            ' It also adds sbtext and exp, each divided by 173.33 and truncated, then multiplies
            ' all by 108.33 and truncates to two decimals.
            i = Fix((CDbl(monreg.Text) + CDbl(monact.Text) + CDbl(monadm.Text) + CDbl(montech.Text) + CDbl(monrisque.Text) + CDbl(mondom.Text) + CDbl(moninsp.Text) + CDbl(mondoc.Text) + CDbl(ftravail.Text) + CDbl(joza.Text) + CDbl(poste.Text) + Val(def.Text) + Val(autre.Text) + Fix(CInt(sbtext.Text) / 173.33 * 100) / 100 + Fix(CInt(exp.Text) / 173.33 * 100) / 100) * 108.33 * 100) / 100
        Else
            ' Otherwise every percentage item is recomputed from the fields rather than read from
            ' data2's texts. The base parts, p9, joza, poste, def and autre are then added.
            i = (((CInt(sbtext.Text)) + CInt(exp.Text)) * Val(p10.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p6.Text) * 0.01) + _
            (((CInt(sbtext.Text)) + CInt(exp.Text)) * Val(p3.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p4.Text) * 0.01) + _
            CInt(p9.Text) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p8.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p2.Text) * 0.01) + _
            (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p7.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p5.Text) * 0.01) + _
            CInt(sbtext.Text) + CInt(exp.Text) + CInt(joza.Text) + CDbl(poste.Text) + Val(def.Text) + Val(autre.Text)

        End If

        ' The same 5/10 adjustment and k formula as in data2 are applied to the whole gross.
        ' Example: a gross of 50005 becomes 50010, giving 500.1 and k 900.9.
        If i Mod 10 = 0 Then
            ii = i
        ElseIf i Mod 5 = 0 Then
            ii = i + 5
        Else
            ii = i
        End If
        p = ii / 100
        k = (Math.Round(p, 1)) * 9
        If k = 0 Then
            ss.Text = "0,00"
        Else
            ss.Text = k.ToString("##,##,###.00")

        End If

        ' The taxable amount is gross less k, floored to a multiple of 10 before IRG2008, which
        ' floors it again to the same value. aaaa shows the unfloored difference.
        vv = i - k
        cc = Int(vv / 10) * 10
        aaaa.Text = vv

        If CDbl(IRG2008(cc)) = 0 Then
            imp.Text = "0,00"
        Else
            imp.Text = CDbl(IRG2008(cc)).ToString("##,##,###.00")
        End If
        


        ' This zero test only chooses the literal "0,00". Otherwise total shows the same gross
        ' formula used for i.
        If (((CInt(sbtext.Text)) + CInt(exp.Text)) * Val(p10.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p6.Text) * 0.01) + _
            (((CInt(sbtext.Text)) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * Val(p3.Text) * 0.01) + CInt(exp.Text)) * CInt(p4.Text) * 0.01) + _
            CInt(p9.Text) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p8.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p2.Text) * 0.01) + _
            (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p7.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p5.Text) * 0.01) + _
            CInt(sbtext.Text) + CInt(exp.Text) + CInt(joza.Text) + CDbl(poste.Text) + Val(def.Text) + Val(autre.Text) + Val(monact.Text) = 0 Then

            total.Text = "0,00"
        Else
            If Val(ncho.Text) = 11 Then
                total.Text = Fix((CDbl(monreg.Text) + CDbl(monact.Text) + CDbl(monadm.Text) + CDbl(montech.Text) + CDbl(monrisque.Text) + CDbl(mondom.Text) + CDbl(moninsp.Text) + CDbl(mondoc.Text) + CDbl(ftravail.Text) + CDbl(joza.Text) + CDbl(poste.Text) + Val(def.Text) + Val(autre.Text) + Fix(CInt(sbtext.Text) / 173.33 * 100) / 100 + Fix(CInt(exp.Text) / 173.33 * 100) / 100) * 108.33 * 100) / 100
            Else
                total.Text = ((((CInt(sbtext.Text)) + CInt(exp.Text)) * Val(p10.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p6.Text) * 0.01) + _
                (((CInt(sbtext.Text)) + CInt(exp.Text)) * Val(p3.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p4.Text) * 0.01) + _
                CInt(p9.Text) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p8.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p2.Text) * 0.01) + _
                (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p7.Text) * 0.01) + (((CInt(sbtext.Text)) + CInt(exp.Text)) * CInt(p5.Text) * 0.01) + _
                CInt(sbtext.Text) + CInt(exp.Text) + CInt(joza.Text) + CDbl(poste.Text) + Val(def.Text) + Val(autre.Text)).ToString("##,##,###.00")

            End If

        End If

        ' Net is gross less tax and k, with fam added afterwards, so fam enters neither the
        ' deduction nor the tax base. IRG2008 gives the same result on each call with cc.
        If CDbl(((i - IRG2008(cc)) - k) + Val(fam.Text)) = 0 Then

            ne.Text = "0,00"
        Else
            ne.Text = CDbl((i - IRG2008(cc)) - k + Val(fam.Text)).ToString("##,##,###.00")
        End If


    End Sub

    ''' <summary>
    ''' Letters typed into nomf are uppercased as they are entered, and backspace passes through
    ''' unchanged.
    ''' </summary>
    Private Sub nomf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nomf.KeyPress
        If e.KeyChar <> Chr(8) Then
            If Char.IsLetter(e.KeyChar) = True Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub pref_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pref.KeyPress

        If e.KeyChar <> Chr(8) Then
            If Char.IsLetter(e.KeyChar) = True Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub noma_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles noma.MouseClick
        ' Each click sets the active keyboard input language to the Arabic (Algeria) culture. prea
        ' and lieun do the same below.
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New CultureInfo("ar-DZ"))


    End Sub

    Private Sub prea_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles prea.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New CultureInfo("ar-DZ"))

    End Sub


    Private Sub lieun_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lieun.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New CultureInfo("ar-DZ"))


    End Sub
End Class
