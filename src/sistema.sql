-- The program's database (sistema.dsg, an Access file on Windows), as SQLite runs it: the 18 tables of sistemaDataSet under
-- their database names, with the two logins that the login screen names. The OleDb stand-in (stubs/OleDb) reads this file.
-- Create the data file from it in the run folder (on Linux the quoted name below is one file name, backslashes included):
--   sqlite3 'C:\Sistema de Gerenciamento\sistema.dsg' < <checkout>/src/sistema.sql
-- Types: Integer -> INTEGER, String(n) -> VARCHAR(n), Double/Single -> REAL, Date -> DATETIME, Byte() -> BLOB.
-- An AutoNumber is INTEGER PRIMARY KEY AUTOINCREMENT.
-- The rollback journal is laid with the data file and kept (as the stand-in keeps it): see stubs/OleDb/OleDbConnection.vb.
PRAGMA journal_mode=PERSIST;

CREATE TABLE usuarios (
    "Código"            INTEGER PRIMARY KEY AUTOINCREMENT,
    login               VARCHAR(30),
    senha               VARCHAR(10),
    perfil              VARCHAR(25),
    estabelecimentonome VARCHAR(255),
    cnpj                VARCHAR(255),
    tipo                VARCHAR(255),
    endereco            VARCHAR(255)
);

-- The key is bandeira; id is an AutoNumber of its own, which SQLite allows only on the rowid key: so bandeira is
-- NOT NULL UNIQUE here.
CREATE TABLE tcartao (
    bandeira     VARCHAR(20) NOT NULL UNIQUE,
    txjuros      REAL,
    txparcelado  REAL,
    tipo         VARCHAR(7),
    txjurosM     VARCHAR(255),
    txparceladoM VARCHAR(255),
    id           INTEGER PRIMARY KEY AUTOINCREMENT
);

CREATE TABLE tcontas (
    descricao      VARCHAR(255) NOT NULL,
    classificacao  VARCHAR(255),
    valorliquido   REAL,
    forma          VARCHAR(255),
    vencimento     DATETIME,
    observacoes    VARCHAR(255),
    cod            INTEGER PRIMARY KEY AUTOINCREMENT,
    situacao       VARCHAR(255),
    valorfaturado  REAL,
    formaPagamento VARCHAR(255),
    forma2         INTEGER,
    "Mês"          VARCHAR(255),
    bandeira       VARCHAR(255),
    idcancela      VARCHAR(255)
);

CREATE TABLE testoque (
    idproduto       INTEGER PRIMARY KEY AUTOINCREMENT,
    produtorecebido VARCHAR(255),
    precocompra     REAL,
    precovenda      REAL,
    validade        DATETIME,
    lote            VARCHAR(255),
    quantidade      INTEGER,
    status          VARCHAR(255)
);

CREATE TABLE tfornecedores (
    empresa     VARCHAR(255) NOT NULL PRIMARY KEY,
    responsavel VARCHAR(255),
    telefone    VARCHAR(255),
    segmento    VARCHAR(255)
);

CREATE TABLE tfuncionarios (
    matricula INTEGER PRIMARY KEY AUTOINCREMENT,
    nome      VARCHAR(255),
    cargo     VARCHAR(255),
    endereco  VARCHAR(255),
    admissao  DATETIME,
    telefone  VARCHAR(255),
    "salário" REAL
);

CREATE TABLE titensdavenda (
    idvenda      INTEGER PRIMARY KEY AUTOINCREMENT,
    idproduto    VARCHAR(255),
    nomeproduto  VARCHAR(255),
    precoproduto REAL,
    DataVenda    DATETIME
);

CREATE TABLE tprodutos (
    idproduto       INTEGER PRIMARY KEY AUTOINCREMENT,
    codbarras       VARCHAR(255),
    produtorecebido VARCHAR(255),
    quantnoestoque  REAL,
    precovenda      REAL,
    status          VARCHAR(255)
);

-- The till reads SELECT * from this table by position (cell 2 the product name, 5 the sale price, 9 codbarras,
-- 11 and 12 the counts sold and in stock), so the columns stand in that order.
CREATE TABLE trecebermercadorias (
    idproduto          INTEGER PRIMARY KEY AUTOINCREMENT,
    "nota fiscal"      VARCHAR(255),
    produtorecebido    VARCHAR(255),
    fornecedor         VARCHAR(255),
    validade           DATETIME,
    precovenda         REAL,
    precocompra        REAL,
    quantidadecomprada REAL,
    datacompra         DATETIME,
    codbarras          VARCHAR(255),
    lote               VARCHAR(255),
    quantidadevendida  INTEGER,
    quantdadeestoque   INTEGER,
    status             VARCHAR(255),
    baixa              REAL
);

CREATE TABLE tvendas (
    idvenda             INTEGER PRIMARY KEY AUTOINCREMENT,
    data                DATETIME,
    valor               REAL,
    status              VARCHAR(255),
    ncaixa              INTEGER,
    operador            VARCHAR(255),
    formapagamento      VARCHAR(255),
    parcelas            INTEGER,
    previsaorecebimento VARCHAR(255),
    idcancela           VARCHAR(255)
);

CREATE TABLE tcontas1 (
    cod            INTEGER PRIMARY KEY AUTOINCREMENT,
    situacao       VARCHAR(255),
    descricao      VARCHAR(255),
    classificacao  VARCHAR(255),
    valorliquido   REAL,
    valorfaturado  REAL,
    formaPagamento VARCHAR(255),
    vencimento     DATETIME,
    observacoes    VARCHAR(255),
    forma1         VARCHAR(255),
    forma2         INTEGER,
    "Mês"          VARCHAR(255)
);

CREATE TABLE "Despesas Anuais" (
    "Identificação" INTEGER PRIMARY KEY AUTOINCREMENT,
    Despesas        VARCHAR(255),
    Janeiro         VARCHAR(255),
    Fevereiro       VARCHAR(255),
    "Março"         VARCHAR(255),
    Abril           VARCHAR(255),
    Maio            VARCHAR(255),
    Junho           VARCHAR(255),
    Julho           VARCHAR(255),
    Agosto          VARCHAR(255),
    Setembro        VARCHAR(255),
    Outubro         VARCHAR(255),
    Novembro        VARCHAR(255),
    Dezembro        VARCHAR(255)
);

CREATE TABLE conf (
    Estabelecimento VARCHAR(255) NOT NULL PRIMARY KEY,
    Endereco        VARCHAR(255),
    Cidade          VARCHAR(255),
    -- A Long Integer, as in the DataSet: like Access, a value that is no whole number of that size is refused.
    CNPJ            INTEGER CHECK (CNPJ IS NULL OR (typeof(CNPJ) = 'integer' AND CNPJ BETWEEN -2147483648 AND 2147483647)),
    NdoCaixa        VARCHAR(255),
    Imagem          BLOB
);

CREATE TABLE tvendas2 (
    idvenda             INTEGER PRIMARY KEY AUTOINCREMENT,
    data                DATETIME,
    valor               REAL,
    status              VARCHAR(255),
    ncaixa              INTEGER,
    operador            VARCHAR(255),
    formapagamento      VARCHAR(255),
    parcelas            VARCHAR(255),
    previsaorecebimento VARCHAR(255),
    idvendaParcela      VARCHAR(255),
    idcancela           VARCHAR(255)
);

CREATE TABLE talivioSangria (
    "Código" INTEGER PRIMARY KEY AUTOINCREMENT,
    sangria  REAL,
    alivio   REAL,
    data     VARCHAR(255),
    operador VARCHAR(255)
);

CREATE TABLE "Erros ao colar" (
    idproduto          INTEGER,
    "nota fiscal"      VARCHAR(255),
    fornecedor         VARCHAR(255),
    produtorecebido    VARCHAR(255),
    validade           DATETIME,
    precocompra        REAL,
    precovenda         REAL,
    quantidadecomprada REAL,
    quantidadevendida  INTEGER,
    datacompra         DATETIME,
    codbarras          VARCHAR(255),
    lote               VARCHAR(255),
    quantdadeestoque   INTEGER,
    status             VARCHAR(255)
);

CREATE TABLE conf1 (
    Estabelecimento VARCHAR(255) NOT NULL PRIMARY KEY,
    Endereco        VARCHAR(255),
    Cidade          VARCHAR(255),
    CNPJ            VARCHAR(255),
    NdoCaixa        VARCHAR(255),
    Imagem          BLOB
);

CREATE TABLE banco (
    cod   INTEGER PRIMARY KEY AUTOINCREMENT,
    local VARCHAR(255)
);

INSERT INTO usuarios (login, senha, perfil) VALUES ('adm', 'adm', 'Administrador');
INSERT INTO usuarios (login, senha, perfil) VALUES ('pdv', 'pdv', 'Operador');

-- The expense kinds that the bill form (fcontasPg) offers as a bill's description; no screen of the program fills this table.
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Aluguel');
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Água');
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Energia Elétrica');
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Telefone e Internet');
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Salários');
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Impostos');
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Fornecedores');
INSERT INTO "Despesas Anuais" (Despesas) VALUES ('Outras Despesas');
