Public Class FAjV

    Private Sub FAjV_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Each time the form is shown it offers a new row to fill in.
        If Me.Visible Then Me.VenteBindingSource.AddNew()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.VenteBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BurC2026DataSet)
        MsgBox("C'est Enregistré !")
        Me.Hide()
        FMenu.Show()
    End Sub
End Class
