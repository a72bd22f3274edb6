''' <summary>
''' Builds a DataSet holding one table, Receitas, with an Integer primary key ReceitaID and the
''' string columns ReceitaTitulo, Categoria, Ingredientes and Instrucoes, so every row needs a
''' unique, non-null ReceitaID.
''' </summary>
Public Class dsReceitas
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        With Tables.Add("Receitas").Columns
            .Add("ReceitaID", GetType(Integer))
            .Add("ReceitaTitulo")
            .Add("Categoria")
            .Add("Ingredientes")
            .Add("Instrucoes")
        End With
        Receitas.PrimaryKey = New DataColumn() {Receitas.Columns("ReceitaID")}
    End Sub

    Public ReadOnly Property Receitas() As DataTable
        Get
            Return Tables("Receitas")
        End Get
    End Property

End Class
