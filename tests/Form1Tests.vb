''' <summary>
''' Drives Form1 through its named top-level controls against one seeded SQLite file. The shared
''' constructor deletes any earlier file, runs Receitas.sql and the parameterized inserts through
''' Execute, and only then sets OLEDB_DATA_SOURCE; because it runs before the first instance, the
''' variable is in place before any form is built. xUnit creates a new instance per Fact, so each
''' test gets its own freshly shown form, disposed afterwards, and no selection carries between
''' tests. Listed compares combo contents by their display text from GetItemText rather than by the
''' bound items themselves.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' One database for all tests, made from src/Receitas.sql: Doces with two recipes, Massas
    ' with one and Sopas with none. The OLE DB stand-in reads it through OLEDB_DATA_SOURCE.
    Shared Sub New()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "LivroReceitas.Tests.db")
        IO.File.Delete(path)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
            connection.Open()
            Execute(connection, IO.File.ReadAllText("Receitas.sql"))
            For Each categoria As String In New String() {"Doces", "Massas", "Sopas"}
                Execute(connection, "INSERT INTO Categorias (Categoria) VALUES (?)", categoria)
            Next
            Const receita As String = "INSERT INTO Receitas (ReceitaTitulo, Categoria, Ingredientes, Instrucoes) VALUES (?, ?, ?, ?)"
            Execute(connection, receita, "Pudim", "Doces", "leite, ovos", "assar")
            Execute(connection, receita, "Brigadeiro", "Doces", "chocolate", "mexer")
            Execute(connection, receita, "Lasanha", "Massas", "massa", "forno")
        End Using
        Environment.SetEnvironmentVariable("OLEDB_DATA_SOURCE", path)
    End Sub

    Private Shared Sub Execute(ByVal connection As Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal ParamArray values() As Object)
        Using command As Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
            command.CommandText = sql
            For Each value As Object In values
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Listed(ByVal combo As ComboBox) As String()
        Return combo.Items.Cast(Of Object)().Select(Function(item) combo.GetItemText(item)).ToArray()
    End Function

    Private ReadOnly form As New LivroReceitas.Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private ReadOnly Property Control(ByVal name As String) As Control
        Get
            Return form.Controls(name)
        End Get
    End Property

    <Fact>
    Public Sub StartListsCategoriesAndShowsTheFirstCategorysFirstRecipe()
        Assert.Equal(New String() {"Doces", "Massas", "Sopas"}, Listed(Control("cbocategorias")))
        Assert.Equal(New String() {"Pudim", "Brigadeiro"}, Listed(Control("cboreceitas")))
        Assert.Equal("leite, ovos", Control("txtingredientes").Text)
        Assert.Equal("assar", Control("txtinstrucoes").Text)
    End Sub

    <Fact>
    Public Sub ChoosingACategoryListsOnlyItsRecipes()
        CType(Control("cbocategorias"), ComboBox).SelectedIndex = 1
        Assert.Equal(New String() {"Lasanha"}, Listed(Control("cboreceitas")))
        CType(Control("cbocategorias"), ComboBox).SelectedIndex = 2
        Assert.Empty(Listed(Control("cboreceitas")))
    End Sub

    <Fact>
    Public Sub ChoosingARecipeShowsItsIngredientsAndInstructions()
        CType(Control("cboreceitas"), ComboBox).SelectedIndex = 1
        Assert.Equal("chocolate", Control("txtingredientes").Text)
        Assert.Equal("mexer", Control("txtinstrucoes").Text)
    End Sub

    <Fact>
    Public Sub SairClosesTheWindow()
        CType(Control("Button1"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
