Imports ClosedXML.Excel

''' <summary>
''' Le menu 2026 (FM26) : l'import des exports achat.xlsx, vente.xlsx et cession.xlsx, ses
''' consultations, sa société, les boutons CSV sur achatcsv.csv et la sortie.
''' </summary>
Public Class M26Tests

    ''' <summary>
    ''' The time part checks that the import keeps only the date; Export writes it into columns C, F
    ''' and L of every row.
    ''' </summary>
    Private Shared ReadOnly Jour As New DateTime(2026, 7, 15, 10, 30, 0)

    ' Un export : la ligne 1 porte les titres, chaque ligne suivante une opération, par colonne.
    Private Shared Sub Export(fichier As String, feuille As String, ParamArray lignes As String()())
        Using classeur As New XLWorkbook()
            Dim ws = classeur.AddWorksheet(feuille)
            ws.Cell("A1").Value = "Titres"
            For i = 0 To lignes.Length - 1
                ' Row i of lignes lands on sheet row i + 2, since row 1 holds the titles and only
                ' A1 gets one.
                ws.Cell("C" & (i + 2)).Value = Jour
                ws.Cell("F" & (i + 2)).Value = Jour
                ws.Cell("L" & (i + 2)).Value = Jour
                For Each cellule In lignes(i)
                    Dim valeur As String = cellule.Substring(cellule.IndexOf("="c) + 1)
                    Dim nombre As Double
                    ws.Cell(cellule.Substring(0, cellule.IndexOf("="c)) & (i + 2)).Value = XLCellValue.FromObject(If(Double.TryParse(valeur, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, nombre), nombre, valeur))
                Next
            Next
            classeur.SaveAs(Chemin(fichier))
        End Using
    End Sub

    ''' <summary>
    ''' Each workbook uses its own sheet name and column layout. Only the first row of each should
    ''' be imported; the others are cancelled, paid by card or still in progress.
    ''' </summary>
    Private Shared Sub Exports()
        Export("achat.xlsx", "operation_achat_view",
               {"Z=EUR", "AA=Enregistrée", "AI=Billet de banque", "AJ=1000", "AK=10.8", "AL=10800"},
               {"Z=USD", "AA=Annulée", "AI=Billet de banque", "AJ=50", "AK=10", "AL=500"},
               {"Z=USD", "AA=Enregistrée", "AI=Carte Bancaire", "AJ=70", "AK=10", "AL=700"})
        Export("vente.xlsx", "operation_vente_view",
               {"AJ=Enregistrée", "AU=GBP", "AW=600", "AV=12", "AS=7200"},
               {"AJ=Annulée", "AU=EUR", "AW=1", "AV=11", "AS=11"})
        Export("cession.xlsx", "operation_cession_view",
               {"P=Finalisée", "X=JPY", "AA=400", "AB=0.07", "Y=28"},
               {"P=En cours", "X=EUR", "AA=9", "AB=10", "Y=90"})
    End Sub

    <Fact>
    Public Sub LImportNeGardeQueLesOperationsValablesAvecLOrdreDeLeurDevise()
        Bases()
        Exports()
        ' The CHF row must disappear, so the import replaces the table's contents instead of
        ' adding to them.
        Executer("BC26", "INSERT INTO achat (Devise) VALUES ('CHF')")
        ' The single message box proves no error was reported. Each currency's Ordre (EUR 0, GBP
        ' 3, JPY 14) comes from the currency, not from the workbook.
        Assert.Equal({"Données Importées"}, Dialogues(Sub() Cliquer(Formes.FM26.Button1)))
        Dim attendu As New Dictionary(Of String, Object()) From {
            {"achat", {New Date(2026, 7, 15), 0L, "EUR", 1000.0, 10.8, 10800.0}},
            {"vente", {New Date(2026, 7, 15), 3L, "GBP", 600.0, 12.0, 7200.0}},
            {"cession", {New Date(2026, 7, 15), 14L, "JPY", 400.0, 0.07, 28.0}}}
        For Each table In attendu.Keys
            Assert.Equal(attendu(table), Lire("BC26", "SELECT DateO, Ordre, Devise, Montant, Cours, MAD FROM " & table).Rows.Cast(Of DataRow).Single().ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub UnClasseurManquantArreteLImportSansViderSaTable()
        Bases()
        Exports()
        ' Without vente.xlsx the import stops with one message. Achat is already filled with EUR,
        ' but vente keeps its CHF row.
        IO.File.Delete(Chemin("vente.xlsx"))
        Executer("BC26", "INSERT INTO vente (Devise) VALUES ('CHF')")
        Dim textes = Dialogues(Sub() Cliquer(Formes.FM26.Button1))
        Assert.StartsWith("Import interrompu : ", textes.Single())
        Assert.Equal("EUR", Lire("BC26", "SELECT Devise FROM achat").Rows(0)(0))
        Assert.Equal("CHF", Lire("BC26", "SELECT Devise FROM vente").Rows.Cast(Of DataRow).Single()(0))
    End Sub

    <Theory>
    <InlineData("Button5", "FCA26", "achat")>
    <InlineData("Button6", "FCV26", "vente")>
    <InlineData("Button4", "FCC26", "cession")>
    Public Sub ChaqueConsultationMontreLesLignesDeSaTable(bouton As String, forme As String, table As String)
        Bases()
        Executer("BC26", "INSERT INTO " & table & " (Devise) VALUES ('EUR'), ('USD')")
        ' Controls.Find searches nested containers too, so the button is found wherever it sits on
        ' FM26.
        Cliquer(Formes.FM26.Controls.Find(bouton, True)(0))
        Assert.Equal({"EUR", "USD"}, Colonne(forme, "Devise"))
    End Sub

    ''' <summary>
    ''' Imported EUR purchases (1000) and GBP sales (600) must appear in tmpD once the commission is
    ''' run from FM26 with a start date of July 15.
    ''' </summary>
    <Fact>
    Public Sub LaCommissionDesOperationsImporteesLesMontre()
        Bases()
        Exports()
        Dialogues(Sub() Cliquer(Formes.FM26.Button1))
        Cliquer(Formes.FM26.Button8)
        Formes.FCommis.DateTimePicker1.Value = New Date(2026, 7, 15)
        Cliquer(Formes.FCommis.Button1)
        Dim tmpD = Lire("BC26", "SELECT ordre, achat, vente FROM tmpD WHERE ordre IN (0, 3) ORDER BY ordre")
        Assert.Equal(New Object() {0L, 1000.0, 0.0, 3L, 0.0, 600.0}, tmpD.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray))
    End Sub

    <Fact>
    Public Sub SocieteEnregistreLaLigneDeBC26()
        Bases()
        ' Button10 of FM26 opens FST; saving it writes the typed name and email into BC26's
        ' etablis row.
        Cliquer(Formes.FM26.Button10)
        Taper(Formes.FST.NometabTextBox, "Change Atlas")
        Taper(Formes.FST.EmailTextBox, "contact@atlas.ma")
        Formes.FST.EtablisBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Change Atlas", "contact@atlas.ma"}, Lire("BC26", "SELECT nometab, Email FROM etablis").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub LeBouton2ConvertitLeCsvEnClasseurXlsx()
        Bases()
        IO.File.WriteAllLines(Chemin("achatcsv.csv"), {"Num,Paiement,Montant", "1,Carte Bancaire,500"})
        ' Deleting any older achat2.xlsx makes the check read a workbook written by this click.
        IO.File.Delete(Chemin("achat2.xlsx"))
        Assert.Equal({"Conversion terminée", "ok"}, Dialogues(Sub() Cliquer(Formes.FM26.Button2)))
        Using classeur As New XLWorkbook(Chemin("achat2.xlsx"))
            Dim feuille = classeur.Worksheet("achatcsv")
            ' Cells are read as strings, so "1" and "500" compare as text.
            Assert.Equal({"Num", "Paiement", "Montant", "1", "Carte Bancaire", "500"}, feuille.Range("A1:C2").Cells().Select(Function(c) c.GetString()))
        End Using
    End Sub

    <Fact>
    Public Sub LeBouton3RemplaceLesVirgulesParDesPointsVirgules()
        Bases()
        IO.File.WriteAllLines(Chemin("achatcsv.csv"), {"Num,Paiement", "1,Billet"})
        Assert.Equal({"Conversion terminée"}, Dialogues(Sub() Cliquer(Formes.FM26.Button3)))
        ' Each comma becomes a semicolon, and the result goes to achatcsv2.csv.
        Assert.Equal({"Num;Paiement", "1;Billet"}, IO.File.ReadAllLines(Chemin("achatcsv2.csv")))
    End Sub

    <Fact>
    Public Sub LeBouton15CompteLesLignesPayeesParCarte()
        Bases()
        ' The header is not counted, and the last line has "Carte Bancaire" in its second field
        ' but still counts, giving 3.
        IO.File.WriteAllLines(Chemin("achatcsv.csv"), {"Paiement;Num;Montant", "Carte Bancaire;1;500", "Billet de banque;2;300", "Carte Bancaire;3;200", "4;Carte Bancaire;100"})
        Assert.Equal({"3"}, Dialogues(Sub() Cliquer(Formes.FM26.Button15)))
        IO.File.Delete(Chemin("achatcsv.csv"))
        ' Without the file the button reports one message starting "Lecture interrompue : ".
        Assert.StartsWith("Lecture interrompue : ", Dialogues(Sub() Cliquer(Formes.FM26.Button15)).Single())
    End Sub

    <Fact>
    Public Sub LesBoutons13Et14OuvrentEtLisentLeCsv()
        Bases()
        IO.File.WriteAllLines(Chemin("achatcsv.csv"), {"Num,Paiement", "1,Billet"})
        Cliquer(Formes.FM26.Button13)
        Cliquer(Formes.FM26.Button14)
        IO.File.Delete(Chemin("achatcsv.csv"))
        ' Once the file is gone Button14 fails; Cliquer calls OnClick by reflection, so the
        ' exception arrives wrapped in TargetInvocationException.
        Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Cliquer(Formes.FM26.Button14))
    End Sub

    <Fact>
    Public Sub LeBouton9TermineLeProgramme()
        Bases()
        ' The button ends the program, so it runs in its own process. It must exit with code 0
        ' before printing "Toujours là".
        Dim sortie As String = Lancer("QuitterM26")
        Assert.DoesNotContain("Toujours là", sortie)
        Assert.EndsWith("Code de sortie : 0", sortie)
    End Sub

End Class
