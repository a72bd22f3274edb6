Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DsReceitas1 As LivroReceitas.dsReceitas
    Friend WithEvents daReceitas As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DsCategorias1 As LivroReceitas.dsCategorias
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents daCategorias As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblingredientes As System.Windows.Forms.Label
    Friend WithEvents txtinstrucoes As System.Windows.Forms.TextBox
    Friend WithEvents txtingredientes As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboreceitas As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbocategorias As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cbocategorias = New System.Windows.Forms.ComboBox
        Me.DsCategorias1 = New LivroReceitas.dsCategorias
        Me.cboreceitas = New System.Windows.Forms.ComboBox
        Me.DsReceitas1 = New LivroReceitas.dsReceitas
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtingredientes = New System.Windows.Forms.TextBox
        Me.txtinstrucoes = New System.Windows.Forms.TextBox
        Me.lblingredientes = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.daCategorias = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daReceitas = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        CType(Me.DsCategorias1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReceitas1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbocategorias
        '
        Me.cbocategorias.DataSource = Me.DsCategorias1.Categorias
        Me.cbocategorias.DisplayMember = "Categoria"
        Me.cbocategorias.Location = New System.Drawing.Point(24, 32)
        Me.cbocategorias.Name = "cbocategorias"
        Me.cbocategorias.Size = New System.Drawing.Size(176, 21)
        Me.cbocategorias.TabIndex = 0
        '
        'DsCategorias1
        '
        Me.DsCategorias1.DataSetName = "dsCategorias"
        Me.DsCategorias1.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DsCategorias1.Namespace = "http://www.tempuri.org/dsCategorias.xsd"
        '
        'cboreceitas
        '
        Me.cboreceitas.DataSource = Me.DsReceitas1.Receitas
        Me.cboreceitas.DisplayMember = "ReceitaTitulo"
        Me.cboreceitas.Location = New System.Drawing.Point(216, 32)
        Me.cboreceitas.Name = "cboreceitas"
        Me.cboreceitas.Size = New System.Drawing.Size(168, 21)
        Me.cboreceitas.TabIndex = 1
        '
        'DsReceitas1
        '
        Me.DsReceitas1.DataSetName = "dsReceitas"
        Me.DsReceitas1.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DsReceitas1.Namespace = "http://www.tempuri.org/dsReceitas.xsd"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Categorias"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(216, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Receitas"
        '
        'txtingredientes
        '
        Me.txtingredientes.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.txtingredientes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsReceitas1, "Receitas.Ingredientes"))
        Me.txtingredientes.Location = New System.Drawing.Point(24, 72)
        Me.txtingredientes.Multiline = True
        Me.txtingredientes.Name = "txtingredientes"
        Me.txtingredientes.Size = New System.Drawing.Size(168, 168)
        Me.txtingredientes.TabIndex = 4
        Me.txtingredientes.Text = ""
        '
        'txtinstrucoes
        '
        Me.txtinstrucoes.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(224, Byte), CType(192, Byte))
        Me.txtinstrucoes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsReceitas1, "Receitas.Instrucoes"))
        Me.txtinstrucoes.Location = New System.Drawing.Point(216, 72)
        Me.txtinstrucoes.Multiline = True
        Me.txtinstrucoes.Name = "txtinstrucoes"
        Me.txtinstrucoes.Size = New System.Drawing.Size(168, 168)
        Me.txtinstrucoes.TabIndex = 5
        Me.txtinstrucoes.Text = ""
        '
        'lblingredientes
        '
        Me.lblingredientes.Location = New System.Drawing.Point(24, 56)
        Me.lblingredientes.Name = "lblingredientes"
        Me.lblingredientes.Size = New System.Drawing.Size(100, 16)
        Me.lblingredientes.TabIndex = 6
        Me.lblingredientes.Text = "Ingredientes"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(216, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Instruções"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(400, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 24)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Sair"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "User ID=Admin" & Global.Microsoft.VisualBasic.ChrW(59) & "Data Source=C:\receitas\Receitas.mdb;Mode=Share Deny None" & Global.Microsoft.VisualBasic.ChrW(59) & "Extended Properties="""";Jet OLEDB:System data" & _
        "base="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine T" & _
        "ype=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OL" & _
        "EDB:Global Bulk Transactions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Crea" & _
        "te System Database=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Lo" & _
        "cale on Compact=False;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SF" & _
        "P=False"
        '
        'daCategorias
        '
        Me.daCategorias.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daCategorias.InsertCommand = Me.OleDbInsertCommand1
        Me.daCategorias.SelectCommand = Me.OleDbSelectCommand1
        Me.daCategorias.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Categorias", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Categoria", "Categoria")})})
        Me.daCategorias.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Categorias WHERE (Categoria = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Categoria", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Categorias(Categoria) VALUES (?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, "Categoria"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Categoria FROM Categorias"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Categorias SET Categoria = ? WHERE (Categoria = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, "Categoria"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Categoria", System.Data.DataRowVersion.Original, Nothing))
        '
        'daReceitas
        '
        Me.daReceitas.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daReceitas.InsertCommand = Me.OleDbInsertCommand2
        Me.daReceitas.SelectCommand = Me.OleDbSelectCommand2
        Me.daReceitas.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Receitas", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ReceitaID", "ReceitaID"), New System.Data.Common.DataColumnMapping("ReceitaTitulo", "ReceitaTitulo"), New System.Data.Common.DataColumnMapping("Categoria", "Categoria"), New System.Data.Common.DataColumnMapping("Ingredientes", "Ingredientes"), New System.Data.Common.DataColumnMapping("Instrucoes", "Instrucoes")})})
        Me.daReceitas.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Receitas WHERE (ReceitaID = ?) AND (Categoria = ? OR ? IS NULL AND Ca" & _
        "tegoria IS NULL) AND (Ingredientes = ? OR ? IS NULL AND Ingredientes IS NULL) AN" & _
        "D (Instrucoes = ? OR ? IS NULL AND Instrucoes IS NULL) AND (ReceitaTitulo = ? OR" & _
        " ? IS NULL AND ReceitaTitulo IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReceitaID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ReceitaID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Categoria", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Categoria1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Categoria", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ingredientes", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ingredientes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ingredientes1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ingredientes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Instrucoes", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Instrucoes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Instrucoes1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Instrucoes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReceitaTitulo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReceitaTitulo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReceitaTitulo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReceitaTitulo", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Receitas(Categoria, Ingredientes, Instrucoes, ReceitaTitulo) VALUES " & _
        "(?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, "Categoria"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Ingredientes", System.Data.OleDb.OleDbType.VarWChar, 0, "Ingredientes"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Instrucoes", System.Data.OleDb.OleDbType.VarWChar, 0, "Instrucoes"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReceitaTitulo", System.Data.OleDb.OleDbType.VarWChar, 50, "ReceitaTitulo"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT Categoria, Ingredientes, Instrucoes, ReceitaID, ReceitaTitulo FROM Receita" & _
        "s " & _
        " WHERE (Categoria = ?)"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, "Categoria"))
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Receitas SET Categoria = ?, Ingredientes = ?, Instrucoes = ?, ReceitaTitul" & _
        "o = ? WHERE (ReceitaID = ?) AND (Categoria = ? OR ? IS NULL AND Categoria IS NUL" & _
        "L) AND (Ingredientes = ? OR ? IS NULL AND Ingredientes IS NULL) AND (Instrucoes " & _
        "= ? OR ? IS NULL AND Instrucoes IS NULL) AND (ReceitaTitulo = ? OR ? IS NULL AND" & _
        " ReceitaTitulo IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, "Categoria"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Ingredientes", System.Data.OleDb.OleDbType.VarWChar, 0, "Ingredientes"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Instrucoes", System.Data.OleDb.OleDbType.VarWChar, 0, "Instrucoes"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReceitaTitulo", System.Data.OleDb.OleDbType.VarWChar, 50, "ReceitaTitulo"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReceitaID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ReceitaID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Categoria", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Categoria", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Categoria1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Categoria", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ingredientes", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ingredientes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Ingredientes1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ingredientes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Instrucoes", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Instrucoes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Instrucoes1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Instrucoes", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReceitaTitulo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReceitaTitulo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReceitaTitulo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReceitaTitulo", System.Data.DataRowVersion.Original, Nothing))
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(448, 253)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Label3, Me.lblingredientes, Me.txtinstrucoes, Me.txtingredientes, Me.Label2, Me.Label1, Me.cboreceitas, Me.cbocategorias})
        Me.Name = "Form1"
        Me.Text = "LIvro de Receitas do Tio Beto"
        CType(Me.DsCategorias1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReceitas1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
