' Shared connections, adapters, datasets and global values live here and are used by every form,
' along with the subs that open the three Access files in the startup folder. The Etab, EtabG and
' Etab1 subs read the first row of the etablis table into the global establishment strings. Passer
' copies tables from ChangeG.mdb into BurC2026.mdb by emptying each destination table and
' re-adding the source rows. Quitter closes the connection, makes a daily copy of ChangeG.mdb
' under Sauv and ends the program. cmd, dta, dts, dtt and sql are shared, so a sub that reuses
' them overwrites whatever another caller left in them.
Imports System.Data.OleDb
Module Module1

    ''' <summary>
    ''' These connections are shared by every form. Each connect sub closes the connection in its
    ''' variable and replaces it with a new one.
    ''' </summary>
    Public cnx, cnx1, cnx2, cnx3, cnxF As OleDbConnection
    Public cmd, cmd1, cmd2, cmd3, cmdE, cmdv, cmdBnk, cmdTmpD As OleDbCommand
    Public dta, dta1, dta2, dta3, dtaE, dtav, dtaBnk, dtaTmpD As OleDbDataAdapter
    Public cmdb, cmdb1, cmdb2, cmdb3, cmdbE, cmdbBnk, cmdbTmpD As OleDbCommandBuilder
    ''' <summary>
    ''' These datasets are created once, when the module loads, and are emptied with Clear rather
    ''' than replaced, so a table added by an earlier Fill stays in the DataSet and later Fills add
    ''' rows to it.
    ''' </summary>
    Public dts As New DataSet, dts1 As New DataSet, dts2 As New DataSet, dts3 As New DataSet, dtsE As New DataSet, dtsv As New DataSet, dtsBnk As New DataSet, dtsTmpD As New DataSet
    Public dtt, dtt1, dtt2, dtt3, dttE, dttv, dttBnk, dttTmpD As DataTable
    Public dtc, dtc1, dtc2 As DataColumn
    Public dtr, dtr1, dtr2, dtrE, dtrTmpD As DataRow
    Public n1, n2, n3, nb1, nb2, nb3, nb, xnbonV, xnbon, nbnb As Object
    Public Lecteur As Object
    Public rownum, rownum1, nbre As Integer
    Public NbreB As Object = 1
    Public conn, conn1, connF, path, sql, sql1 As String
    Public xdat1, xdat2, xdat3 As Date
    Public xmontant, xMA, xMV, xMC, CommisGM As Double
    Public var1, vdat, var2, var3, var4, var5, var6, var7, var8, var9, var10, var11, var111 As Object
    Public xx, yy, zz, xadresse, xordre As Object
    Public VarG As Object
    Public xcodeclient, xcodefour, xcode, xcodeOP As String
    Public xlieu, xautorite As String
    Public codEtablis, codetablis1, xEtablis, xnom, xbank, xcni, xcodebnk, xvilleE, xTel, xFax, xRC, xIF, xAdressEtab, AdressEtab, xPatente, xICE, xCompte, XCapital, xCNSS As String
    Public tabCrsA(15) As Double
    ''' <summary>
    ''' CMS26's running totals per currency: amounts in tab2 and MAD in tab3, at index ordre + 2.
    ''' </summary>
    Public tab2(14), tab3(14) As Object
    Public xcodeD As String
    Public xcoursA, xcoursV, xcommis As Double

    ''' <summary>
    ''' Opens BurC2026.mdb on cnx2, the connection Passer writes to.
    ''' </summary>
    Sub connect()
        ' conn is also set by connect26, so after either sub runs it holds that sub's string. The
        ' Jet 4.0 OLE DB provider exists only for 32-bit processes, so these files open only when
        ' the program runs as 32-bit.
        conn = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\BurC2026.mdb;"
        ' The previous connection is closed before the variable is replaced, so calling this sub
        ' again doesn't leave an open connection to the same file behind.
        If cnx2 IsNot Nothing Then cnx2.Close()
        cnx2 = New OleDbConnection
        cnx2.ConnectionString = conn
        cnx2.Open()
    End Sub
    ''' <summary>
    ''' Opens BC26.mdb on cnx, the connection Etab reads from.
    ''' </summary>
    Sub connect26()
        conn = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\BC26.mdb;"
        If cnx IsNot Nothing Then cnx.Close()
        cnx = New OleDbConnection
        cnx.ConnectionString = conn
        cnx.Open()
    End Sub
    ''' <summary>
    ''' Opens ChangeG.mdb on cnx1, the source for Passer, EtabG and Etab1. It uses conn1, so it
    ''' doesn't disturb conn.
    ''' </summary>
    Sub connectG()
        conn1 = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\ChangeG.mdb;"
        If cnx1 IsNot Nothing Then cnx1.Close()
        cnx1 = New OleDbConnection
        cnx1.ConnectionString = conn1
        cnx1.Open()
    End Sub
    ''' <summary>
    ''' Closes cnx and clears the shared SQL and connection strings. cnx1 and cnx2 are left as they
    ''' are.
    ''' </summary>
    Sub deconnect()
        cnx.Close()
        sql = ""
        conn = Nothing
        cnx.Close()
        conn1 = Nothing
    End Sub
    ''' <summary>
    ''' Closes the database, copies ChangeG.mdb to Sauv\ChangeG-day-month-year.mdb if that file
    ''' doesn't exist yet, and then ends the program.
    ''' </summary>
    Sub Quitter()

        Dim instances As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcessesByName("Gchange18")
        Dim instance As System.Diagnostics.Process
        Dim Wide As Integer = 0
        Dim ch As String
        Dim vach As Integer = 0
        Dim msg As String = ""
        ' From here on, a failing statement is skipped. If deconnect fails, for example because
        ' cnx was never opened, the backup step still runs.
        On Error Resume Next
        deconnect()

        Dim nom As String = ""
        '----------------------------------------------------------------
        Dim chemin, erreur, test, vc, resp As String
        Dim Rch, supp, OuvrirF, fermer As Boolean
        Dim B As String
        ' The date is cut from the text form of Today by position: characters 1–2, 4–5 and 7–10.
        ' With a short date written as dd/mm/yyyy, this gives day-month-year joined by hyphens.
        ' The result depends on the culture's date format.
        B = Mid(Today, 1, 2) & "-" & Mid(Today, 4, 2) & "-" & Mid(Today, 7, 4) 'ChangeG04-02-2017
        Rch = False
        fermer = False
        chemin = (Application.StartupPath & "\Sauv")
        ' Dir returns an empty string when the folder doesn't exist, and only then is Sauv
        ' created.
        ch = Dir(chemin, vbDirectory)
        If ch = "" Then MkDir(chemin)
        ' The backup is skipped when today's file is already there, so each day keeps only the
        ' copy made at the first exit of that day.
        resp = Dir(Application.StartupPath & "\Sauv\ChangeG-" & B & ".mdb", vbNormal)
        If resp = "" Then
            supp = False
            FMenu.Hide()
            ' The main menu is hidden before the copy. The copy can take a moment on a large file.
            FileCopy(Application.StartupPath & "\ChangeG.mdb", Application.StartupPath & "\Sauv\ChangeG-" & B & ".mdb")
        End If

        End
        Dim co As Integer = 0
        For Each instance In instances
            co = co + 1
        Next
        If co > 1 Then instance.Kill()
        Dim TI1 As Integer = 0
        Dim Tab() As Process
        For Each pp As Process In Process.GetProcessesByName("EXCEL.EXE")
            vach = vach - pp.Id
        Next
    End Sub

    ''' <summary>
    ''' Loads the first etablis row of BC26.mdb into the global establishment fields. Each field
    ''' starts as a single space (XCapital starts at 0) and is overwritten only when the column
    ''' holds a non-empty value.
    ''' </summary>
    Sub Etab()
        Dim m34 As Object
        connect26()
        ' With errors skipped, an empty table (no row 0) or a column value that can't be compared
        ' with "" leaves the matching field at its default instead of stopping the caller.
        On Error Resume Next
        ' dts is shared with other code, so it is emptied before the Fill. Otherwise earlier rows
        ' would stay in the table and Rows(0) could be an old row.
        dts.Clear()
        sql = "select * from etablis"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx
        dta.Fill(dts, "Etablis")
        dtt = dts.Tables("Etablis")

        ' The defaults are set after the Fill and before the checks. A field whose check fails, or
        ' whose line is skipped by an error, keeps the space or 0 instead of a value left by an
        ' earlier call.
        xEtablis = " " : codEtablis = " " : AdressEtab = " "
        xvilleE = " " : xTel = " "
        xRC = " " : xIF = " " : xPatente = " " : xCompte = " " : XCapital = 0 : xCNSS = " " : xICE = " "
        If dtt.Rows(0)("nometab") <> "" Then xEtablis = dtt.Rows(0)("nometab")
        If dtt.Rows(0)("numautorise") <> "" Then codEtablis = dtt.Rows(0)("numautorise")
        If dtt.Rows(0)("Adresse") <> "" Then AdressEtab = dtt.Rows(0)("Adresse")
        If dtt.Rows(0)("Ville") <> "" Then xvilleE = dtt.Rows(0)("Ville")
        If dtt.Rows(0)("téléphone") <> "" Then xTel = dtt.Rows(0)("téléphone")
        If dtt.Rows(0)("RC") <> "" Then xRC = dtt.Rows(0)("RC")
        If dtt.Rows(0)("IF") <> "" Then xIF = dtt.Rows(0)("IF")
        If dtt.Rows(0)("Patente") <> "" Then xPatente = dtt.Rows(0)("Patente")
        If dtt.Rows(0)("compte") <> "" Then xCompte = dtt.Rows(0)("compte")
        ' capital is numeric, so it is tested with > 0 instead of against an empty string. A zero
        ' or negative value keeps XCapital at 0.
        If dtt.Rows(0)("capital") > 0 Then XCapital = dtt.Rows(0)("capital")
        If dtt.Rows(0)("CNSS") <> "" Then xCNSS = dtt.Rows(0)("CNSS")
        If dtt.Rows(0)("ICE") <> "" Then xICE = dtt.Rows(0)("ICE")
        ' The rows are dropped once the globals hold their values. Callers read the globals, not
        ' dtt.
        dts.Clear()
    End Sub
    ''' <summary>
    ''' Does the same as Etab, but reads from ChangeG.mdb through connectG and cnx1.
    ''' </summary>
    Sub EtabG()
        Dim m34 As Object
        connectG()
        On Error Resume Next
        dts.Clear()
        sql = "select * from etablis"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx1
        dta.Fill(dts, "Etablis")
        dtt = dts.Tables("Etablis")

        xEtablis = " " : codEtablis = " " : AdressEtab = " "
        xvilleE = " " : xTel = " "
        xRC = " " : xIF = " " : xPatente = " " : xCompte = " " : XCapital = 0 : xCNSS = " " : xICE = " "
        If dtt.Rows(0)("nometab") <> "" Then xEtablis = dtt.Rows(0)("nometab")
        If dtt.Rows(0)("numautorise") <> "" Then codEtablis = dtt.Rows(0)("numautorise")
        If dtt.Rows(0)("Adresse") <> "" Then AdressEtab = dtt.Rows(0)("Adresse")
        If dtt.Rows(0)("Ville") <> "" Then xvilleE = dtt.Rows(0)("Ville")
        If dtt.Rows(0)("téléphone") <> "" Then xTel = dtt.Rows(0)("téléphone")
        If dtt.Rows(0)("RC") <> "" Then xRC = dtt.Rows(0)("RC")
        If dtt.Rows(0)("IF") <> "" Then xIF = dtt.Rows(0)("IF")
        If dtt.Rows(0)("Patente") <> "" Then xPatente = dtt.Rows(0)("Patente")
        If dtt.Rows(0)("compte") <> "" Then xCompte = dtt.Rows(0)("compte")
        If dtt.Rows(0)("capital") > 0 Then XCapital = dtt.Rows(0)("capital")
        If dtt.Rows(0)("CNSS") <> "" Then xCNSS = dtt.Rows(0)("CNSS")
        If dtt.Rows(0)("ICE") <> "" Then xICE = dtt.Rows(0)("ICE")
        dts.Clear()
    End Sub
    ''' <summary>
    ''' Same steps and source as EtabG: connectG, cnx1 and the same field defaults.
    ''' </summary>
    Sub Etab1()
        Dim m34 As Object
        connectG()
        On Error Resume Next
        dts.Clear()
        sql = "select * from etablis"
        cmd = New OleDbCommand(sql)
        dta = New OleDbDataAdapter(cmd)
        cmd.Connection = cnx1
        dta.Fill(dts, "Etablis")
        dtt = dts.Tables("Etablis")

        xEtablis = " " : codEtablis = " " : AdressEtab = " "
        xvilleE = " " : xTel = " "
        xRC = " " : xIF = " " : xPatente = " " : xCompte = " " : XCapital = 0 : xCNSS = " " : xICE = " "
        If dtt.Rows(0)("nometab") <> "" Then xEtablis = dtt.Rows(0)("nometab")
        If dtt.Rows(0)("numautorise") <> "" Then codEtablis = dtt.Rows(0)("numautorise")
        If dtt.Rows(0)("Adresse") <> "" Then AdressEtab = dtt.Rows(0)("Adresse")
        If dtt.Rows(0)("Ville") <> "" Then xvilleE = dtt.Rows(0)("Ville")
        If dtt.Rows(0)("téléphone") <> "" Then xTel = dtt.Rows(0)("téléphone")
        If dtt.Rows(0)("RC") <> "" Then xRC = dtt.Rows(0)("RC")
        If dtt.Rows(0)("IF") <> "" Then xIF = dtt.Rows(0)("IF")
        If dtt.Rows(0)("Patente") <> "" Then xPatente = dtt.Rows(0)("Patente")
        If dtt.Rows(0)("compte") <> "" Then xCompte = dtt.Rows(0)("compte")
        If dtt.Rows(0)("capital") > 0 Then XCapital = dtt.Rows(0)("capital")
        If dtt.Rows(0)("CNSS") <> "" Then xCNSS = dtt.Rows(0)("CNSS")
        If dtt.Rows(0)("ICE") <> "" Then xICE = dtt.Rows(0)("ICE")
        dts.Clear()
    End Sub
    ''' <summary>
    ''' Replaces the contents of Achat, Vente, Banque, Devise and Etablis in BurC2026.mdb with those
    ''' of ChangeG.mdb. In Nbre and Defaut it overwrites only the first row. Form1 shows the name of
    ''' each table once it is done. This sub has no error handler, so a failure at any step raises
    ''' out of it with the earlier tables already written.
    ''' </summary>
    Sub Passer()
        connectG()
        connect()
        ' Form1 serves as a progress window. Label1 is updated after each table, and the form is
        ' hidden at the end.
        Form1.Show()
        '-----------------------------------------------------------------table Achat
        sql = "select * from Achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Achat")
        dtt1 = dts1.Tables("Achat")
        n1 = dtt1.Rows.Count

        sql = "select * from Achat"
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "Achat")
        dtt2 = dts2.Tables("Achat")
        n2 = dtt2.Rows.Count
        ' Delete only marks a row in the DataTable, so the row count stays n2 and indexing by C
        ' stays valid during the loop.
        For C = 0 To (n2 - 1)
            dtt2.Rows(C).Delete()
        Next
        ' The command builder creates the DELETE and INSERT commands that Update needs from the
        ' SELECT. It can build DELETE and UPDATE only when the table returns a primary key or
        ' unique column.
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Achat")

        ' For example, with 5 source rows, A runs from 0 to 4 and appends 5 new rows after the 3
        ' committed deletions. The table then holds exactly the source rows.
        For A = 0 To (n1 - 1)
            dtr = dts2.Tables("Achat").NewRow()
            ' Column 0 isn't copied, so each new row keeps its default for that column. Columns 1
            ' to 39 are copied by position, which requires the two Achat tables to have their
            ' columns in the same order.
            For B = 1 To 39
                dtr(B) = dtt1.Rows(A)(B)
            Next
            ' These columns are assigned again by name. They are copied even if their position
            ' falls outside 1 to 39 or differs between the two files.
            dtr("MontantAcheté") = dtt1.Rows(A)("MontantAcheté")
            dtr("CoursAppliqué") = dtt1.Rows(A)("CoursAppliqué")
            dtr("ContreValDH") = dtt1.Rows(A)("ContreValDH")
            dts2.Tables("Achat").Rows.Add(dtr)

        Next
        ' Update sends only the rows added since the deletions were committed, as INSERT
        ' statements.
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Achat")
        Form1.Label1.Text = "Achats"
        '-----------------------------------------------------------------table Vente
        sql = "select * from Vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Vente")
        dtt1 = dts1.Tables("Vente")
        n1 = dtt1.Rows.Count

        sql = "select * from Vente"
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "Vente")
        dtt2 = dts2.Tables("Vente")
        n2 = dtt2.Rows.Count
        For D = 0 To (n2 - 1)
            dtt2.Rows(D).Delete()
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Vente")

        ' Same copy as Achat, by position for columns 1 to 39, plus MontantVendu by name.
        For E = 0 To (n1 - 1)
            dtr = dts2.Tables("Vente").NewRow()
            For F = 1 To 39
                dtr(F) = dtt1.Rows(E)(F)
            Next
            dtr("MontantAcheté") = dtt1.Rows(E)("MontantAcheté")
            dtr("MontantVendu") = dtt1.Rows(E)("MontantVendu")
            dtr("CoursAppliqué") = dtt1.Rows(E)("CoursAppliqué")
            dtr("ContreValDH") = dtt1.Rows(E)("ContreValDH")
            dts2.Tables("Vente").Rows.Add(dtr)

        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Vente")
        Form1.Label1.Text = "Vente"
        '-----------------------------------------------------------------table Banque
        sql = "select * from Banque"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Banque")
        dtt1 = dts1.Tables("Banque")
        n1 = dtt1.Rows.Count

        sql = "select * from Banque"
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "Banque")
        dtt2 = dts2.Tables("Banque")
        n2 = dtt2.Rows.Count
        For G = 0 To (n2 - 1)
            dtt2.Rows(G).Delete()
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Banque")

        ' Banque copies only columns 1 to 25 by position, plus the four amount and rate columns by
        ' name.
        For H = 0 To (n1 - 1)
            dtr = dts2.Tables("Banque").NewRow()
            For I = 1 To 25
                dtr(I) = dtt1.Rows(H)(I)
            Next
            dtr("MontantAcheté") = dtt1.Rows(H)("MontantAcheté")
            dtr("MontantVendu") = dtt1.Rows(H)("MontantVendu")
            dtr("CoursAppliqué") = dtt1.Rows(H)("CoursAppliqué")
            dtr("ContreValDH") = dtt1.Rows(H)("ContreValDH")
            dts2.Tables("Banque").Rows.Add(dtr)
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Banque")
        Form1.Label1.Text = "Banque"
        '------------------------------------------------------------------table Devise
        sql = "select * from Devise"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Devise")
        dtt1 = dts1.Tables("Devise")
        n1 = dtt1.Rows.Count

        sql = "select * from Devise"
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "Devise")
        dtt2 = dts2.Tables("Devise")
        n2 = dtt2.Rows.Count
        For J = 0 To (n2 - 1)
            dtt2.Rows(J).Delete()
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Devise")

        ' Devise rows are copied by position for columns 1 to 21, with no column set by name.
        For J1 = 0 To (n1 - 1)
            dtr = dts2.Tables("Devise").NewRow()
            For J2 = 1 To 21
                dtr(J2) = dtt1.Rows(J1)(J2)
            Next

            dts2.Tables("Devise").Rows.Add(dtr)
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Devise")
        Form1.Label1.Text = "Devise"
        '------------------------------------------------------------------table Nbre
        sql = "select * from Nbre"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Nbre")
        dtt1 = dts1.Tables("Nbre")
        n1 = dtt1.Rows.Count

        sql = "select * from Nbre"
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "Nbre")
        dtt2 = dts2.Tables("Nbre")
        n2 = dtt2.Rows.Count
        For JJ = 0 To (n2 - 1)
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Nbre")

        ' Nbre isn't emptied. Columns 1 to 12 of its first row are overwritten with the source's
        ' first row, so both tables need at least one row. That row is then sent as an UPDATE.
        For J22 = 1 To 12
            dtt2.Rows(0)(J22) = dtt1.Rows(0)(J22)
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Nbre")
        Form1.Label1.Text = "Nbre"

        '------------------------------------------------------------------table Defaut
        sql = "select * from Defaut"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Defaut")
        dtt1 = dts1.Tables("Defaut")
        n1 = dtt1.Rows.Count

        sql = "select * from Defaut"
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "Defaut")
        dtt2 = dts2.Tables("Defaut")
        n2 = dtt2.Rows.Count
        For o = 0 To (n2 - 1)

        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Defaut")

        ' Defaut is handled like Nbre, for columns 1 to 10 of the first row.
        For o1 = 1 To 10
            dtt2.Rows(0)(o1) = dtt1.Rows(0)(o1)
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Defaut")
        Form1.Label1.Text = "Défault"
        '------------------------------------------------------------------table etablis
        sql = "select * from Etablis"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx1
        dts1.Clear()
        dta1.Fill(dts1, "Etablis")
        dtt1 = dts1.Tables("Etablis")
        n1 = dtt1.Rows.Count

        sql = "select * from Etablis"
        cmd2 = New OleDbCommand(sql)
        dta2 = New OleDbDataAdapter(cmd2)
        cmd2.Connection = cnx2
        dts2.Clear()
        dta2.Fill(dts2, "Etablis")
        dtt2 = dts2.Tables("Etablis")
        n2 = dtt2.Rows.Count
        For G1 = 0 To (n2 - 1)
            dtt2.Rows(G1).Delete()
        Next
        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Etablis")
        ' Only the first source row is copied into the emptied Etablis table, for columns 1 to 25.
        ' Any further source rows are dropped.
        dtr = dts2.Tables("Etablis").NewRow()
        For H1 = 1 To 25
            dtr(H1) = dtt1.Rows(0)(H1)
        Next
        dts2.Tables("Etablis").Rows.Add(dtr)

        cmdb2 = New OleDbCommandBuilder(dta2)
        dta2.Update(dts2, "Etablis")
        Form1.Label1.Text = "Etablis"
        '------------------------------------------------------------------Fin table etablis
        Form1.Hide()
        MsgBox("Données Passées! ")
        ' Both connections are closed and set to Nothing, so the next caller must run connectG or
        ' connect again before using them.
        cnx1.Close()
        cnx2.Close()
        cnx1 = Nothing
        cnx2 = Nothing
    End Sub

End Module
