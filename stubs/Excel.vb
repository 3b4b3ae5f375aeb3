' Stand-in for Excel's interop assembly (Microsoft.Office.Interop.Excel): Excel is a host program
' that is not here. It keeps the members that FM26 calls and reads and writes the workbooks with
' the ClosedXML package. A .csv file opens as Excel opens one: a single sheet named after the file,
' each line split at its commas.
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlFileFormat
        xlOpenXMLWorkbook = 51
    End Enum

    <ProgId("Excel.Application")>
    Public Class Application
        ''' <summary>
        ''' Visible only stores the value in this stub, unlike Excel, which shows or hides its
        ''' window.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.Active
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly Ouverts As New List(Of Workbook)
        Friend Active As Workbook

        ''' <summary>Opens the file and makes it the active workbook.</summary>
        Public Function Open(fichier As String) As Workbook
            Dim classeur As XLWorkbook
            If IO.Path.GetExtension(fichier).ToLower() = ".csv" Then
                classeur = New XLWorkbook()
                Dim feuille As IXLWorksheet = classeur.AddWorksheet(IO.Path.GetFileNameWithoutExtension(fichier))
                Dim lignes() As String = IO.File.ReadAllLines(fichier)
                For ligne = 0 To lignes.Length - 1
                    ' A quoted field is split at its commas too in this stub, unlike Excel, which
                    ' keeps a quoted comma inside its field.
                    Dim champs() As String = lignes(ligne).Split(","c)
                    For colonne = 0 To champs.Length - 1
                        If champs(colonne) <> "" Then feuille.Cell(ligne + 1, colonne + 1).Value = champs(colonne)
                    Next
                Next
            Else
                classeur = New XLWorkbook(fichier)
            End If
            Active = New Workbook(classeur, Me)
            Ouverts.Add(Active)
            Return Active
        End Function

        ''' <summary>Closes every open workbook without saving.</summary>
        Public Sub Close()
            For Each classeur In Ouverts.ToArray()
                classeur.Close(False)
            Next
        End Sub

        Friend Sub Remove(classeur As Workbook)
            Ouverts.Remove(classeur)
            If Active Is classeur Then Active = Ouverts.LastOrDefault()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly Classeur As XLWorkbook
        Private ReadOnly Parent As Workbooks

        Friend Sub New(classeur As XLWorkbook, parent As Workbooks)
            Me.Classeur = classeur
            Me.Parent = parent
        End Sub

        Public ReadOnly Property Worksheets(nom As String) As Worksheet
            Get
                Return New Worksheet(Classeur.Worksheet(nom))
            End Get
        End Property

        ''' <summary>
        ''' The format argument is ignored in this stub, and ClosedXML writes the workbook as .xlsx,
        ''' whereas Excel writes the format given.
        ''' </summary>
        Public Sub SaveAs(fichier As String, format As XlFileFormat)
            Classeur.SaveAs(fichier)
        End Sub

        Public Sub Close(saveChanges As Boolean)
            If saveChanges Then Classeur.Save()
            Classeur.Dispose()
            Parent.Remove(Me)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly Feuille As IXLWorksheet

        Friend Sub New(feuille As IXLWorksheet)
            Me.Feuille = feuille
        End Sub

        ''' <summary>From A1 to the last used cell; A1 alone on an empty sheet.</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                Dim derniere As IXLCell = Feuille.LastCellUsed()
                Return New Range(Feuille.Range(Feuille.Cell(1, 1), If(derniere, Feuille.Cell(1, 1))))
            End Get
        End Property

        Public ReadOnly Property Range(adresse As String) As Range
            Get
                Return New Range(Feuille.Range(adresse))
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly Plage As IXLRange
        Private ReadOnly EnLignes As Boolean

        Friend Sub New(plage As IXLRange, Optional enLignes As Boolean = False)
            Me.Plage = plage
            Me.EnLignes = enLignes
        End Sub

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Plage, True)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return If(EnLignes, Plage.RowCount(), Plage.Cells().Count())
            End Get
        End Property

        ''' <summary>The first cell's value: a Double, a String or a Date, Nothing when empty.</summary>
        Public ReadOnly Property Value As Object
            Get
                ' Only the first cell is read in this stub, even for a range of several cells,
                ' where Excel returns an array of all their values.
                Dim valeur As XLCellValue = Plage.FirstCell().Value
                If valeur.IsNumber Then Return valeur.GetNumber()
                If valeur.IsText Then Return valeur.GetText()
                If valeur.IsDateTime Then Return valeur.GetDateTime()
                If valeur.IsBoolean Then Return valeur.GetBoolean()
                Return Nothing
            End Get
        End Property
    End Class

End Namespace
