Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly)>

''' <summary>
''' Le banc d'essai : les bases neuves à côté de l'exe des tests (Application.StartupPath), les
''' formulaires par défaut du programme, les clics et les boîtes de dialogue modales.
''' </summary>
Public Module Banc

    Friend ReadOnly Property Formes As BurChange.My.MyProject.MyForms
        Get
            Return BurChange.My.MyProject.Forms
        End Get
    End Property

    Friend Function Chemin(fichier As String) As String
        Return IO.Path.Combine(Application.StartupPath, fichier)
    End Function

    ''' <summary>
    ''' Refait les trois bases depuis les .sql, ferme les formulaires ouverts et vide les DataSet
    ''' partagés de Module1.
    ''' </summary>
    Public Sub Bases()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        For Each champ In GetType(BurChange.Module1).GetFields().Where(Function(c) c.FieldType Is GetType(DataSet))
            champ.SetValue(Nothing, New DataSet)
        Next
        For Each base In {"BC26", "BurC2026", "ChangeG"}
            IO.File.Delete(Chemin(base & ".mdb"))
            Executer(base, IO.File.ReadAllText(Chemin(If(base = "BC26", "BC26", "BurC2026") & ".sql")))
        Next
    End Sub

    Public Sub Executer(base As String, sql As String, ParamArray valeurs As Object())
        Using cnx As New SqliteConnection("Data Source=" & Chemin(base & ".mdb"))
            cnx.Open()
            Dim cmd As New SqliteCommand(sql, cnx)
            For Each valeur In valeurs
                cmd.Parameters.Add(New SqliteParameter With {.Value = valeur})
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Lire(base As String, sql As String) As DataTable
        Using cnx As New SqliteConnection("Data Source=" & Chemin(base & ".mdb"))
            cnx.Open()
            Dim table As New DataTable
            table.Load(New SqliteCommand(sql, cnx).ExecuteReader())
            Return table
        End Using
    End Function

    ''' <summary>La saisie dans une zone : elle prend le focus, reçoit le texte, puis la touche Tab passe à la suivante.</summary>
    Public Sub Taper(zone As Control, texte As String)
        zone.FindForm().ActiveControl = zone
        zone.Text = texte
        zone.FindForm().SelectNextControl(zone, True, True, True, True)
    End Sub

    ''' <summary>Les valeurs d'une colonne de la grille du formulaire par défaut de ce nom, qui doit être visible.</summary>
    Public Function Colonne(forme As String, nom As String) As Object()
        Dim f As Form = Formes.GetType().GetProperty(forme).GetValue(Formes)
        Assert.True(f.Visible)
        Return f.Controls.OfType(Of DataGridView).Single().Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(nom).Value).ToArray()
    End Function

    ''' <summary>Un clic de l'utilisateur : le bouton lève Click, que le formulaire traite.</summary>
    Public Sub Cliquer(bouton As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bouton, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Répond aux boîtes modales qu'ouvre l'action : note le texte de chaque MsgBox et la ferme,
    ''' tape la réponse suivante dans chaque InputBox. Chaque texte est aussi écrit sur la sortie.
    ''' </summary>
    Public Function Dialogues(action As Action, ParamArray reponses As String()) As List(Of String)
        Dim textes As New List(Of String)
        Dim file As New Queue(Of String)(reponses)
        Dim minuterie As New Timer With {.Interval = 50}
        AddHandler minuterie.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    Dim texte As String = Nothing
                    If f.GetType().Name = "MessageBoxForm" Then
                        texte = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                    ElseIf f.Modal AndAlso f.Controls.OfType(Of TextBox).Any() Then
                        texte = f.Controls.OfType(Of Label).First().Text
                        f.Controls.OfType(Of TextBox).First().Text = file.Dequeue()
                    End If
                    If texte IsNot Nothing Then
                        textes.Add(texte)
                        Console.WriteLine("Dialogue : " & texte)
                        Console.Out.Flush()
                        f.DialogResult = DialogResult.OK
                    End If
                Next
            End Sub
        minuterie.Start()
        Try
            action()
        Finally
            minuterie.Dispose()
        End Try
        Return textes
    End Function

End Module
