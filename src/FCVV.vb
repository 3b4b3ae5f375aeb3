''' <summary>
''' Fills the Vente table of BurC2026DataSet from its database when the form loads.
''' </summary>
Public Class FCVV

    Private Sub FCVV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VenteTableAdapter.Fill(Me.BurC2026DataSet.Vente)
    End Sub
End Class
