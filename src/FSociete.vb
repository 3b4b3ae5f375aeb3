''' <summary>
''' Fills the etablis table of the dataset when the form loads, and on Button1 writes all pending
''' edits back to the database, confirms, then hides this form and shows FMenu.
''' </summary>
Public Class FSociete

    Private Sub FSociete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EtablisTableAdapter.Fill(Me.BurC2026DataSet.etablis)

    End Sub

    Private Sub EtablisBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.EtablisBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BurC2026DataSet)

    End Sub

   
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Validate and EndEdit come before UpdateAll so the row still being edited is committed
        ' into the dataset; otherwise UpdateAll would miss that last change.
        Me.Validate()
        Me.EtablisBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BurC2026DataSet)
        MsgBox("C'est Enregistré !")
        Me.Hide()
        FMenu.Show()

    End Sub
End Class
