''' <summary>
''' Le démarrage, la lecture de la société par Module1 et l'écriture par les adaptateurs de tables.
''' </summary>
Public Class DonneesTests

    <Fact>
    Public Sub LeDemarrageDitQueLEssaiEstFiniEtSArrete()
        Bases()
        ' The startup ends the process once the trial message appears, so it runs in its own
        ' process. The missing "Toujours là" proves it stopped inside the scenario, with exit code
        ' 0.
        Dim sortie As String = Lancer("Demarrage")
        Assert.Contains("Dialogue : Période d'essai expirée!", sortie)
        Assert.DoesNotContain("Toujours là", sortie)
        Assert.EndsWith("Code de sortie : 0", sortie)
    End Sub

    <Fact>
    Public Sub EtabLitLaSocieteDeBC26EtGardeUnEspacePourUnChampVide()
        Bases()
        Executer("BC26", "UPDATE etablis SET nometab = ?, numautorise = ?, Adresse = ?, Capital = ?", "Change Atlas", "A-12", "1 rue du Port", 50000.0)
        BurChange.Module1.Etab()
        Assert.Equal("Change Atlas", BurChange.Module1.xEtablis)
        Assert.Equal("A-12", BurChange.Module1.codEtablis)
        Assert.Equal("1 rue du Port", BurChange.Module1.AdressEtab)
        ' The Double capital 50000.0 is read back as the text "50000".
        Assert.Equal("50000", BurChange.Module1.XCapital)
        ' Ville was never set, so the empty field comes back as a single space.
        Assert.Equal(" ", BurChange.Module1.xvilleE)
    End Sub

    ''' <summary>
    ''' The first row is edited and the second deleted before a new one is added. A single save must
    ''' apply the update, the delete and the insert, and the edited row keeps Num 1.
    ''' </summary>
    <Fact>
    Public Sub LEnregistrementDeFSTEcritLesLignesAjouteesModifieesEtSupprimees()
        Bases()
        Executer("BC26", "INSERT INTO etablis (nometab) VALUES ('Seconde')")
        Dim f = Formes.FST
        f.Show()
        Taper(f.NometabTextBox, "Change Atlas")
        f.EtablisBindingSource.MoveLast()
        f.BindingNavigatorDeleteItem.PerformClick()
        f.BindingNavigatorAddNewItem.PerformClick()
        f.BindingNavigatorMoveLastItem.PerformClick()
        Taper(f.NometabTextBox, "Nouvelle")
        f.EtablisBindingNavigatorSaveItem.PerformClick()
        Dim lignes = Lire("BC26", "SELECT Num, nometab FROM etablis ORDER BY Num")
        Assert.Equal({"Change Atlas", "Nouvelle"}, lignes.Rows.Cast(Of DataRow).Select(Function(r) r("nometab")))
        Assert.Equal(1L, lignes.Rows(0)("Num"))
    End Sub

End Class
