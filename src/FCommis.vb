' Builds a per-currency margin report for a date range in the tmpD table over an OLE DB
' connection. CMS26 first zeroes the figures in tmpD. It then reads all rows of Achat, Vente and
' cession, and for each currency with ordre 0 to 12 sums Montant and MAD over rows dated in the
' range. The sums and the average rate MAD/Montant go back into the tmpD row at the same position,
' and tmpD is saved after each pass. Commis is then derived from the sale and bank rates against
' the buy rate, each row is stamped with establishment details from Module1, and FCMS26 is shown.
Imports System.Data.OleDb

Partial Public Class FCommis
    Inherits Form

    ''' <summary>
    ''' d1 and d2 are the inclusive bounds applied to DateO in all three tables; they are copied
    ''' into dt1 and dt2 and written into every touched report row as dat1 and dat2.
    ''' </summary>
    Public Sub CMS26(d1 As Object, d2 As Object)
        '/*****************
        Dim kvente, kvente1, kachat, kachat1, kbnk, kbnk1, Tvente, Tachat, Tbnk As Double
        Dim dt1, dt2 As Date
        Dim tab1(4, 16) As Object
        Dim tab4(2, 15) As Double
        Dim xres As Integer, s As Object, i As Integer, xcurs As Object
        Dim vA, VV, Vb, Cours_A, Cours_V, Cours_Bnk, TVCB As Double
        Dim j As Object, nombre1, nombre2 As Integer
        Dim sortir As Boolean = False
        Dim vente, Achat, Banque, cession As Object
        Dim xcumAch, xcumVen, xcumbnk As Object
        Dim xvilleE As String
        Dim momcompt As Boolean
        Dim xres1, x, nv, nd, nt, xi, Jour_Max As Integer
        Dim nord, NumberofMonths, Totmois, crs As Double
        Dim tabgl(8, 15) As Object
        Dim Gain_Lot(15) As Double
        dt1 = d1
        dt2 = d2
        xvilleE = ""
        momcompt = False
        ' momcompt marks a request running from January 1 of the current year to the date
        ' DateValue parses from "1/12/" of that year; when set, CoursA and Commis in the currency
        ' passes use the plain ratio and rate formulas.
        If d1 = DateValue("01/01/" & Year(Today)) And d2 = DateValue("1/12/" & Year(Today)) Then momcompt = True
        ' connect26 runs before the first query that uses cnx.
        Call connect26()
        dts1.Clear()

        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        '*******************
        'Debut Cumul Mois
        Achat = 0
        Vente = 0
        cession = 0
        xcumAch = 0
        xcumVen = 0
        xcumbnk = 0

        xres = Year(Today)
        xcurs = 0

        'Debut Cumul Mois
        '*********************
        '*********************
        For nd = 0 To 15
            Gain_Lot(nd) = 0
        Next
        For nt = 0 To 15
            For nd = 0 To 8
                tabgl(nd, nt) = 0
            Next
        Next
        'Debut Tableau GL
        ' Currency codes by ordre, ranked as FM26 ranks them at import.
        For nd = 0 To 15
            ' Split on single spaces yields 16 codes; position nd goes into tab1(2, nd), but only
            ' positions 0 to 12 feed the passes below.
            tab1(2, nd) = Split("EUR USD CAD GBP GIP CHF DKK SEK NOK SAR KWD AED QAR BHD JPY OMR")(nd)
        Next
        '*********************


        Call Etab()
        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")
        nb2 = dtt.Rows.Count
        ' Resets the nine amount and rate columns of every tmpD row before saving, so a currency
        ' with no activity in the new range keeps no figures from a previous run.
        For j = 0 To nb2 - 1
            dtt.Rows(j)("CoursA") = 0
            dtt.Rows(j)("achat") = 0
            dtt.Rows(j)("totach") = 0
            dtt.Rows(j)("CoursV") = 0
            dtt.Rows(j)("vente") = 0
            dtt.Rows(j)("totvent") = 0
            dtt.Rows(j)("CoursBNK") = 0
            dtt.Rows(j)("ventBnk") = 0
            dtt.Rows(j)("totBnk") = 0
        Next

        ' The command builder derives the UPDATE statement from the select on tmpD, and Update
        ' writes back only changed rows; this needs tmpD to expose a primary key or unique column.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")

        'Achat

        i = 0
        sql = "select * from Achat "
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        nb = dtt1.Rows.Count
        Achat = nb
        vA = 0
        Vb = 0
        VV = 0
        '/****BNB*****

        sql = "select * from tmpD  order by ordre "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpD")
        dtt = dts.Tables("tmpD")

        For xi = 0 To 12
            xordre = xi
            xcodeD = tab1(2, xi)
            tab2(xi + 2) = 0
            tab3(xi + 2) = 0
            For j = 0 To nb - 1
                ' A row counts when its Ordre equals the currency index and DateO lies between dt1
                ' and dt2 inclusive. Slot xi+2 of tab2 sums the foreign amount and slot xi+2 of
                ' tab3 the MAD equivalent, while slots 0 and 1 hold 0 and the current code.
                If dtt1.Rows(j)("Ordre") = xordre And dtt1.Rows(j)("DateO") >= dt1 And dtt1.Rows(j)("DateO") <= dt2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(xi + 2) = tab2(xi + 2) + dtt1.Rows(j)("Montant")
                    tab3(xi + 2) = tab3(xi + 2) + dtt1.Rows(j)("MAD")
                    Achat += 1
                End If
            Next
            xcoursA = 0
            xcoursA = tab1(3, xi)

            dtt.Rows(xi)("dat1") = dt1
            dtt.Rows(xi)("dat2") = dt2
            xcoursA = 0
            ' The average buy rate is MAD total over foreign total: 1000 units bought for 10800
            ' MAD gives 10.8. Ordre 6, 7, 8 and 14 have it divided by 100 in xcoursA.
            If tab2(xi + 2) > 0 Then
                xcoursA = tab3(xi + 2) / tab2(xi + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then
                    xcoursA = xcoursA / 100

                Else
                End If
            Else
                xcoursA = tab1(3, xi)
            End If
            If momcompt = True And tab2(xi + 2) > 0 Then xcoursA = tab3(xi + 2) / tab2(xi + 2)
            dtt.Rows(xi)("ordre") = xordre
            dtt.Rows(xi)("devise") = xcodeD
            dtt.Rows(xi)("achat") = tab2(xi + 2)
            dtt.Rows(xi)("totach") = tab3(xi + 2)
            ' With purchases present, the stored CoursA is the undivided ratio; with none, it is
            ' xcoursA, which then holds tab1(3, xi).
            dtt.Rows(xi)("CoursA") = If(tab2(xi + 2) > 0, tab3(xi + 2) / tab2(xi + 2), xcoursA)
        Next
        'Vente
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        sql = "select * from Vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        nb = dtt1.Rows.Count
        vente = nb
        ' Gain_Lot is cleared again before the sale pass, independent of the clearing at the
        ' start.
        For i = 0 To 15
            Gain_Lot(i) = 0
        Next
        For xi = 0 To 12
            xordre = xi
            xcodeD = tab1(2, xi)
            tab2(xi + 2) = 0
            tab3(xi + 2) = 0
            xcommis = 0
            For j = 0 To nb - 1
                If dtt1.Rows(j)("Ordre") = xordre And dtt1.Rows(j)("DateO") >= dt1 And dtt1.Rows(j)("DateO") <= dt2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(xi + 2) = tab2(xi + 2) + dtt1.Rows(j)("Montant")
                    tab3(xi + 2) = tab3(xi + 2) + dtt1.Rows(j)("MAD")
                    If IsDBNull(dtt1.Rows(j)("Cours")) = False Then
                    Else
                    End If
                End If
            Next
            xcoursV = 0
            xcoursV = tab1(4, xi)
            dtt.Rows(xi)("dat1") = dt1
            dtt.Rows(xi)("dat2") = dt2
            ' The sale rate is the MAD/Montant ratio when sales exist, otherwise the value taken
            ' from tab1(4, xi).
            If tab2(xi + 2) > 0 Then xcoursV = tab3(xi + 2) / tab2(xi + 2)

            dtt.Rows(xi)("ordre") = xordre
            dtt.Rows(xi)("devise") = xcodeD

            dtt.Rows(xi)("vente") = tab2(xi + 2)
            dtt.Rows(xi)("totvent") = tab3(xi + 2)
            dtt.Rows(xi)("CoursV") = xcoursV
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        'Banque

        sql = "select * from cession"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        nb = dtt1.Rows.Count
        cession = nb
        For xi = 0 To 12
            xordre = xi
            xcodeD = tab1(2, xi)
            tab2(xi + 2) = 0
            tab3(xi + 2) = 0
            For j = 0 To nb - 1
                ' Bank cessions use the same ordre and date filter, summed into the same tab2 and
                ' tab3 slots after they are reset to zero.
                If dtt1.Rows(j)("ordre") = xordre And dtt1.Rows(j)("DateO") >= dt1 And dtt1.Rows(j)("DateO") <= dt2 And xordre <> 20 Then
                    tab2(0) = 0
                    tab2(1) = xcodeD
                    tab2(xi + 2) = tab2(xi + 2) + dtt1.Rows(j)("Montant")
                    tab3(xi + 2) = tab3(xi + 2) + dtt1.Rows(j)("MAD")
                End If
            Next
            kbnk = 0
            kbnk = tab1(4, xi)

            kbnk = tab3(xi + 2) / tab2(xi + 2)
            dtt.Rows(xi)("dat1") = dt1
            dtt.Rows(xi)("dat2") = dt2
            kbnk = tab1(4, xi)
            If tab2(xi + 2) > 0 Then
                kbnk = tab3(xi + 2) / tab2(xi + 2)
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 And tab2(xi + 2) > 0 Then
                    kbnk = tab3(xi + 2) / tab2(xi + 2) / 100
                End If
            End If
            dtt.Rows(xi)("ordre") = xordre
            dtt.Rows(xi)("devise") = xcodeD

            dtt.Rows(xi)("ventBnk") = tab2(xi + 2)
            dtt.Rows(xi)("totBnk") = tab3(xi + 2)
            ' CoursBNK is the raw ratio when bank sales exist; otherwise it is kbnk, which by then
            ' holds tab1(4, xi), the same fallback as the sale rate.
            dtt.Rows(xi)("CoursBNK") = If(tab2(xi + 2) > 0, tab3(xi + 2) / tab2(xi + 2), kbnk)
            If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then
            End If
            ' When vente plus ventBnk equals achat, the margin comes straight from the MAD totals
            ' rather than from the rates.
            If dtt.Rows(xi)("ventBnk") + dtt.Rows(xi)("vente") = dtt.Rows(xi)("achat") Then
                dtt.Rows(xi)("Commis") = dtt.Rows(xi)("totvent") + dtt.Rows(xi)("totBnk") - dtt.Rows(xi)("totach")
            Else
                If (dtt.Rows(xi)("ventBnk") > 0) And dtt.Rows(xi)("vente") > 0 Then
                    dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA"))
                    dtt.Rows(xi)("Commis") = dtt.Rows(xi)("Commis") + (dtt.Rows(xi)("ventBnk") * (dtt.Rows(xi)("CoursBnk") - dtt.Rows(xi)("CoursA")))

                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(xi)("Commis") = dtt.Rows(xi)("Commis") / 100
                End If
                If ((dtt.Rows(xi)("ventBnk") > 0 And dtt.Rows(xi)("vente") = 0)) Then
                    dtt.Rows(xi)("Commis") = dtt.Rows(xi)("ventBnk") * (dtt.Rows(xi)("CoursBnk") - dtt.Rows(xi)("CoursA"))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(xi)("Commis") = dtt.Rows(xi)("ventBnk") * (dtt.Rows(xi)("CoursBnk") - dtt.Rows(xi)("CoursA")) / 100
                End If
                If ((dtt.Rows(xi)("ventBnk") = 0 And dtt.Rows(xi)("vente") > 0)) Then
                    dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA"))
                    If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA")) / 100
                End If
            End If
            If dtt.Rows(xi)("Commis") = 0 Then
                If dtt.Rows(xi)("vente") > 0 Then dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA"))
                If dtt.Rows(xi)("ventBnk") > 0 Then dtt.Rows(xi)("Commis") = dtt.Rows(xi)("Commis") + (dtt.Rows(xi)("ventBnk") * (dtt.Rows(xi)("CoursBnk") - dtt.Rows(xi)("CoursA")))
            End If
            ' No sales in either channel gives zero margin whatever the buy figures.
            If (dtt.Rows(xi)("vente") = 0 And dtt.Rows(xi)("ventBnk") = 0) Then dtt.Rows(xi)("Commis") = 0

            If (dtt.Rows(xi)("ventBnk") = 0 And dtt.Rows(xi)("vente") > 0 And dtt.Rows(xi)("achat") = 0) Then
                dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA"))
                If xordre = 6 Or xordre = 7 Or xordre = 8 Or xordre = 14 Then dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA")) / 100
            End If


            ' Commis is each channel's volume times its rate margin over the buy rate. For
            ' example, vente 60 at 11.00 and ventBnk 40 at 10.90 against CoursA 10.80 gives
            ' 60*0.20 + 40*0.10 = 16. This assignment replaces the values set by the branches
            ' above.
            dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA")) + dtt.Rows(xi)("ventBnk") * (dtt.Rows(xi)("CoursBnk") - dtt.Rows(xi)("CoursA"))

            ' Example with achat 100 for 1080 MAD, totvent 660 and totBnk 436: Commis = 660 + 436
            ' - 1080 = 16. That matches the rate formula exactly, since balanced volumes make the
            ' two equal, but it is computed from totals that no rate rounding affects.
            If dtt.Rows(xi)("ventBnk") + dtt.Rows(xi)("vente") = dtt.Rows(xi)("achat") Then
                dtt.Rows(xi)("Commis") = dtt.Rows(xi)("totvent") + dtt.Rows(xi)("totBnk") - dtt.Rows(xi)("totach")

            End If

            ' Format with "00.00" rounds to two decimals and pads to two integer digits, so 9.456
            ' becomes "09.46"; later arithmetic on these columns uses the rounded rates.
            dtt.Rows(xi)("CoursA") = Format(dtt.Rows(xi)("CoursA"), "00.00")
            dtt.Rows(xi)("CoursV") = Format(dtt.Rows(xi)("CoursV"), "00.00")
            dtt.Rows(xi)("CoursBNK") = Format(dtt.Rows(xi)("CoursBNK"), "00.00")
            ' With momcompt set, Commis is recomputed from the rounded rates, so the totals-based
            ' value is not kept for that row in this pass.
            If momcompt = True Then dtt.Rows(xi)("Commis") = dtt.Rows(xi)("vente") * (dtt.Rows(xi)("CoursV") - dtt.Rows(xi)("CoursA")) + dtt.Rows(xi)("ventBnk") * (dtt.Rows(xi)("CoursBnk") - dtt.Rows(xi)("CoursA"))
            ' The establishment details in Module1 are copied as they stand at call time into each
            ' row, so every report row carries them.
            dtt.Rows(xi)("NomEtab") = Module1.xEtablis
            dtt.Rows(xi)("AdressEtab") = Module1.AdressEtab
            dtt.Rows(xi)("NumAutorise") = Module1.codEtablis
            dtt.Rows(xi)("VilleEtab") = Module1.xvilleE
            dtt.Rows(xi)("Tél") = Module1.xTel
            dtt.Rows(xi)("Fax") = Module1.xFax
            dtt.Rows(xi)("RC") = Module1.xRC
            dtt.Rows(xi)("IF") = Module1.xIF
            dtt.Rows(xi)("ICE") = Module1.xICE
            dtt.Rows(xi)("CNSS") = Module1.xCNSS
            dtt.Rows(xi)("patente") = Module1.xPatente
            dtt.Rows(xi)("Compte") = Module1.xCompte
        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        ' This pass covers rows 0 to 15, including rows 13 to 15, which no currency pass touches.
        ' Those rows still hold the zeros written at the start, so 0 + 0 = 0 achat selects the
        ' totals branch and their Commis is 0. For every row, the Commis saved by the final Update
        ' is the one set here.
        For nd = 0 To 15
            dtt.Rows(nd)("CoursA") = Format(dtt.Rows(nd)("CoursA"), "00.00")
            dtt.Rows(nd)("CoursV") = Format(dtt.Rows(nd)("CoursV"), "00.00")
            dtt.Rows(nd)("CoursBnk") = Format(dtt.Rows(nd)("CoursBnk"), "00.00")
            dtt.Rows(nd)("Commis") = 0
            ' Commis is rebuilt from the rounded rates here, regardless of momcompt, and replaced
            ' by the totals result only when volumes balance.
            dtt.Rows(nd)("Commis") = dtt.Rows(nd)("vente") * (dtt.Rows(nd)("CoursV") - dtt.Rows(nd)("CoursA")) + dtt.Rows(nd)("ventBnk") * (dtt.Rows(nd)("CoursBnk") - dtt.Rows(nd)("CoursA"))
            If dtt.Rows(nd)("ventBnk") + dtt.Rows(nd)("vente") = dtt.Rows(nd)("achat") Then
                dtt.Rows(nd)("Commis") = dtt.Rows(nd)("totvent") + dtt.Rows(nd)("totBnk") - dtt.Rows(nd)("totach")
            End If
            dtt.Rows(nd)("NomEtab") = Module1.xEtablis
            dtt.Rows(nd)("AdressEtab") = Module1.AdressEtab
            dtt.Rows(nd)("NumAutorise") = Module1.codEtablis
            dtt.Rows(nd)("VilleEtab") = Module1.xvilleE
            dtt.Rows(nd)("Tél") = Module1.xTel
            dtt.Rows(nd)("Fax") = Module1.xFax
            dtt.Rows(nd)("RC") = Module1.xRC
            dtt.Rows(nd)("IF") = Module1.xIF
            dtt.Rows(nd)("ICE") = Module1.xICE
            dtt.Rows(nd)("CNSS") = Module1.xCNSS
            dtt.Rows(nd)("patente") = Module1.xPatente
            dtt.Rows(nd)("Compte") = Module1.xCompte
        Next
        ' The final save writes the rounded rates, Commis and establishment columns for all 16
        ' rows.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpD")
        ' Both DataSets are cleared after the last Update, so no tmpD or source rows stay in
        ' memory once FCMS26 is shown.
        dts.Clear()
        dts1.Clear()
        FCMS26.Show()
    End Sub
    '/**************************


End Class
