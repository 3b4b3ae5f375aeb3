''' <summary>
''' Fills tmpD of BC26DataSet1 on load, before refreshing the report so it shows those rows.
''' </summary>
Public Class FCMS26

    Private Sub FCMS26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tmpDTableAdapter.Fill(Me.BC26DataSet1.tmpD)
        ReportViewer1.RefreshReport()
    End Sub
End Class
