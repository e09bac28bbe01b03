CREATE TABLE Categorias (
    categoriaID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    descricao nvarchar(50)
);

CREATE TABLE Clientes (
    clienteID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cpf nvarchar(50),
    nome nvarchar(50),
    endereco nvarchar(50),
    bairro nvarchar(50),
    cidade nvarchar(50),
    telefone nvarchar(20)
);

CREATE TABLE DVDs (
    dvdID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    categoria int CONSTRAINT FK_DVDs_Categorias REFERENCES Categorias (categoriaID),
    titulo nvarchar(50),
    preco money,
    quantidade int
);

CREATE TABLE Locacoes (
    locacaoID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    dvdID int NOT NULL CONSTRAINT FK_Locacoes_DVDs REFERENCES DVDs (dvdID),
    clienteID int NOT NULL CONSTRAINT FK_Locacoes_Clientes REFERENCES Clientes (clienteID),
    datalocacao datetime,
    datadevolucao datetime,
    preco money
);
