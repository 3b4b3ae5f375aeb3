''' <summary>
''' Fills the Banque table of BurC2026DataSet from its database when the form loads.
''' </summary>
Public Class FCC

    Private Sub FCC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BanqueTableAdapter.Fill(Me.BurC2026DataSet.Banque)
    End Sub
End Class
