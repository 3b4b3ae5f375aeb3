' Main menu: buttons open or hide the other forms, one first empties the journal table through an
' OleDb adapter, one asks for a code before a set of calls, and two end the program. Loading
' checks the current date against a fixed cutoff and quits once it is reached.
Imports System.Data.OleDb
Public Class FMenu

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        End
    End Sub

 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        connect() : sql = "select * from journal" : cmd = New OleDb.OleDbCommand(sql) : dta = New OleDb.OleDbDataAdapter(cmd)
        ' The data set is cleared before filling so that only the freshly loaded journal rows are
        ' marked deleted.
        cmd.Connection = cnx2 : dts.Clear() : dta.Fill(dts, "journal") : dtt = dts.Tables("journal")
        For i As Integer = 0 To dtt.Rows.Count - 1
            ' Delete only marks each row as deleted and keeps it in the collection, so the index
            ' loop stays valid and Update can later issue one DELETE per row. An empty table skips
            ' the loop.
            dtt.Rows(i).Delete()
        Next
        ' The command builder derives the DELETE command from the select, so Update empties the
        ' journal table in the database.
        cmdb = New OleDbCommandBuilder(dta) : dta.Update(dts, "journal") : dts.Clear()

        FAjA03.Show()
        FAjV.Hide() : FAjC.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Unlike the other two buttons, this one also hides the menu.
        FAjA03.Hide() : FAjC.Hide() : FAjV.Show() : Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FAjC.Show()
        FAjA03.Hide() : FAjV.Hide()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        FCA.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        FCVV.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FCC.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        FCaisse.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        FCommis.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        FSociete.Show()
    End Sub

    Private Sub FMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Etab()
        xdat1 = Today
        ' Any date on or after the cutoff ends the program before the menu is usable.
        If xdat1 >= DateValue("15/07/2026") Then
            MsgBox("Période d'essai expirée!") : Application.Exit() : End
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim xnum As String = InputBox("Num?")
        ' Cancel returns an empty string, which falls to the error message.
        If xnum = "1954" Then
            connectG() : Etab1() : connect() : Passer()
        Else : MsgBox("Incorrect !")
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        FM26.Show()
    End Sub
End Class
