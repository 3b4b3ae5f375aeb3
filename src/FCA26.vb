''' <summary>
''' Fills the achat table of BC26DataSet1 from its database when the form loads.
''' </summary>
Public Class FCA26

    Private Sub FCA26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AchatTableAdapter.Fill(Me.BC26DataSet1.achat)
    End Sub
End Class
