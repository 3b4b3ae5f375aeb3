''' <summary>
''' Fills the Caisse table of BurC2026DataSet from its database when the form loads.
''' </summary>
Public Class FCaisse

    Private Sub FCaisse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CaisseTableAdapter.Fill(Me.BurC2026DataSet.Caisse)
    End Sub
End Class
