''' <summary>
''' Fills the etablis table of BC26DataSet1 when the form loads, and writes edited rows back through
''' TableAdapterManager when the navigator's save button is clicked.
''' </summary>
Public Class FST

    Private Sub EtablisBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles EtablisBindingNavigatorSaveItem.Click
        ' Validate and then EndEdit commit the focused control's value and the current row first,
        ' so UpdateAll also saves the row still being edited.
        Me.Validate()
        Me.EtablisBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BC26DataSet1)

    End Sub

    Private Sub FST_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.EtablisTableAdapter.Fill(Me.BC26DataSet1.etablis)

    End Sub
End Class
