''' <summary>
''' Fills the vente table of BC26DataSet1 from its database when the form loads.
''' </summary>
Public Class FCV26

    Private Sub FCV26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VenteTableAdapter.Fill(Me.BC26DataSet1.vente)
    End Sub
End Class
