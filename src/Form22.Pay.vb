' Computes pay amounts on the form from a base equal to sbtext plus exp. data2 turns each
' percentage field into an allowance box and splits the p1 amount into gross, a 9% deduction and a
' 10/90 division of the rest. data3 sums a gross, takes the same 9% deduction, passes the
' remainder to IRG2008's yearly bracket table and shows total and net. When ncho holds 11,
' rate-based amounts are divided by 173.33 and truncated to cents, and data3 then reads back the
' boxes data2 wrote, so data2 has to run first after inputs change.
Imports System.Data.OleDb
Partial Public Class Form22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops while TextBox2 is empty; otherwise Label7's numeric value is stored in Form55's a
    ''' member before Show, so it is already set when that form appears.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If TextBox2.Text = "" Then
            MsgBox("قم باختيار رتبة الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")

        Else
            Form55.a = Val(Label7.Text)
            Form55.Show()

        End If
    End Sub
    ''' <summary>
    ''' Each allowance box is the base times a percentage field; with ncho at 11 the result is also
    ''' divided by 173.33 and truncated to cents. Zeros are written as the literal "0,00" because
    ''' the "##,##,###.00" pattern would print only ".00" for zero.
    ''' </summary>
    Public Sub data2()


        If Val(ncho.Text) = 11 Then


            ' The p1 amount fills four boxes: bpri gets the gross hh, spri the 9% deduction kk,
            ' irgpri 10% of hh minus kk, and monpri the remaining 90%.
            If CInt(p1.Text) = 0 Then
                monpri.Text = "0,00"

            Else

                ' Worked: base 30000 and p1 10 give 3000, then 3000/173.33 truncated to 17.30,
                ' then 17.30*108.33*3 truncated to cents gives hh = 5622.32.
                hh = Fix(Fix(Fix((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) / 100 / 173.33 * 100) / 100 * 108.33 * 300) / 100

                ' A value ending in exactly 5 is pushed up to a multiple of 10, so Math.Round,
                ' which rounds midpoints to even by default, never meets that tie; other values
                ' are rounded to the nearest 10 by Math.Round(ttt, 1). With hh 5622.32, ttt is
                ' 56.2232, rounded 56.2, so kk is 505.8 and monpri shows 4604.87.
                If hh Mod 10 = 0 Then

                    tt = hh
                ElseIf hh Mod 5 = 0 Then

                    tt = hh + 5
                Else

                    tt = hh

                End If
                ttt = tt / 100
                kk = Math.Round(ttt, 1) * 9

                monpri.Text = (hh - kk - ((hh - kk) * 0.1)).ToString("##,##,###.00")


                bpri.Text = hh.ToString("##,##,###.00")
                spri.Text = kk.ToString("##,##,###.00")

                irgpri.Text = ((hh - kk) * 0.1).ToString("##,##,###.00")


            End If
        Else

            If CInt(p1.Text) = 0 Then
                monpri.Text = "0,00"

            Else

                ' Without ncho 11 the gross is 3% of base times p1: base 30000 and p1 10 give
                ' 9000, which has no remainder, so kk is 810.
                If ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3 Mod 10 = 0 Then
                    tt = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3
                ElseIf ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3 Mod 5 = 0 Then

                    tt = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3 + 5
                Else

                    tt = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3

                End If
                ttt = tt / 100
                kk = Math.Round(ttt, 1) * 9

                ' Same split as the other branch, with the gross expression rebuilt in each line
                ' instead of being stored.
                monpri.Text = (((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3 - kk - ((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3 - kk) * 0.1)).ToString("##,##,###.00")


                bpri.Text = (((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3).ToString("##,##,###.00")
                spri.Text = kk.ToString("##,##,###.00")

                irgpri.Text = (((((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p1.Text)) * 0.01 * 3) - kk) * 0.1).ToString("##,##,###.00")

            End If
        End If


        If CInt(p5.Text) = 0 Then
            montech.Text = "0,00"
        Else
            ' Worked: base 30000 with p5 at 10 shows 3000.00; with ncho 11 that text is read back,
            ' divided by 173.33 and truncated, showing 17.30.
            montech.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p5.Text) * 0.01).ToString("##,##,###.00")

            If Val(ncho.Text) = 11 Then

                ' The division reads the formatted text, so it depends on the current culture
                ' parsing back what ToString wrote.
                montech.Text = (Fix((montech.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")

            End If

        End If
        ' Same pattern for the p6 rate into monrisque.
        If CInt(p6.Text) = 0 Then

            monrisque.Text = "0,00"
        Else
            monrisque.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p6.Text) * 0.01).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                monrisque.Text = (Fix((monrisque.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")

            End If


        End If
        ' Same pattern for the p2 rate into monreg.
        If CInt(p2.Text) = 0 Then
            monreg.Text = "0,00"
        Else
            monreg.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p2.Text) * 0.01).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                monreg.Text = (Fix((monreg.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")


            End If

        End If

        ' Same pattern for the p8 rate into moninsp.
        If CInt(p8.Text) = 0 Then
            moninsp.Text = "0,00"
        Else
            moninsp.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p8.Text) * 0.01).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                moninsp.Text = (Fix((moninsp.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")

            End If

        End If
        ' p9 is a fixed amount, not a rate: it is shown as entered and never divided by 173.33,
        ' even when ncho is 11.
        If CInt(p9.Text) = 0 Then
            mondoc.Text = "0,00"

        Else

            mondoc.Text = CInt(p9.Text).ToString("##,##,###.00")
        End If
        ' p3 goes through Val, so a fractional percentage keeps its decimals and non-numeric text
        ' counts as 0, whereas CInt rounds and throws on such text.
        If Val(p3.Text) = 0 Then
            monact.Text = "0,00"
        Else
            monact.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p3.Text) * 0.01).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                monact.Text = (Fix((monact.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")

            End If
        End If
        ' Same pattern for the p4 rate into monadm.
        If CInt(p4.Text) = 0 Then
            monadm.Text = "0,00"
        Else
            monadm.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p4.Text) * 0.01).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                monadm.Text = (Fix((monadm.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")

            End If

        End If
        ' Same pattern for the p7 rate into mondom.
        If CInt(p7.Text) = 0 Then
            mondom.Text = "0,00"

        Else
            mondom.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p7.Text) * 0.01).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                mondom.Text = (Fix((mondom.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")

            End If

        End If

        If Val(p10.Text) = 0 Then
            ftravail.Text = "0,00"

        Else
            ' p10 is tested and applied with Val, so a fractional rate is used as entered here.
            ftravail.Text = ((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p10.Text) * 0.01).ToString("##,##,###.00")
            If Val(ncho.Text) = 11 Then

                ftravail.Text = (Fix((ftravail.Text / 173.33 * 100)) / 100).ToString("##,##,###.00")

            End If

        End If

    End Sub

    ''' <summary>
    ''' The monthly input is floored to a multiple of 10 and multiplied by 12; tabt holds bracket
    ''' bounds, tabj their percentages and tab the amount already due at each bracket start (48000
    ''' is 20% of 360000 minus 120000; 372000 adds 30% of 1440000 minus 360000). The yearly result
    ''' is divided by 12, reduced by 40% of itself clamped to 1000 through 1500, floored at zero,
    ''' cut to one decimal and returned as Object.
    ''' </summary>
    Function IRG2008(ByVal soumis As Double) As Object
        soumis = Int(soumis / 10) * 10
        Dim an As Double
        Dim mois As Double
        Dim i As Double
        Dim tabt(5) As Object
        Dim tabj(5) As Object
        Dim montant As Double
        Dim p As Double
        Dim rn As Double
        Dim deduc As Double
        Dim rnm As Double
        Dim t As Double
        Dim mont1 As Double
        Dim tj As Double
        tabt(1) = 0
        tabt(2) = 120000
        tabt(3) = 360000
        tabt(4) = 1440000
        tabt(5) = 9999999
        tabj(1) = 0
        tabj(2) = 0
        tabj(3) = 20
        tabj(4) = 30
        tabj(5) = 35

        Dim tab(5)
        tab(1) = 0.0
        tab(2) = 0.0
        tab(3) = 48000.0
        tab(4) = 372000.0
        tab(5) = 3367999.65
        an = soumis * 12
        ' This finds the first bracket whose upper bound covers the yearly amount. For example,
        ' 30000 a month gives 360000, so i = 3 and the rate is 20%. Above tabt(4) the loop ends
        ' with i at 5, the top bracket.
        For i = 1 To 4
            If an <= tabt(i) Then
                Exit For
            End If
        Next
        '=================================================
        t = tabj(i)
        ' Stepping i back selects the lower bound and starting amount of the chosen bracket. For a
        ' yearly amount of 0 or less, i stops at 1, and the unset index 0 entries convert to zero,
        ' so 0 is returned.
        i = i - 1
        mont1 = tabt(i)
        tj = tab(i)
        montant = an - mont1
        ' Worked: 30000 a month gives 240000*20/100 + 0 = 48000 a year, 4000 a month; 40% is 1600,
        ' capped at 1500, so 2500 is returned.
        p = montant * t / 100 + tj
        mois = p / 12
        deduc = 40 * mois / 100
        ' The 1000 floor makes small amounts come out as 0: 15000 a month gives 12000 a year, 1000
        ' a month, minus 1000.
        If deduc < 1000 Then
            deduc = 1000
        End If
        If deduc > 1500 Then
            deduc = 1500
        End If
        rn = mois - deduc
        If rn < 0 Then
            rn = 0
        End If

        '======old============================
        rnm = rn * 10
        ' rn is never negative here, so Int flooring equals truncation to one decimal.
        rnm = Int(rnm)
        rnm = rnm / 10

        Return (rnm)
    End Function

    ''' <summary>
    ''' Shows Form66 without passing it any value.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form66.Show()
    End Sub
    ''' <summary>
    ''' i, ii, p, k, vv and cc are not declared in this method, so their values remain after it
    ''' returns. fam is added only to the net amount.
    ''' </summary>
    Public Sub data3()


        If Val(ncho.Text) = 11 Then


            ' The ncho 11 gross adds the hourly allowance boxes and joza, poste, def and autre to
            ' sbtext and exp each made hourly, scales by 108.33 and truncates to cents.
            i = Fix((CDbl(monreg.Text) + CDbl(monact.Text) + CDbl(monadm.Text) + CDbl(montech.Text) + CDbl(monrisque.Text) + CDbl(mondom.Text) + CDbl(moninsp.Text) + CDbl(mondoc.Text) + CDbl(ftravail.Text) + CDbl(joza.Text) + CDbl(poste.Text) + CDbl(def.Text) + CDbl(autre.Text) + Fix(CInt(sbtext.Text) / 173.33 * 100) / 100 + Fix(CInt(exp.Text) / 173.33 * 100) / 100) * 108.33 * 100) / 100
        Else
            ' The other gross is rebuilt from the rate fields rather than the boxes, plus the
            ' base, p9 and the fixed amounts.
            i = ((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p10.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p6.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p3.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p4.Text) * 0.01) + CInt(p9.Text) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p8.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p2.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p7.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p5.Text) * 0.01) + CInt(sbtext.Text) + CInt(exp.Text) + CInt(joza.Text) + CDbl(poste.Text) + CDbl(def.Text) + CDbl(autre.Text)

        End If
        ' Worked: gross 22000 has no remainder, so ii is 22000, p is 220 and k is 1980; a gross of
        ' 12345 becomes 12350, giving k = 1111.5.
        If i Mod 10 = 0 Then

            ii = i
        ElseIf i Mod 5 = 0 Then

            ii = i + 5
        Else

            ii = i

        End If
        p = ii / 100
        k = Math.Round(p, 1) * 9
        If k = 0 Then
            ss.Text = "0,00"
        Else
            ss.Text = k.ToString("##,##,###.00")
        End If



        ' In that example vv is 20020 and cc stays 20020. IRG2008 then sees 240240 a year, taxes
        ' 20% of 120240 as 24048, which is 2004 a month; the deduction rises to 1000, so imp shows
        ' 1004.00. aaaa receives vv unformatted.
        vv = i - k

        cc = Int(vv / 10) * 10
        aaaa.Text = vv

        If CDbl(IRG2008(cc)) = 0 Then
            imp.Text = "0,00"

        Else
            imp.Text = CDbl(IRG2008(cc)).ToString("##,##,###.00")
        End If

        ' The total shown in either branch equals the gross i used above for k and tax.
        If ((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p10.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p6.Text) * 0.01) + (CInt(sbtext.Text) + ((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p3.Text) * 0.01) + CInt(exp.Text)) * CInt(p4.Text) * 0.01 + CInt(p9.Text) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p8.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p2.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p7.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p5.Text) * 0.01) + CInt(sbtext.Text) + CInt(exp.Text) + CInt(joza.Text) + CDbl(poste.Text) + CDbl(def.Text) + CDbl(autre.Text) + (Val(monact.Text)) = 0 Then

            total.Text = "0,00"

        Else

            If Val(ncho.Text) = 11 Then

                total.Text = (Fix((CDbl(monreg.Text) + CDbl(monact.Text) + CDbl(monadm.Text) + CDbl(montech.Text) + CDbl(monrisque.Text) + CDbl(mondom.Text) + CDbl(moninsp.Text) + CDbl(mondoc.Text) + CDbl(ftravail.Text) + CDbl(joza.Text) + CDbl(poste.Text) + CDbl(def.Text) + CDbl(autre.Text) + Fix(CInt(sbtext.Text) / 173.33 * 100) / 100 + Fix(CInt(exp.Text) / 173.33 * 100) / 100) * 108.33 * 100) / 100).ToString("##,##,###.00")

            Else
                total.Text = (((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p10.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p6.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * Val(p3.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p4.Text) * 0.01) + CInt(p9.Text) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p8.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p2.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p7.Text) * 0.01) + ((CInt(sbtext.Text) + CInt(exp.Text)) * CInt(p5.Text) * 0.01) + CInt(sbtext.Text) + CInt(exp.Text) + CInt(joza.Text) + CDbl(poste.Text) + CDbl(def.Text) + CDbl(autre.Text)).ToString("##,##,###.00")


            End If
        End If


        ' Net is gross minus tax minus k plus fam; in the example with fam 0 that is 22000 - 1004
        ' - 1980 = 19016.
        If CDbl(i - IRG2008(cc) - k + CDbl(fam.Text)) = 0 Then

            ne.Text = "0,00"
        Else

            ne.Text = CDbl(i - IRG2008(cc) - k + CDbl(fam.Text)).ToString("##,##,###.00")


        End If

    End Sub

    ''' <summary>
    ''' Letters typed into nomf are replaced by their upper-case form before reaching the box;
    ''' Backspace passes through unchanged.
    ''' </summary>
    Private Sub nomf_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nomf.KeyPress


        If Not e.KeyChar = Convert.ToChar(Keys.Back) Then
            If (System.Char.IsLetter(e.KeyChar)) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Same upper-casing for pref.
    ''' </summary>
    Private Sub pref_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pref.KeyPress


        If Not e.KeyChar = Convert.ToChar(Keys.Back) Then
            If (System.Char.IsLetter(e.KeyChar)) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)

            End If
        End If

    End Sub
End Class
