''' <summary>The points in memory: the table Pontos, keyed by the point's code.</summary>
Partial Public Class ATLASDataSet
    Inherits DataSet

    Public ReadOnly Property Pontos As DataTable

    Public Sub New()
        Pontos = Tables.Add("Pontos")
        Dim ponto As DataColumn = Pontos.Columns.Add("Ponto", GetType(String))
        Pontos.Columns.Add("NomeChines", GetType(String))
        Pontos.Columns.Add("Função", GetType(String))
        Pontos.Columns.Add("Localização", GetType(String))
        Pontos.Columns.Add("FiguraPonto", GetType(Byte()))
        Pontos.PrimaryKey = {ponto}
    End Sub
End Class

Namespace ATLASDataSetTableAdapters

    ''' <summary>Reads and writes the table Pontos of the database that My.Settings.ATLASConnectionString names.</summary>
    Public Class PontosTableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly adapter As New SqliteDataAdapter()

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim conexao As New SqliteConnection(My.Settings.ATLASConnectionString)
            adapter.SelectCommand = Comando(conexao, "SELECT Ponto, NomeChines, Função, Localização, FiguraPonto FROM Pontos", False)
            adapter.InsertCommand = Comando(conexao, "INSERT INTO Pontos (Ponto, NomeChines, Função, Localização, FiguraPonto) VALUES (?, ?, ?, ?, ?)", False,
                                            "Ponto", "NomeChines", "Função", "Localização", "FiguraPonto")
            adapter.UpdateCommand = Comando(conexao, "UPDATE Pontos SET Ponto = ?, NomeChines = ?, Função = ?, Localização = ?, FiguraPonto = ? WHERE Ponto = ?", True,
                                            "Ponto", "NomeChines", "Função", "Localização", "FiguraPonto")
            adapter.DeleteCommand = Comando(conexao, "DELETE FROM Pontos WHERE Ponto = ?", True)
        End Sub

        ' One parameter a column, in the order of the ?s; porChave adds the row's original Ponto last, for the WHERE.
        Private Shared Function Comando(ByVal conexao As SqliteConnection, ByVal sql As String, ByVal porChave As Boolean, ByVal ParamArray colunas() As String) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, conexao)
            For Each coluna As String In colunas
                cmd.Parameters.Add(New SqliteParameter() With {.SourceColumn = coluna})
            Next
            If porChave Then cmd.Parameters.Add(New SqliteParameter() With {.SourceColumn = "Ponto", .SourceVersion = DataRowVersion.Original})
            Return cmd
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Return adapter.Update(dataRows)
        End Function
    End Class

    ''' <summary>Writes the changes of an ATLASDataSet back to the database.</summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property PontosTableAdapter As PontosTableAdapter
        ' The tables Busca and MeridianoGERAL belong to other parts of the program; Editar sets these to Nothing.
        Public Property BuscaTableAdapter As Object
        Public Property MeridianoGERALTableAdapter As Object

        ''' <summary>Writes the added, changed and deleted rows of Pontos in the order UpdateOrder names
        ''' and returns how many rows it wrote.</summary>
        Public Function UpdateAll(ByVal dataSet As ATLASDataSet) As Integer
            Dim escritas As Integer = 0
            For Each estado As DataViewRowState In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                escritas += PontosTableAdapter.Update(dataSet.Pontos.Select(Nothing, Nothing, estado))
            Next
            Return escritas
        End Function
    End Class
End Namespace
