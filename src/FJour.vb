''' <summary>
''' On load, fills BC26DataSet1's tmpAV table, then refreshes ReportViewer1's report.
''' </summary>
Public Class FJour

    Private Sub FJour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tmpAVTableAdapter.Fill(Me.BC26DataSet1.tmpAV)
        ReportViewer1.RefreshReport()
    End Sub
End Class
