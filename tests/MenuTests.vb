''' <summary>
''' Les boutons du menu (FMenu), créé et jamais montré : les saisies, les consultations, la
''' société, le transfert depuis ChangeG.mdb, FM26 et la sortie.
''' </summary>
Public Class MenuTests

    ''' <summary>
    ''' A date without time, because DateO is compared with it while the time is checked separately
    ''' in Heure.
    ''' </summary>
    Private Shared ReadOnly Jour As New Date(2026, 7, 15)

    ''' <summary>
    ''' The Banque cession stores its amount in MontantVendu, like a sale. The amount column is
    ''' passed in so one check fits all three entry forms.
    ''' </summary>
    <Theory>
    <InlineData("SaisieAchat", "Achat", "MontantAcheté")>
    <InlineData("SaisieVente", "Vente", "MontantVendu")>
    <InlineData("SaisieCession", "Banque", "MontantVendu")>
    Public Sub ChaqueSaisieEnregistreLaLigneTapeeEtRevientAuMenu(scenario As String, table As String, montant As String)
        Bases()
        ' This USD row shows which save empties the journal: only the purchase entry removes it.
        Executer("BurC2026", "INSERT INTO journal (CodeD) VALUES ('USD')")
        Dim sortie As String = Lancer(scenario)
        ' The save message is followed directly by the trial message, because reloading the menu
        ' ends the process.
        Assert.Contains("Dialogue : C'est Enregistré !" & vbLf & "Dialogue : Période d'essai expirée!", sortie)
        Dim ligne As DataRow = Lire("BurC2026", "SELECT * FROM " & table).Rows.Cast(Of DataRow).Single()
        Assert.Equal(Jour, ligne("DateO"))
        Assert.Equal(New Object() {"10:30", "EUR"}, {ligne("Heure"), ligne("CodeD")})
        ' The rate was typed as "10,8" with a comma and must be stored as 10.8.
        Assert.Equal({1000.0, 10.8, 10800.0}, {ligne(montant), ligne("CoursAppliqué"), ligne("ContreValDH")})
        ' Ajout Achats vide d'abord le journal.
        Assert.Equal(If(table = "Achat", 0, 1), Lire("BurC2026", "SELECT * FROM journal").Rows.Count)
    End Sub

    <Theory>
    <InlineData("Button5", "FCA", "Achat")>
    <InlineData("Button6", "FCVV", "Vente")>
    <InlineData("Button4", "FCC", "Banque")>
    <InlineData("Button7", "FCaisse", "Caisse")>
    Public Sub ChaqueConsultationMontreLesLignesDeSaTable(bouton As String, forme As String, table As String)
        Bases()
        Executer("BurC2026", "INSERT INTO " & table & " (CodeD) VALUES ('EUR'), ('USD')")
        Cliquer(Formes.FMenu.Controls.Find(bouton, True)(0))
        ' Each menu consultation lists its table's CodeD values in the grid of its own form, in
        ' insertion order.
        Assert.Equal({"EUR", "USD"}, Colonne(forme, "CodeD"))
    End Sub

    <Fact>
    Public Sub SocieteEnregistreCeQuiEstTape()
        Bases()
        ' Runs in its own process because saving returns to the menu, which ends the process; the
        ' typed name and city must still be in BurC2026.
        Dim sortie As String = Lancer("Societe")
        Assert.Contains("Dialogue : C'est Enregistré !", sortie)
        Dim ligne As DataRow = Lire("BurC2026", "SELECT * FROM Etablis").Rows.Cast(Of DataRow).Single()
        Assert.Equal(New Object() {"Change du Port", "Tanger"}, {ligne("nometab"), ligne("Ville")})
    End Sub

    ''' <summary>
    ''' The answer "1954" to the "Num?" box replaces the GBP rows in Achat, Vente and Banque with
    ''' ChangeG's two rows. Devise is copied too, and Form1 ends hidden with its label on "Etablis".
    ''' </summary>
    <Fact>
    Public Sub LeCode1954RemplaceLesOperationsDeBurC2026ParCellesDeChangeG()
        Bases()
        For Each table In {"Achat", "Vente", "Banque"}
            Executer("BurC2026", "INSERT INTO " & table & " (DateO, CodeD, MontantAcheté) VALUES (?, 'GBP', 1)", Jour)
            Executer("ChangeG", "INSERT INTO " & table & " (DateO, CodeD, MontantAcheté, ContreValDH) VALUES (?, 'EUR', 100, 1080), (?, 'USD', 200, 2000)", Jour, Jour)
        Next
        Executer("ChangeG", "INSERT INTO Devise (Champ1, Champ21) VALUES ('EUR', 'x')")
        Dim textes = Dialogues(Sub() Cliquer(Formes.FMenu.Button11), "1954")
        Assert.Equal({"Num?", "Données Passées! "}, textes)
        For Each table In {"Achat", "Vente", "Banque"}
            Dim lignes = Lire("BurC2026", "SELECT CodeD, MontantAcheté, ContreValDH FROM " & table)
            Assert.Equal({"EUR", 100.0, 1080.0, "USD", 200.0, 2000.0}, lignes.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray))
        Next
        Assert.Equal({"EUR", "x"}, Lire("BurC2026", "SELECT Champ1, Champ21 FROM Devise").Rows(0).ItemArray)
        Assert.Equal("Etablis", Formes.Form1.Label1.Text)
        Assert.False(Formes.Form1.Visible)
    End Sub

    ''' <summary>
    ''' Nbre and Defaut keep a single row with Num 1 and take ChangeG's values. Of ChangeG's two
    ''' Etablis rows only 'Source' is copied.
    ''' </summary>
    <Fact>
    Public Sub NbreEtDefautSontRemplacesSurPlaceEtEtablisNePrendQueLaPremiereLigne()
        Bases()
        Executer("ChangeG", "UPDATE Nbre SET Champ1 = '7', Champ12 = '12'")
        Executer("ChangeG", "UPDATE Defaut SET Champ1 = 'EUR', Champ10 = '10'")
        Executer("ChangeG", "UPDATE Etablis SET nometab = 'Source', Champ25 = 'z'")
        Executer("ChangeG", "INSERT INTO Etablis (nometab) VALUES ('Seconde')")
        Dialogues(Sub() Cliquer(Formes.FMenu.Button11), "1954")
        Assert.Equal({1L, "7", "12"}, Lire("BurC2026", "SELECT Num, Champ1, Champ12 FROM Nbre").Rows.Cast(Of DataRow).Single().ItemArray)
        Assert.Equal({1L, "EUR", "10"}, Lire("BurC2026", "SELECT Num, Champ1, Champ10 FROM Defaut").Rows.Cast(Of DataRow).Single().ItemArray)
        Assert.Equal({"Source", "z"}, Lire("BurC2026", "SELECT nometab, Champ25 FROM Etablis").Rows.Cast(Of DataRow).Single().ItemArray)
    End Sub

    <Fact>
    Public Sub UnAutreCodeDitIncorrectEtNeCopieRien()
        Bases()
        Executer("ChangeG", "INSERT INTO Achat (CodeD) VALUES ('EUR')")
        Executer("BurC2026", "INSERT INTO Achat (CodeD) VALUES ('GBP')")
        ' Any other code gets "Incorrect !" and leaves BurC2026's Achat untouched.
        Assert.Equal({"Num?", "Incorrect !"}, Dialogues(Sub() Cliquer(Formes.FMenu.Button11), "1234"))
        Assert.Equal("GBP", Lire("BurC2026", "SELECT CodeD FROM Achat").Rows.Cast(Of DataRow).Single()(0))
    End Sub

    <Fact>
    Public Sub LeBouton12OuvreFM26SurLaSocieteDeBC26()
        Bases()
        Executer("BC26", "UPDATE etablis SET nometab = 'Change Atlas'")
        Cliquer(Formes.FMenu.Button12)
        Assert.True(Formes.FM26.Visible)
        ' FM26 shows the company name read from BC26, not from BurC2026.
        Assert.Equal("Change Atlas", Formes.FM26.Label3.Text)
    End Sub

    <Fact>
    Public Sub LeBouton9TermineLeProgramme()
        ' No Bases() here; the scenario only clicks Button9 of FMenu, which must end the process
        ' with code 0.
        Dim sortie As String = Lancer("QuitterMenu")
        Assert.DoesNotContain("Toujours là", sortie)
        Assert.EndsWith("Code de sortie : 0", sortie)
    End Sub

End Class
