' Loads the category and recipe datasets when the form opens and refills the recipes for whichever
' category is picked. It also moves the recipe binding position to the chosen recipe so that
' controls bound to the Receitas table show it.
Partial Public Class Form1

    Private receitasBindingManager As BindingManagerBase

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        receitasBindingManager = Me.BindingContext(DsReceitas1, "Receitas")
        daCategorias.Fill(DsCategorias1)
        daReceitas.Fill(DsReceitas1)
    End Sub

    Private Sub cbocategorias_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbocategorias.SelectedIndexChanged
        ' Fill adds rows to the dataset, so clearing it first keeps the previous category's
        ' recipes from piling up.
        DsReceitas1.Clear()
        daReceitas.SelectCommand.Parameters("Categoria").Value = cbocategorias.Text
        daReceitas.Fill(DsReceitas1)
        cboreceitas.Focus()
    End Sub

    Private Sub cboreceitas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboreceitas.SelectedIndexChanged
        ' This relies on the combo box listing recipes in the same order as the bound table rows.
        receitasBindingManager.Position = cboreceitas.SelectedIndex
    End Sub

    Private Sub txtinstrucoes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtinstrucoes.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
