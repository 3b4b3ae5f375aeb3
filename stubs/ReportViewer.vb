' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), which no registry serves
' here. It renders nothing of the report's layout: RefreshReport reads the embedded .rdlc that
' ReportEmbeddedResource names and shows the rows of the data source that the report's data set
' names, in a grid whose columns are the report's fields.
Imports System.Xml.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collections.ObjectModel.Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Friend ReadOnly Grille As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AutoGenerateColumns = False}

        Public Sub New()
            Controls.Add(Grille)
        End Sub

        Public Sub RefreshReport()
            Dim flux As IO.Stream = GetType(ReportViewer).Assembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource)
            If flux Is Nothing Then Throw New InvalidOperationException("La définition du rapport '" & LocalReport.ReportEmbeddedResource & "' est introuvable.")
            Dim rapport As XDocument = XDocument.Load(flux)
            Dim ns As XNamespace = rapport.Root.Name.Namespace
            Dim jeu As XElement = rapport.Root.Element(ns + "DataSets").Element(ns + "DataSet")
            Grille.Columns.Clear()
            For Each champ In jeu.Element(ns + "Fields").Elements(ns + "Field")
                Grille.Columns.Add(New DataGridViewTextBoxColumn With {.Name = champ.@Name, .HeaderText = champ.@Name, .DataPropertyName = champ.Element(ns + "DataField").Value})
            Next
            Grille.DataSource = LocalReport.DataSources.First(Function(s) s.Name = jeu.@Name).Value
        End Sub
    End Class

End Namespace
