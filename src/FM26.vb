' Rebuilds the achat, vente and cession database tables from Excel workbooks stored beside the
' executable, and offers CSV helpers and buttons that open other forms. importD runs three passes
' in a fixed order. Each pass opens a workbook through Office Interop, deletes every row of the
' matching table, then inserts only the sheet rows whose status columns match. Each inserted row
' gets a numeric Ordre derived from its currency code. The data work goes through shared variables
' set up by connect26: the connection cnx, the dataset dts1, the adapter dta1 and the row dtr. The
' Excel instance stays open until the Erreur block closes all its workbooks.
Imports System.Data.OleDb
Imports System.IO
Public Class FM26
    ''' <summary>
    ''' Untyped path holders. Every routine that reads fich1 or fich2 assigns it first, so none
    ''' relies on a value left by another.
    ''' </summary>
    Public fich1, fich2, fich3
    Public Sub importD()
        ' A failing statement stops the import: Excel is closed and the error shown instead of the
        ' success message. A missing workbook or sheet stops it before its table is emptied.
        On Error GoTo Erreur
        Dim xlo As New Microsoft.Office.Interop.Excel.Application
        Dim xll As Integer
        Dim fichw As Microsoft.Office.Interop.Excel.Worksheet
        Dim ide(xll)
        xlo.Visible = False
        ' Each pass follows the same steps: open the workbook, count its used rows, empty the
        ' table, then add the filtered rows.
        fich1 = Application.StartupPath & "\achat.xlsx"
        xlo.Workbooks.Open(fich1)
        ' ActiveWorkbook is the workbook just opened, so the sheet name is looked up in achat.xlsx
        ' and not in a workbook opened earlier.
        fichw = xlo.ActiveWorkbook.Worksheets("operation_achat_view")
        ' The count includes the header row, which the loop below skips.
        xll = fichw.UsedRange.Rows.Count
        ReDim ide(xll)
        connect26()
        sql = "select * from achat"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        ' Clearing the dataset first means only this table's freshly filled rows get deleted and
        ' re-inserted by the next Update.
        dts1.Clear()
        dta1.Fill(dts1, "achat")
        dtt1 = dts1.Tables("achat")
        ' Delete only marks each row as deleted and does not remove it, so indexes 0 to Count-1
        ' stay valid during the loop. The Update below then sends one DELETE per marked row, using
        ' the commands generated by the builder. The builder can only generate them when the
        ' selected columns include a key.
        For w = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(w).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "achat")

        ' Sheet row i+1 is read, so a used range of 5 rows (a header plus 4 data rows) gives i = 1
        ' to 4, covering rows 2 to 5.
        For i = 1 To xll - 1
            ' Both conditions must hold. A status or payment cell that is empty never matches, so
            ' that row is skipped.
            If fichw.Range("AA" & (i + 1)).Value = "Enregistrée" And fichw.Range("AI" & (i + 1)).Value = "Billet de banque" Then
                ' Known codes map to 0 to 15, for example CHF gives 5. Any other code, including
                ' an empty cell, gets 20.
                Select Case fichw.Range("Z" & (i + 1)).Value
                    Case "EUR" : xordre = 0
                    Case "USD" : xordre = 1
                    Case "CAD" : xordre = 2
                    Case "GBP" : xordre = 3
                    Case "GIP" : xordre = 4
                    Case "CHF" : xordre = 5
                    Case "DKK" : xordre = 6
                    Case "SEK" : xordre = 7
                    Case "NOK" : xordre = 8
                    Case "SAR" : xordre = 9
                    Case "KWD" : xordre = 10
                    Case "AED" : xordre = 11
                    Case "QAR" : xordre = 12
                    Case "BHD" : xordre = 13
                    Case "JPY" : xordre = 14
                    Case "OMR" : xordre = 15
                    Case Else : xordre = 20
                End Select

                dtr = dts1.Tables("achat").NewRow
                ' DateO keeps only the date part of column C, while Heure receives the full cell
                ' value so that the time is kept.
                dtr.Item("DateO") = DateValue(fichw.Range("C" & (i + 1)).Value)
                dtr.Item("Heure") = fichw.Range("C" & (i + 1)).Value

                dtr.Item("Ordre") = xordre
                dtr.Item("Devise") = fichw.Range("Z" & (i + 1)).Value
                dtr.Item("Montant") = fichw.Range("AJ" & (i + 1)).Value
                dtr.Item("Cours") = fichw.Range("AK" & (i + 1)).Value
                dtr.Item("MAD") = fichw.Range("AL" & (i + 1)).Value
                dts1.Tables("achat").Rows.Add(dtr)
                ' Every accepted row is written immediately. If a later row fails, the rows
                ' already inserted stay in the table and the import stops at Erreur.
                cmdb = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "achat")
            End If
        Next
        fich1 = Application.StartupPath & "\vente.xlsx"
        xlo.Workbooks.Open(fich1)
        fichw = xlo.ActiveWorkbook.Worksheets("operation_vente_view")
        xll = fichw.UsedRange.Rows.Count
        ReDim ide(xll)

        sql = "select * from vente"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "vente")
        dtt1 = dts1.Tables("vente")
        For w = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(w).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "vente")

        For i = 1 To xll - 1
            ' Sales are filtered on status only, with no payment-type condition.
            If fichw.Range("AJ" & (i + 1)).Value = "Enregistrée" Then
                Select Case fichw.Range("AU" & (i + 1)).Value
                    Case "EUR" : xordre = 0
                    Case "USD" : xordre = 1
                    Case "CAD" : xordre = 2
                    Case "GBP" : xordre = 3
                    Case "GIP" : xordre = 4
                    Case "CHF" : xordre = 5
                    Case "DKK" : xordre = 6
                    Case "SEK" : xordre = 7
                    Case "NOK" : xordre = 8
                    Case "SAR" : xordre = 9
                    Case "KWD" : xordre = 10
                    Case "AED" : xordre = 11
                    Case "QAR" : xordre = 12
                    Case "BHD" : xordre = 13
                    Case "JPY" : xordre = 14
                    Case "OMR" : xordre = 15
                    Case Else : xordre = 20
                End Select

                dtr = dts1.Tables("vente").NewRow
                dtr.Item("DateO") = DateValue(fichw.Range("F" & (i + 1)).Value)
                dtr.Item("Heure") = fichw.Range("F" & (i + 1)).Value
                dtr.Item("Ordre") = xordre
                dtr.Item("Devise") = fichw.Range("AU" & (i + 1)).Value
                ' The amount, rate and MAD columns sit in a different order here than in the achat
                ' sheet: AW, AV and AS.
                dtr.Item("Montant") = fichw.Range("AW" & (i + 1)).Value
                dtr.Item("Cours") = fichw.Range("AV" & (i + 1)).Value
                dtr.Item("MAD") = fichw.Range("AS" & (i + 1)).Value
                dts1.Tables("vente").Rows.Add(dtr)
                cmdb = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "vente")
            End If
        Next
        ' The third pass reads cession.xlsx with the same steps. Its workbook opens alongside the
        ' two still open.
        fich1 = Application.StartupPath & "\cession.xlsx"
        xlo.Workbooks.Open(fich1)
        fichw = xlo.ActiveWorkbook.Worksheets("operation_cession_view")
        xll = fichw.UsedRange.Rows.Count
        sql = "select * from cession"
        cmd1 = New OleDbCommand(sql)
        dta1 = New OleDbDataAdapter(cmd1)
        cmd1.Connection = cnx
        dts1.Clear()
        dta1.Fill(dts1, "cession")
        dtt1 = dts1.Tables("cession")
        For w = 0 To dtt1.Rows.Count - 1
            dtt1.Rows(w).Delete()
        Next
        cmdb = New OleDbCommandBuilder(dta1)
        dta1.Update(dts1, "cession")
        For i = 1 To xll - 1
            ' Cessions use the status text Finalisée rather than Enregistrée.
            If fichw.Range("P" & (i + 1)).Value = "Finalisée" Then
                Select Case fichw.Range("X" & (i + 1)).Value
                    Case "EUR" : xordre = 0
                    Case "USD" : xordre = 1
                    Case "CAD" : xordre = 2
                    Case "GBP" : xordre = 3
                    Case "GIP" : xordre = 4
                    Case "CHF" : xordre = 5
                    Case "DKK" : xordre = 6
                    Case "SEK" : xordre = 7
                    Case "NOK" : xordre = 8
                    Case "SAR" : xordre = 9
                    Case "KWD" : xordre = 10
                    Case "AED" : xordre = 11
                    Case "QAR" : xordre = 12
                    Case "BHD" : xordre = 13
                    Case "JPY" : xordre = 14
                    Case "OMR" : xordre = 15
                    Case Else : xordre = 20
                End Select

                dtr = dts1.Tables("cession").NewRow
                dtr.Item("DateO") = DateValue(fichw.Range("L" & (i + 1)).Value)
                dtr.Item("Heure") = fichw.Range("L" & (i + 1)).Value
                dtr.Item("Ordre") = xordre
                dtr.Item("Devise") = fichw.Range("X" & (i + 1)).Value
                dtr.Item("Montant") = fichw.Range("AA" & (i + 1)).Value
                dtr.Item("Cours") = fichw.Range("AB" & (i + 1)).Value
                dtr.Item("MAD") = fichw.Range("Y" & (i + 1)).Value
                dts1.Tables("cession").Rows.Add(dtr)
                cmdb = New OleDbCommandBuilder(dta1)
                dta1.Update(dts1, "cession")
            End If
        Next i
' Control reaches this label both on normal completion and after any error, so Excel is shut down
' in either case.
Erreur:
        ' Turning off alerts lets Close discard all open workbooks without asking whether to save
        ' them.
        xlo.DisplayAlerts = False
        xlo.Workbooks.Close()
        xlo.Application.Quit()
        ' Err.Number is 0 when the three passes completed, so only then is the success message
        ' shown.
        If Err.Number <> 0 Then MsgBox("Import interrompu : " & Err.Description) : Exit Sub
        MsgBox("Données Importées")
    End Sub

   
    Private Sub FM26_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub FM26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Etab()
        ' Both pickers start at today. xdat1 also follows DateTimePicker1 through its ValueChanged
        ' handler, while xdat2 is only set when Button8 is clicked.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        connect26()
        Etab()
        Label3.Text = xEtablis


    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The chosen range is copied into shared variables before FCommis is shown.
        xdat1 = DateTimePicker1.Value
        xdat2 = DateTimePicker2.Value
        FCommis.Show()

    End Sub


    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        xdat1 = DateTimePicker1.Value
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        FCA26.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        FCV26.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        FCC26.Show()
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        FST.Show()

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' End stops the whole application immediately after the disconnect.
        deconnect()
        End

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        importD()

    End Sub
    Public Sub ConvertCsvToXlsx(csvFile As String, xlsxFile As String) ' conversion d'un fichier csv vers xlsx
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application
        Dim workbook As Microsoft.Office.Interop.Excel.Workbook

        Try
            ' Excel parses the CSV on open, and SaveAs with xlOpenXMLWorkbook writes it out in
            ' .xlsx format.
            workbook = excelApp.Workbooks.Open(csvFile)
            workbook.SaveAs(xlsxFile, Microsoft.Office.Interop.Excel.XlFileFormat.xlOpenXMLWorkbook)
            workbook.Close(False)
            MessageBox.Show("Conversion terminée")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            excelApp.Quit()
            ' workbook stays Nothing if Open failed, which is why the release is guarded.
            If workbook IsNot Nothing Then System.Runtime.InteropServices.Marshal.ReleaseComObject(workbook)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(excelApp)
            workbook = Nothing
            excelApp = Nothing
            ' Releasing the COM references and forcing a collection lets the hidden Excel process
            ' exit after Quit.
            GC.Collect()
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        fich1 = Application.StartupPath() & "\achatcsv.csv"
        ' The output is achat2.xlsx, a different file from the achat.xlsx that importD reads.
        fich2 = Application.StartupPath() & "\achat2.xlsx"
        ConvertCsvToXlsx(fich1, fich2)
        MsgBox("ok")
    End Sub
    Private Sub ConvertirCSV()
        Dim csvFile As String = "C:\data\test.csv"
        Dim csvFileModified As String = "C:\data\test_modifie.csv"
        fich1 = Application.StartupPath() & "\achatcsv.csv"
        fich2 = Application.StartupPath() & "\achatcsv2.csv"

        ' The whole source file is loaded into memory before achatcsv2.csv is written, so input
        ' and output are never open at the same time.
        Dim lines As String() = File.ReadAllLines(fich1)

        ' Remplacer les virgules par des points-virgules
        Using writer As New StreamWriter(fich2, False)
            ' The writer overwrites achatcsv2.csv rather than appending to it, and every comma on
            ' each line is replaced, including any inside a value.
            For Each line As String In lines
                writer.WriteLine(line.Replace(",", ";"))
            Next
        End Using

        ' afficher un message pour confirmer la conversion
        MessageBox.Show("Conversion terminée")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ConvertirCSV()

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' The Excel instance is created by late binding and is left running and visible, so the
        ' user can work with the file.
        Dim xlApp = CreateObject("Excel.Application")
        fich1 = Application.StartupPath() & "\achatcsv.csv"
        xlApp.Workbooks.Open(fich1)

        ' montrer le classeur dans Excel
        xlApp.Visible = True
    End Sub

    Private Sub ChargerCSV()
        Dim dataCSV(,) As String
        fich1 = Application.StartupPath() & "\achatcsv.csv"
        ' ReadAllLines returns one entry per line; lignes(0) is the header, so an empty file
        ' raises an exception at the split below.
        Dim lignes() As String = IO.File.ReadAllLines(fich1)
        Dim descript As String
        For Each descript In lignes(0).Split(New Char() {","c})
        Next
        For lig = 1 To lignes.Length - 1

        Next lig

    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ChargerCSV()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        On Error GoTo Erreur
        Dim xlo As New Microsoft.Office.Interop.Excel.Application
        Dim xll, comptP As Integer
        Dim fichw As Microsoft.Office.Interop.Excel.Worksheet
        Dim ide(xll), rech, reche As String
        xlo.Visible = False
        fich1 = Application.StartupPath & "\achatcsv.csv"
        xlo.Workbooks.Open(fich1)
        ' Excel names the single sheet of an opened CSV after the file, hence achatcsv.
        fichw = xlo.ActiveWorkbook.Worksheets("achatcsv")
        xll = fichw.UsedRange.Rows.Count
        ReDim ide(xll)
        Dim achat, retours As Object
        achat = fichw.Range("A17").Value
        Dim recherch As String = ""
        comptP = 0
        Dim jj As Integer
        ' Rows 2 to xll+1 of column A are scanned. The last pass reads the row just past the used
        ' range, which is empty and adds nothing.
        For i = 1 To xll
            achat = fichw.Range("A" & (i + 1)).Value
            recherch = ""
            ' Characters are collected field by field, the buffer being emptied at each row and
            ' each semicolon, so only the current field is tested.
            For j = 0 To Len(achat) - 1
                If Mid(achat, j + 1, 1) <> ";" Then
                    recherch = recherch & Mid(achat, j + 1, 1)
                Else
                    recherch = ""
                End If
                ' This is a prefix test on the field built so far. With "Espèces;Carte
                ' Bancaire;12", the buffer is reset at the first semicolon and then grows to
                ' "Carte Bancaire", which matches. The row is counted once and the scan moves on
                ' to the next row.
                If Mid(recherch, 1, 14) = "Carte Bancaire" Then
                    comptP = comptP + 1
                    recherch = ""
                    Exit For
                End If
            Next j
        Next i
        ' The total is the number of rows having at least one field that starts with Carte
        ' Bancaire.
        MsgBox(comptP)
Erreur:
        ' Fermer le classeur sans enregistrer les modifications
        xlo.DisplayAlerts = False
        xlo.Workbooks.Close()
        xlo.Application.Quit()
        ' As in importD, the workbook is closed on both paths, and the error text appears only
        ' when a statement failed.
        If Err.Number <> 0 Then MsgBox("Lecture interrompue : " & Err.Description)
    End Sub
End Class
