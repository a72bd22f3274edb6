CREATE TABLE Categorias (
    Categoria VARCHAR(50) NOT NULL PRIMARY KEY
);

CREATE TABLE Receitas (
    ReceitaID INTEGER PRIMARY KEY AUTOINCREMENT,
    ReceitaTitulo VARCHAR(50),
    Categoria VARCHAR(50),
    Ingredientes TEXT,
    Instrucoes TEXT
);
