''' <summary>
''' Fills the Achat table of BurC2026DataSet from its database when the form loads.
''' </summary>
Public Class FCA

    Private Sub FCA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AchatTableAdapter.Fill(Me.BurC2026DataSet.Achat)
    End Sub
End Class
