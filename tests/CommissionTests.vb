''' <summary>
''' FCommis, ouvert par le bouton COMMISSION du menu : la commission de la période (CMS26, montrée
''' par FCMS26) et les journaux (montrés par FJour).
''' </summary>
Public Class CommissionTests

    ''' <summary>
    ''' Inserts one BC26 operation at 10:00 and derives Cours as mad / montant, so 600 EUR for 6480
    ''' MAD gets a rate of 10.8; montant must not be zero, or the Double division gives Infinity or
    ''' NaN instead of a rate.
    ''' </summary>
    Private Shared Sub Operation(table As String, jour As Date, ordre As Integer, devise As String, montant As Double, mad As Double)
        Executer("BC26", "INSERT INTO " & table & " (DateO, Heure, Ordre, Devise, Montant, Cours, MAD) VALUES (?, '10:00', ?, ?, ?, ?, ?)", jour, ordre, devise, montant, mad / montant, mad)
    End Sub

    ' Le menu ouvre FCommis ; l'utilisateur choisit la période (du 1er au 31 juillet 2026) puis clique.
    Private Shared Sub Periode(bouton As String, Optional du As Date = #7/1/2026#, Optional au As Date = #7/31/2026#)
        ' Button8 of the menu opens FCommis; the pickers are set only after it is shown, and the
        ' button is then looked up by name among the form's direct controls.
        Cliquer(Formes.FMenu.Button8)
        Formes.FCommis.DateTimePicker1.Value = du
        Formes.FCommis.DateTimePicker2.Value = au
        Cliquer(Formes.FCommis.Controls(bouton))
    End Sub

    ''' <summary>
    ''' EUR in July: purchases 600 + 400 for 10 800 MAD give CoursA 10.8, the sale 6 600 / 600 gives
    ''' 11.0, and the cession 4 350 / 400 = 10.875 is kept as 10.88.
    ''' </summary>
    <Fact>
    Public Sub LaCommissionDeLaPeriodeDonneTauxEtMargeParDevise()
        Bases()
        ' Every tmpD row must carry this company name in NomEtab, whether or not the currency has
        ' operations.
        Executer("BC26", "UPDATE etablis SET nometab = 'Change Atlas'")
        Operation("achat", New Date(2026, 7, 1), 0, "EUR", 600, 6480)
        Operation("achat", New Date(2026, 7, 31), 0, "EUR", 400, 4320)
        Operation("vente", New Date(2026, 7, 10), 0, "EUR", 600, 6600)
        Operation("cession", New Date(2026, 7, 20), 0, "EUR", 400, 4350)
        ' The USD operations fall one day before and one day after the period, so they must not
        ' count and the USD row stays at zero.
        Operation("achat", New Date(2026, 6, 30), 1, "USD", 100, 1000)
        Operation("vente", New Date(2026, 8, 1), 1, "USD", 100, 1010)
        Periode("Button1")
        ' Ordering by ordre puts EUR (ordre 0) in row 0.
        Dim tmpD = Lire("BC26", "SELECT * FROM tmpD ORDER BY ordre")
        Dim eur As DataRow = tmpD.Rows(0)
        Assert.Equal(New Object() {"EUR", 1000.0, 10800.0, 10.8, 600.0, 6600.0, 11.0, 400.0, 4350.0, 10.88},
                     {eur("devise"), eur("achat"), eur("totach"), eur("CoursA"), eur("vente"), eur("totvent"), eur("CoursV"), eur("ventBnk"), eur("totBnk"), eur("CoursBNK")})
        ' Ventes et cessions égalent les achats : la marge est 6 600 + 4 350 - 10 800.
        Assert.Equal(150.0, CDbl(eur("Commis")), 6)
        For Each ligne As DataRow In tmpD.Rows
            ' Every currency other than EUR still has a row, with zero amounts and zero margin.
            If ligne("ordre") > 0 Then Assert.Equal(New Object() {0.0, 0.0, 0.0, 0.0}, {ligne("achat"), ligne("vente"), ligne("ventBnk"), ligne("Commis")})
            Assert.Equal("Change Atlas", ligne("NomEtab"))
        Next
        Assert.False(Formes.FCommis.Visible)
        ' After the click FCommis is hidden and the FCMS26 report grid holds 16 rows.
        Assert.Equal(16, Formes.FCMS26.ReportViewer1.Grille.Rows.Count)
    End Sub

    ''' <summary>
    ''' Three GBP are bought but only two leave, so the margin is not 11 + 10.9 - 32.5 = -10.6. Each
    ''' unit sold or ceded is priced against the purchase rate 32.5 / 3 = 10.8333, rounded to 10.83.
    ''' </summary>
    <Fact>
    Public Sub SansEgaliteLaMargeSeCalculeSurLesTauxArrondis()
        Bases()
        Operation("achat", New Date(2026, 7, 2), 3, "GBP", 3, 32.5)
        Operation("vente", New Date(2026, 7, 3), 3, "GBP", 1, 11)
        Operation("cession", New Date(2026, 7, 4), 3, "GBP", 1, 10.9)
        Periode("Button1")
        Dim gbp As DataRow = Lire("BC26", "SELECT * FROM tmpD WHERE ordre = 3").Rows(0)
        Assert.Equal(10.83, CDbl(gbp("CoursA")))
        ' 1 x (11,00 - 10,83) + 1 x (10,90 - 10,83)
        Assert.Equal(0.24, CDbl(gbp("Commis")), 6)
    End Sub

    ' Du 1er janvier au 1er décembre de l'année en cours, CMS26 prend la moyenne des achats telle quelle.
    <Theory>
    <InlineData(1, 7, 31, 7)>
    <InlineData(1, 1, 1, 12)>
    Public Sub SansAchatVenteOuCessionLeTauxEstCeluiDeRepliEtLaMargeUnNombre(jour1 As Integer, mois1 As Integer, jour2 As Integer, mois2 As Integer)
        ' The year comes from Today because the expected fallback depends on the current year; the
        ' two cases are July alone and January 1 to December 1.
        Bases()
        Dim an As Integer = Today.Year
        Operation("achat", New Date(an, 7, 2), 0, "EUR", 1000, 10800)
        Operation("vente", New Date(an, 7, 3), 0, "EUR", 600, 6600)
        Operation("achat", New Date(an, 7, 2), 1, "USD", 100, 1000)
        Operation("vente", New Date(an, 7, 3), 3, "GBP", 1, 11)
        Periode("Button1", New Date(an, mois1, jour1), New Date(an, mois2, jour2))
        ' Four columns for ordre 0, 1 and 3 are flattened row by row and rounded to six decimals,
        ' giving the twelve expected values.
        Dim tmpD = Lire("BC26", "SELECT CoursA, CoursV, CoursBNK, Commis FROM tmpD WHERE ordre IN (0, 1, 3) ORDER BY ordre")
        ' EUR sans cession : 600 x (11,00 - 10,80) ; USD jamais vendu ; GBP jamais acheté.
        Assert.Equal(New Double() {10.8, 11.0, 0.0, 120.0, 10.0, 0.0, 0.0, 0.0, 0.0, 11.0, 0.0, 11.0},
                     tmpD.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray).Select(Function(v) Math.Round(CDbl(v), 6)))
    End Sub

    ''' <summary>
    ''' Each journal gets four rows dated June 30, July 1, July 31 and August 1, with Montant equal
    ''' to the day number, so the amounts 1 and 31 show that only the two days inside the period
    ''' survive, each tagged with the journal's title in Remarques.
    ''' </summary>
    <Theory>
    <InlineData("Button3", "achat", "JOURNAL DES OPERATION D'ACHAT")>
    <InlineData("Button4", "vente", "JOURNAL DES OPERATION DE VENTE")>
    <InlineData("Button5", "cession", "JOURNAL DES OPERATION DE CESSION")>
    Public Sub ChaqueJournalNeGardeQueLesOperationsDeLaPeriode(bouton As String, table As String, titre As String)
        Bases()
        For Each jour In {New Date(2026, 6, 30), New Date(2026, 7, 1), New Date(2026, 7, 31), New Date(2026, 8, 1)}
            Operation(table, jour, 0, "EUR", jour.Day, 11 * jour.Day)
        Next
        Periode(bouton)
        Dim lignes = Lire("BC26", "SELECT DateO, Montant, Remarques FROM tmpAV WHERE DateO IS NOT NULL ORDER BY DateO")
        Assert.Equal(New Object() {New Date(2026, 7, 1), 1.0, titre, New Date(2026, 7, 31), 31.0, titre}, lignes.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray))
        Assert.True(Formes.FJour.Visible)
        ' FJour's report grid then has 3 rows.
        Assert.Equal(3, Formes.FJour.ReportViewer1.Grille.Rows.Count)
    End Sub

    ''' <summary>
    ''' Purchases use rate 10 and sales rate 11 with amounts equal to the day number. Only July 1
    ''' and 31 survive: purchases come before sales, and each row leaves the other side's amount
    ''' null.
    ''' </summary>
    <Fact>
    Public Sub LeJournalReprendLesAchatsEtVentesDeLaPeriodeDansBurC2026()
        Bases()
        For Each jour In {New Date(2026, 6, 30), New Date(2026, 7, 1), New Date(2026, 7, 31), New Date(2026, 8, 1)}
            Executer("BurC2026", "INSERT INTO Achat (DateO, CodeD, MontantAcheté, CoursAppliqué, ContreValDH) VALUES (?, 'EUR', ?, 10, ?)", jour, jour.Day, 10 * jour.Day)
            Executer("BurC2026", "INSERT INTO Vente (DateO, CodeD, MontantVendu, CoursAppliqué, ContreValDH) VALUES (?, 'USD', ?, 11, ?)", jour, jour.Day, 11 * jour.Day)
        Next
        ' This leftover GBP row must not survive, which shows the journal is emptied before it is
        ' filled.
        Executer("BurC2026", "INSERT INTO journal (CodeD) VALUES ('GBP')")
        Periode("Button2")
        Dim lignes = Lire("BurC2026", "SELECT CodeD, MontantAcheté, MontantVendu, ContreValDH FROM journal WHERE CodeD IS NOT NULL ORDER BY Num")
        Assert.Equal(New Object() {"EUR", 1.0, DBNull.Value, 10.0, "EUR", 31.0, DBNull.Value, 310.0, "USD", DBNull.Value, 1.0, 11.0, "USD", DBNull.Value, 31.0, 341.0},
                     lignes.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray))
        Assert.True(Formes.FJour.Visible)
    End Sub

End Class
