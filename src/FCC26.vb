''' <summary>
''' Fills the cession table of BC26DataSet1 from its database when the form loads.
''' </summary>
Public Class FCC26

    Private Sub FCC26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CessionTableAdapter.Fill(Me.BC26DataSet1.cession)
    End Sub
End Class
