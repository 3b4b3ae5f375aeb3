''' <summary>
''' Les parcours qui finissent par End : le démarrage et les boutons Quitter, et les
''' enregistrements suivis de FMenu.Show(), car la période d'essai étant finie, le chargement du
''' menu dit "Période d'essai expirée!" et termine le processus. Chacun tourne donc dans un
''' processus à lui (Lancer), que le test juge sur sa sortie et sur les bases.
''' </summary>
Public Module Scenarios

    ''' <summary>Lance le scénario dans un autre processus et rend ce qu'il a écrit.</summary>
    Friend Function Lancer(nom As String) As String
        Dim info As New ProcessStartInfo("mono", """" & Reflection.Assembly.GetExecutingAssembly().Location & """ --scenario " & nom) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using processus As Process = Process.Start(info)
            Dim sortie As String = processus.StandardOutput.ReadToEnd()
            processus.WaitForExit()
            Return sortie & "Code de sortie : " & processus.ExitCode
        End Using
    End Function

    Public Sub Demarrage()
        Dialogues(Sub() BurChange.My.MyApplication.Main(New String() {}))
    End Sub

    Public Sub QuitterMenu()
        Cliquer(Formes.FMenu.Button9)
    End Sub

    Public Sub QuitterM26()
        Formes.FM26.Show()
        Cliquer(Formes.FM26.Button9)
    End Sub

    Public Sub SaisieAchat()
        Saisir(Formes.FMenu.Button1, Formes.FAjA03)
    End Sub

    Public Sub SaisieVente()
        Saisir(Formes.FMenu.Button2, Formes.FAjV)
    End Sub

    Public Sub SaisieCession()
        Saisir(Formes.FMenu.Button3, Formes.FAjC)
    End Sub

    ' Le bouton du menu ouvre la saisie, l'utilisateur remplit chaque zone et enregistre.
    Private Sub Saisir(bouton As Button, saisie As Form)
        Cliquer(bouton)
        For Each zone In {"DateO=15/07/2026", "Heure=10:30", "CodeD=EUR", "Montant=1000", "CoursAppliqué=10,8", "ContreValDH=10800"}
            Dim nom() As String = zone.Split("="c)
            Taper(saisie.Controls.Cast(Of Control).First(Function(c) c.Name.StartsWith(nom(0))), nom(1))
        Next
        Dialogues(Sub() Cliquer(saisie.Controls("Button1")))
    End Sub

    Public Sub Societe()
        Cliquer(Formes.FMenu.Button10)
        Taper(Formes.FSociete.NometabTextBox1, "Change du Port")
        Taper(Formes.FSociete.VilleTextBox1, "Tanger")
        Dialogues(Sub() Cliquer(Formes.FSociete.Button1))
    End Sub

End Module
