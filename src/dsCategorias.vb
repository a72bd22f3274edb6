''' <summary>
''' Builds a DataSet holding one table, Categorias, whose single string column Categoria is its
''' primary key, so duplicate or null names are rejected.
''' </summary>
Public Class dsCategorias
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        Dim categoria As DataColumn = Tables.Add("Categorias").Columns.Add("Categoria")
        Categorias.PrimaryKey = New DataColumn() {categoria}
    End Sub

    Public ReadOnly Property Categorias() As DataTable
        Get
            Return Tables("Categorias")
        End Get
    End Property

End Class
