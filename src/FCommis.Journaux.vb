' Lets the user pick a date range with two pickers and then rebuilds report tables from it. Each
' picker copies its value into a label, and every button handler parses both labels back with
' DateValue into the shared xdat1 and xdat2 before doing its work. Button2 empties the journal
' table and refills it with the Achat and vente rows whose DateO lies in the range. Button3,
' Button4 and Button5 empty tmpAV and refill it from Achat, vente or cession. Each rebuild ends by
' hiding this form and showing FJour, while Button1 passes the range to CMS26 and hides.
Imports System.Data.OleDb

Partial Public Class FCommis
    Inherits System.Windows.Forms.Form

    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' DateValue keeps only the date part, so both bounds fall at midnight of the chosen days
        ' whatever time the pickers held.
        xdat1 = DateValue(Label1.Text)
        xdat2 = DateValue(Label2.Text)
        CMS26(xdat1, xdat2)
        Hide()
    End Sub
    Private Sub FCommis_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Both bounds start at today, so a button pressed without touching the pickers uses today
    ''' alone as the range.
    ''' </summary>
    Private Sub FCommis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        ' The labels are set directly too, so they hold today even if assigning a picker value
        ' raises no ValueChanged.
        Label1.Text = Today
        Label2.Text = Today

    End Sub


    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' The buttons read this label back, so the picker value is stored here as text, time
        ' included, and DateValue trims it to a date later.
        Label1.Text = DateTimePicker1.Value

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Label2.Text = DateTimePicker2.Value

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        xdat1 = DateValue(Label1.Text)
        xdat2 = DateValue(Label2.Text)

        connect()
        Etab()
        dts1.Clear()

        ' OleDb placeholders are positional, so the two parameters must be added lower bound
        ' first; their names play no part. Both bounds are inclusive: for a range from the 5th to
        ' the 7th, rows dated the 5th, 6th and 7th are fetched.
        sql = "select * from Achat WHERE CDate(DateO)>=? AND CDate(DateO)<=?"
        cmd1 = New OleDbCommand(sql)
        cmd1.Parameters.Add("@xdat1", OleDbType.Date).Value = xdat1
        cmd1.Parameters.Add("@xdat2", OleDbType.Date).Value = xdat2
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx2
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        ' n1 and n2 bound the two copy loops below.
        n1 = dtt1.Rows.Count

        sql = "select * from vente  WHERE CDate(DateO)>=? AND CDate(DateO)<=?"
        cmd2 = New OleDbCommand(sql)
        cmd2.Parameters.Add("@xdat1", OleDbType.Date).Value = xdat1
        cmd2.Parameters.Add("@xdat2", OleDbType.Date).Value = xdat2
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "vente")
        dtt2 = dts2.Tables("vente")
        n2 = dtt2.Rows.Count

        connect()
        ' journal is read in full so that every existing row can be deleted before the refill.
        sql = "select * from journal  order by Num "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx2
        dts.Clear()
        dta.Fill(dts, "journal")
        dtt = dts.Tables("journal")
        nb = dtt.Rows.Count

        ' Delete on a row loaded from the database only marks it Deleted and leaves it in Rows, so
        ' the indexes do not shift and the loop visits each row once.
        For i = 0 To nb - 1

            dtt.Rows(i).Delete()

        Next
        ' The command builder generates the DELETE statements from the select, which needs a
        ' primary key or unique column in journal; Update then removes the marked rows from the
        ' database.
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "journal")

        'Achat

        For i = 0 To n1 - 1


            ' Purchase rows fill MontantAcheté and leave MontantVendu unassigned, so the filled
            ' amount column shows which side a journal row came from.
            dtr = dts.Tables("journal").NewRow
            dtr("DateO") = dtt1.Rows(i)("DateO")
            dtr("Heure") = dtt1.Rows(i)("Heure")

            dtr("CodeD") = dtt1.Rows(i)("CodeD")
            dtr("MontantAcheté") = dtt1.Rows(i)("MontantAcheté")
            dtr("CoursAppliqué") = dtt1.Rows(i)("CoursAppliqué")
            dtr("ContreValDH") = dtt1.Rows(i)("ContreValDH")

            dts.Tables("journal").Rows.Add(dtr)

        Next

        cmdb = New OleDbCommandBuilder(dta)
        ' This Update inserts the purchase rows before any sale row is added.
        dta.Update(dts, "journal")

        'Vente
        For i = 0 To n2 - 1


            ' Sale rows repeat the purchase copy but write MontantVendu in place of MontantAcheté.
            dtr = dts.Tables("journal").NewRow
            dtr("DateO") = dtt2.Rows(i)("DateO")
            dtr("Heure") = dtt2.Rows(i)("Heure")
            dtr("CodeD") = dtt2.Rows(i)("CodeD")
            dtr("MontantVendu") = dtt2.Rows(i)("MontantVendu")
            dtr("CoursAppliqué") = dtt2.Rows(i)("CoursAppliqué")
            dtr("ContreValDH") = dtt2.Rows(i)("ContreValDH")

            dts.Tables("journal").Rows.Add(dtr)

        Next

        ' One more row with no values assigned is appended after the data rows and saved with
        ' them.
        dtr = dts.Tables("journal").NewRow
        dts.Tables("journal").Rows.Add(dtr)

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "journal")

        Hide()

        ' FJour is shown only after the last Update has written the journal table.
        FJour.Show()


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        xdat1 = DateValue(Label1.Text)
        xdat2 = DateValue(Label2.Text)

        connect26()
        Etab()
        dts1.Clear()

        ' Unlike Button2, the whole Achat table is loaded, and the date range is applied row by
        ' row in the loop below.
        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        n1 = dtt1.Rows.Count

        sql = "select * from tmpAV  order by Num "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpAV")
        dtt = dts.Tables("tmpAV")
        nb = dtt.Rows.Count

        ' This clears tmpAV the same way as journal: the rows are marked Deleted, keep their
        ' places, and the Update below removes them from the database.
        For i = 0 To nb - 1

            dtt.Rows(i).Delete()

        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAV")

        'Achat

        For i = 0 To n1 - 1
            ' The range is inclusive at both ends and is compared in memory against the bounds
            ' parsed from the labels.
            If dtt1.Rows(i)("DateO") >= xdat1 And dtt1.Rows(i)("DateO") <= xdat2 Then


                dtr = dts.Tables("tmpAV").NewRow
                dtr("DateO") = dtt1.Rows(i)("DateO")
                dtr("Heure") = dtt1.Rows(i)("Heure")
                dtr("ordre") = dtt1.Rows(i)("ordre")
                dtr("Devise") = dtt1.Rows(i)("Devise")
                dtr("Montant") = dtt1.Rows(i)("Montant")
                dtr("Cours") = dtt1.Rows(i)("Cours")
                dtr("MAD") = dtt1.Rows(i)("MAD")
                ' Remarques gets a fixed heading text that marks these tmpAV rows as purchase
                ' journal entries.
                dtr("Remarques") = "JOURNAL DES OPERATION D'ACHAT"

                dts.Tables("tmpAV").Rows.Add(dtr)
            End If
        Next

        ' As in Button2, an empty row is appended after the copied rows and saved with them.
        dtr = dts.Tables("tmpAV").NewRow
        dts.Tables("tmpAV").Rows.Add(dtr)

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAV")

        Hide()

        FJour.Show()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        xdat1 = DateValue(Label1.Text)
        xdat2 = DateValue(Label2.Text)

        connect26()
        Etab()
        dts1.Clear()

        ' This handler follows Button3 with vente as the source table. It copies the same columns,
        ' and only the Remarques text differs.
        sql = "select * from vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        n1 = dtt1.Rows.Count

        sql = "select * from tmpAV  order by Num "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpAV")
        dtt = dts.Tables("tmpAV")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1

            dtt.Rows(i).Delete()

        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAV")

        'Vente

        For i = 0 To n1 - 1
            If dtt1.Rows(i)("DateO") >= xdat1 And dtt1.Rows(i)("DateO") <= xdat2 Then


                dtr = dts.Tables("tmpAV").NewRow
                dtr("DateO") = dtt1.Rows(i)("DateO")
                dtr("Heure") = dtt1.Rows(i)("Heure")
                dtr("ordre") = dtt1.Rows(i)("ordre")
                dtr("Devise") = dtt1.Rows(i)("Devise")
                dtr("Montant") = dtt1.Rows(i)("Montant")
                dtr("Cours") = dtt1.Rows(i)("Cours")
                dtr("MAD") = dtt1.Rows(i)("MAD")
                dtr("Remarques") = "JOURNAL DES OPERATION DE VENTE"

                dts.Tables("tmpAV").Rows.Add(dtr)
            End If
        Next

        dtr = dts.Tables("tmpAV").NewRow
        dts.Tables("tmpAV").Rows.Add(dtr)

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAV")

        Hide()

        FJour.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        xdat1 = DateValue(Label1.Text)
        xdat2 = DateValue(Label2.Text)

        connect26()
        Etab()
        dts1.Clear()

        ' This is the same flow again with cession as the source, so tmpAV ends up holding only
        ' cession rows from the range, plus the trailing empty row.
        sql = "select * from cession"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        n1 = dtt1.Rows.Count


        sql = "select * from tmpAV  order by Num "
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dts.Clear()
        dta.Fill(dts, "tmpAV")
        dtt = dts.Tables("tmpAV")
        nb = dtt.Rows.Count

        For i = 0 To nb - 1

            dtt.Rows(i).Delete()

        Next
        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAV")

        'Cession

        For i = 0 To n1 - 1
            If dtt1.Rows(i)("DateO") >= xdat1 And dtt1.Rows(i)("DateO") <= xdat2 Then


                dtr = dts.Tables("tmpAV").NewRow
                dtr("DateO") = dtt1.Rows(i)("DateO")
                dtr("Heure") = dtt1.Rows(i)("Heure")
                dtr("ordre") = dtt1.Rows(i)("ordre")
                dtr("Devise") = dtt1.Rows(i)("Devise")
                dtr("Montant") = dtt1.Rows(i)("Montant")
                dtr("Cours") = dtt1.Rows(i)("Cours")
                dtr("MAD") = dtt1.Rows(i)("MAD")
                dtr("Remarques") = "JOURNAL DES OPERATION DE CESSION"

                dts.Tables("tmpAV").Rows.Add(dtr)
            End If
        Next

        dtr = dts.Tables("tmpAV").NewRow
        dts.Tables("tmpAV").Rows.Add(dtr)

        cmdb = New OleDbCommandBuilder(dta)
        dta.Update(dts, "tmpAV")
        Hide()

        FJour.Show()
    End Sub

End Class
