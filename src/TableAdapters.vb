Imports System.Data.OleDb

''' <summary>
''' What the table adapters of BC26DataSet1 and BurC2026DataSet share: each fills its table of the
''' DataSet from the table of the same name in its .mdb file, beside the program as in Module1,
''' and writes the table's changes back.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public MustInherit Class TableAdapterBase
    Inherits Global.System.ComponentModel.Component

    Private ReadOnly _fichier, _table As String

    Protected Sub New(ByVal fichier As String, ByVal table As String)
        _fichier = fichier
        _table = table
    End Sub

    Public Property ClearBeforeFill As Boolean = True

    Public ReadOnly Property TableName As String
        Get
            Return _table
        End Get
    End Property

    ' Selects the columns of the DataSet's table, as the designer's adapters do.
    Private Function Adapter(ByVal dataTable As DataTable) As OleDbDataAdapter
        Dim connexion As New OleDbConnection
        connexion.ConnectionString = "provider = microsoft.jet.oledb.4.0 ; data source = " & Application.StartupPath & "\" & _fichier & ";"
        Dim colonnes As New List(Of String)
        For Each colonne As DataColumn In dataTable.Columns
            colonnes.Add("[" & colonne.ColumnName & "]")
        Next
        Dim commande As New OleDbCommand("select " & String.Join(", ", colonnes) & " from " & _table)
        commande.Connection = connexion
        Dim dta As New OleDbDataAdapter(commande)
        Dim cmdb As New OleDbCommandBuilder(dta)
        Return dta
    End Function

    Public Overridable Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Return Adapter(dataTable).Fill(dataTable.DataSet, dataTable.TableName)
    End Function

    Public Overridable Function Update(ByVal dataTable As DataTable) As Integer
        Return Adapter(dataTable).Update(dataTable.DataSet, dataTable.TableName)
    End Function
End Class

''' <summary>
''' What the two TableAdapterManagers share: UpdateAll saves the DataSet through each table
''' adapter that is set.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public MustInherit Class TableAdapterManagerBase
    Inherits Global.System.ComponentModel.Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    Public Property UpdateOrder As UpdateOrderOption

    Public Property BackupDataSetBeforeUpdate As Boolean

    Public Overridable Function UpdateAll(ByVal dataSet As DataSet) As Integer
        Dim result As Integer = 0
        For Each propriete In Me.GetType().GetProperties()
            Dim adaptateur As TableAdapterBase = TryCast(propriete.GetValue(Me, Nothing), TableAdapterBase)
            If adaptateur IsNot Nothing Then result += adaptateur.Update(dataSet.Tables(adaptateur.TableName))
        Next
        Return result
    End Function
End Class
