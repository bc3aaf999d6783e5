-- SolviVo schema: the tables and columns the program reads and writes, and the rows a first start needs.
-- Loaded by .ci/run (and by hand, see README) into the database `veltatia`.
SET NAMES utf8mb4;
CREATE DATABASE IF NOT EXISTS veltatia CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE veltatia;

-- ===== start and administration (issues 2, 5) =====
-- Tables other areas also use are created with Id only and get their columns through
-- ADD COLUMN IF NOT EXISTS, so each area adds the columns it needs whichever section made the table.

-- Company (Empresa_Dados2, NFe_VeltaTia, fEmpresaCad): CPF holds the formatted CNPJ.
CREATE TABLE IF NOT EXISTS empresas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE empresas
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(6),
  ADD COLUMN IF NOT EXISTS Ativo CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS CPF VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Nome VARCHAR(100),
  ADD COLUMN IF NOT EXISTS NomeFantasia VARCHAR(100),
  ADD COLUMN IF NOT EXISTS InscricaoEstadual VARCHAR(20),
  ADD COLUMN IF NOT EXISTS InscricaoMunicipal VARCHAR(20),
  ADD COLUMN IF NOT EXISTS ApelidoPasta VARCHAR(40),
  ADD COLUMN IF NOT EXISTS E_mail VARCHAR(100),
  ADD COLUMN IF NOT EXISTS HTTP VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Telefone VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CEP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Endereco VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Numero VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Complemento VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Bairro VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Municipio VARCHAR(60),
  ADD COLUMN IF NOT EXISTS UF CHAR(2),
  ADD COLUMN IF NOT EXISTS CRT VARCHAR(1),
  ADD COLUMN IF NOT EXISTS SNPercentual VARCHAR(10),
  ADD COLUMN IF NOT EXISTS RegimeApuracao VARCHAR(10),
  ADD COLUMN IF NOT EXISTS SubstitutoTributario CHAR(1) DEFAULT '0',
  ADD COLUMN IF NOT EXISTS ChaveAcesso VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Observacao TEXT;

-- Municipalities: Codigo is 4 characters and then the Cripto'd IBGE code (Substring(4, 7)).
CREATE TABLE IF NOT EXISTS nfe_municipios (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE nfe_municipios
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Nome VARCHAR(60),
  ADD COLUMN IF NOT EXISTS SiglaUF CHAR(2),
  ADD COLUMN IF NOT EXISTS NomeUF VARCHAR(30);

-- Settings: N_Terminal '*' for every terminal, '001'... for one terminal.
CREATE TABLE IF NOT EXISTS configpn (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE configpn
  ADD COLUMN IF NOT EXISTS N_Terminal VARCHAR(3),
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Valor TEXT,
  ADD COLUMN IF NOT EXISTS DataUsuIND VARCHAR(8);

-- Terminals (PNNumeroTerminal): one row per machine key.
CREATE TABLE IF NOT EXISTS terminais (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE terminais
  ADD COLUMN IF NOT EXISTS N_Terminal VARCHAR(3),
  ADD COLUMN IF NOT EXISTS WinCrypto VARCHAR(100);

-- Users (cUsuario): Senha holds cFuncoes.Cripto of the password; Grupo is usu_grupos.Id.
CREATE TABLE IF NOT EXISTS usuarios (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE usuarios
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(3),
  ADD COLUMN IF NOT EXISTS Nome VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Senha VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Setor VARCHAR(40),
  ADD COLUMN IF NOT EXISTS Administrador CHAR(1) DEFAULT '0',
  ADD COLUMN IF NOT EXISTS Grupo VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Email VARCHAR(100),
  ADD COLUMN IF NOT EXISTS CelWhats VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Ativo CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS Vendedor CHAR(1) DEFAULT '0',
  ADD COLUMN IF NOT EXISTS TipoEC VARCHAR(10),
  ADD COLUMN IF NOT EXISTS BDEmpresa VARCHAR(60),
  ADD COLUMN IF NOT EXISTS EmpresaOrigem VARCHAR(20),
  ADD COLUMN IF NOT EXISTS EmpresaDestino VARCHAR(20),
  ADD COLUMN IF NOT EXISTS keystring VARCHAR(120),
  ADD COLUMN IF NOT EXISTS SenhaPUK VARCHAR(120),
  ADD COLUMN IF NOT EXISTS ExpiracaoPUK DATETIME NULL,
  ADD COLUMN IF NOT EXISTS UltimoLogin DATETIME NULL,
  ADD COLUMN IF NOT EXISTS DataCadastro DATETIME NULL;

CREATE TABLE IF NOT EXISTS usu_grupos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE usu_grupos
  ADD COLUMN IF NOT EXISTS Grupo VARCHAR(60);

-- Rights (cUsuario.Usuario_Acesso): TipoAcesso and ValorPadrao 1 = allowed, 0 = denied.
CREATE TABLE IF NOT EXISTS usuarios_acessos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE usuarios_acessos
  ADD COLUMN IF NOT EXISTS EmpresaDestino VARCHAR(20),
  ADD COLUMN IF NOT EXISTS UsuarioId INT,
  ADD COLUMN IF NOT EXISTS Funcao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS TipoAcesso CHAR(1) DEFAULT '0';

CREATE TABLE IF NOT EXISTS usu_telas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE usu_telas
  ADD COLUMN IF NOT EXISTS NomeTela VARCHAR(100);

CREATE TABLE IF NOT EXISTS usu_funcoes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE usu_funcoes
  ADD COLUMN IF NOT EXISTS TelaId INT,
  ADD COLUMN IF NOT EXISTS CodigoFuncao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(100),
  ADD COLUMN IF NOT EXISTS ValorPadrao CHAR(1) DEFAULT '0';

CREATE TABLE IF NOT EXISTS usu_loghs (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE usu_loghs
  ADD COLUMN IF NOT EXISTS DataAcesso DATETIME,
  ADD COLUMN IF NOT EXISTS LocalOrigem VARCHAR(60),
  ADD COLUMN IF NOT EXISTS UsuarioId INT,
  ADD COLUMN IF NOT EXISTS EmpresaDestino VARCHAR(20),
  ADD COLUMN IF NOT EXISTS TelaId INT,
  ADD COLUMN IF NOT EXISTS CodigoFuncao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS IDRegistro VARCHAR(40),
  ADD COLUMN IF NOT EXISTS Historico TEXT;

CREATE TABLE IF NOT EXISTS usu_logus (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE usu_logus
  ADD COLUMN IF NOT EXISTS DataUso DATETIME,
  ADD COLUMN IF NOT EXISTS LocalOrigem VARCHAR(60),
  ADD COLUMN IF NOT EXISTS UsuarioId INT,
  ADD COLUMN IF NOT EXISTS EmpresaDestino VARCHAR(20),
  ADD COLUMN IF NOT EXISTS TelaId INT,
  ADD COLUMN IF NOT EXISTS CodigoUtilizacao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Complemento TEXT;

-- The landing page (fBodyFinanceiro, and the hidden fConsultaOperacoes it fills from) reads these.
CREATE TABLE IF NOT EXISTS clientes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
-- Clients and suppliers (fClientesCad, fConsultaClientes; Codigo = Id in 6 digits, CPF stored formatted).
ALTER TABLE clientes
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(7),
  ADD COLUMN IF NOT EXISTS Nome VARCHAR(100),
  ADD COLUMN IF NOT EXISTS NomeFantasia VARCHAR(100),
  ADD COLUMN IF NOT EXISTS CPF VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Telefone VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Endereco VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Ativo CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS BloquearCredito CHAR(1) DEFAULT '0',
  ADD COLUMN IF NOT EXISTS SubstitutoTributario TINYINT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ContribuinteICMS VARCHAR(5),
  ADD COLUMN IF NOT EXISTS InscricaoEstadual VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Numero VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Complemento VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Bairro VARCHAR(100),
  ADD COLUMN IF NOT EXISTS CEP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoMunicipio VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Municipio VARCHAR(100),
  ADD COLUMN IF NOT EXISTS UF CHAR(2),
  ADD COLUMN IF NOT EXISTS DataNascimento DATE NULL,
  ADD COLUMN IF NOT EXISTS E_mail VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Grupo VARCHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS TermoLGPD CHAR(1) DEFAULT '-',
  ADD COLUMN IF NOT EXISTS LimiteCredito DECIMAL(15,2) NULL,
  ADD COLUMN IF NOT EXISTS Profissao VARCHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS CodigoEsporte VARCHAR(20) NULL,
  ADD COLUMN IF NOT EXISTS Observacao TEXT,
  ADD COLUMN IF NOT EXISTS DataCadastro DATETIME NULL,
  ADD COLUMN IF NOT EXISTS UltimaVenda DATETIME NULL,
  ADD COLUMN IF NOT EXISTS InscricaoMunicipal VARCHAR(20),
  ADD COLUMN IF NOT EXISTS KeyDate DATETIME NULL;

CREATE TABLE IF NOT EXISTS opinternac (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
-- Internal operations (fOperacoesInt): PRE, ORC, VDR, VND, EST; items keyed 'OPC-<id>' + Item.
ALTER TABLE opinternac
  ADD COLUMN IF NOT EXISTS CodigoTipoOp VARCHAR(3),
  ADD COLUMN IF NOT EXISTS DataOperacao DATETIME,
  ADD COLUMN IF NOT EXISTS CodigoVendedor VARCHAR(3),
  ADD COLUMN IF NOT EXISTS CodigoCliente VARCHAR(10),
  ADD COLUMN IF NOT EXISTS NomeCliente VARCHAR(100),
  ADD COLUMN IF NOT EXISTS TotalBruto DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Desconto_Perc DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Desconto_RS DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorTele DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS TotalLiquido DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Situacao CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS Observacao TEXT,
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(6),
  ADD COLUMN IF NOT EXISTS PossuiProdutos TINYINT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS DataCancelamento DATETIME NULL,
  ADD COLUMN IF NOT EXISTS ID_Referencia VARCHAR(60) NULL;

CREATE TABLE IF NOT EXISTS opinternai (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE opinternai
  ADD COLUMN IF NOT EXISTS Id_Referencia VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoVendedor VARCHAR(3),
  ADD COLUMN IF NOT EXISTS CodigoTecnico VARCHAR(3),
  ADD COLUMN IF NOT EXISTS Subtotal DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ItemAdicional INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ProdutoServico CHAR(1) DEFAULT 'P',
  ADD COLUMN IF NOT EXISTS Item INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS DescricaoProduto VARCHAR(200),
  ADD COLUMN IF NOT EXISTS Unidade VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Quantidade DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorUnitario DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Desconto_Perc DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Retorno DECIMAL(15,3) NULL;

-- admin (issue 5)
CREATE TABLE IF NOT EXISTS vendametageral (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE vendametageral
  ADD COLUMN IF NOT EXISTS Data DATE,
  ADD COLUMN IF NOT EXISTS Valor DECIMAL(12,2) DEFAULT 0;

CREATE TABLE IF NOT EXISTS vendametavendedor (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE vendametavendedor
  ADD COLUMN IF NOT EXISTS Id_Referencia INT,
  ADD COLUMN IF NOT EXISTS Data DATE,
  ADD COLUMN IF NOT EXISTS Participacao DECIMAL(6,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS MetaDiaria DECIMAL(12,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS IdVendedor VARCHAR(3);
CREATE INDEX IF NOT EXISTS ix_vendametavendedor_Data ON vendametavendedor (Data);

CREATE TABLE IF NOT EXISTS feriados (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE feriados
  ADD COLUMN IF NOT EXISTS Data DATE,
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(100) DEFAULT '';

CREATE TABLE IF NOT EXISTS tarefa_cartao (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE tarefa_cartao
  ADD COLUMN IF NOT EXISTS Id_Referencia VARCHAR(40) DEFAULT '',
  ADD COLUMN IF NOT EXISTS DataInclusao DATETIME,
  ADD COLUMN IF NOT EXISTS Fase VARCHAR(20) DEFAULT 'Aberta',
  ADD COLUMN IF NOT EXISTS LembrarEm DATETIME,
  ADD COLUMN IF NOT EXISTS PrevisaoTermino DATETIME,
  ADD COLUMN IF NOT EXISTS Titulo VARCHAR(100) DEFAULT '',
  ADD COLUMN IF NOT EXISTS Descricao TEXT;

-- Screens and functions that cUsuario.Usuario_Acesso checks, so fUsuarios lists them from the first start
-- (Usuario_Acesso registers the same rows on first use; ValorPadrao 0 = denied until granted).
INSERT INTO usu_telas (NomeTela)
  SELECT t.NomeTela FROM (
    SELECT 'Cadastro da Empresa' AS NomeTela
    UNION ALL SELECT 'Cadastro de Clientes / Fornecedores'
    UNION ALL SELECT 'Cadastro de Produtos'
    UNION ALL SELECT 'Cadastro de Usuários'
    UNION ALL SELECT 'Configurações'
    UNION ALL SELECT 'Consulta Compras'
    UNION ALL SELECT 'Consulta Contas Pagar'
    UNION ALL SELECT 'Consulta Contas Receber'
    UNION ALL SELECT 'Consulta Estoque'
    UNION ALL SELECT 'Consulta Operações'
    UNION ALL SELECT 'Consulta Pedidos'
    UNION ALL SELECT 'Consulta de DF-e''s'
    UNION ALL SELECT 'Consulta de O.S.'
    UNION ALL SELECT 'Contas Pagar'
    UNION ALL SELECT 'Contas Receber'
    UNION ALL SELECT 'Demonstrativo de Caixa'
    UNION ALL SELECT 'Emissão de NF-e'
    UNION ALL SELECT 'Estoque - Inventários'
    UNION ALL SELECT 'Etiquetas'
    UNION ALL SELECT 'Faturamento de O.S.'
    UNION ALL SELECT 'Lançamento de Compras'
    UNION ALL SELECT 'Operações Internas'
    UNION ALL SELECT 'Pedidos com Fornecedor'
    UNION ALL SELECT 'Tarefas / atividades'
  ) t WHERE NOT EXISTS (SELECT 1 FROM usu_telas u WHERE u.NomeTela = t.NomeTela);
INSERT INTO usu_funcoes (TelaId, CodigoFuncao, Descricao, ValorPadrao)
  SELECT u.Id, f.Codigo, f.Codigo, '0' FROM (
    SELECT 'Cadastro da Empresa' AS NomeTela, 'Clientes.Acessar' AS Codigo
    UNION ALL SELECT 'Cadastro da Empresa', 'Empresa.Ativo.Atualizar'
    UNION ALL SELECT 'Cadastro da Empresa', 'Empresa.DadosBasicos.Atualizar'
    UNION ALL SELECT 'Cadastro da Empresa', 'Empresa.Incluir'
    UNION ALL SELECT 'Cadastro de Clientes / Fornecedores', 'Clientes.Acessar'
    UNION ALL SELECT 'Cadastro de Clientes / Fornecedores', 'Clientes.Ativo.Atualizar'
    UNION ALL SELECT 'Cadastro de Clientes / Fornecedores', 'Clientes.Credito.Atualizar'
    UNION ALL SELECT 'Cadastro de Clientes / Fornecedores', 'Clientes.DadosBasicos.Atualizar'
    UNION ALL SELECT 'Cadastro de Clientes / Fornecedores', 'Clientes.Incluir'
    UNION ALL SELECT 'Cadastro de Produtos', 'ProdCad.Acessar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Custo.Alterar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Descricao.Alterar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Fiscal.Alterar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Grupos.Alterar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Inativar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Incluir'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Observacao.Alterar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.PrecoVenda.Alterar'
    UNION ALL SELECT 'Cadastro de Produtos', 'Produtos.Promocao'
    UNION ALL SELECT 'Cadastro de Usuários', 'Usuarios.Acessar'
    UNION ALL SELECT 'Configurações', 'Config.Acessar'
    UNION ALL SELECT 'Consulta Compras', 'Compras.Fornec.Consultar'
    UNION ALL SELECT 'Consulta Contas Pagar', 'CtasPag.Acessar'
    UNION ALL SELECT 'Consulta Contas Pagar', 'CtasPag.Liquidar'
    UNION ALL SELECT 'Consulta Contas Receber', 'CtasRec.Acessar'
    UNION ALL SELECT 'Consulta Estoque', 'Produtos.Estoque.Zerar'
    UNION ALL SELECT 'Consulta Estoque', 'Produtos.EstornarBaixa'
    UNION ALL SELECT 'Consulta Operações', 'OpInternas.Cancelar'
    UNION ALL SELECT 'Consulta Operações', 'OpInternas.Consultar'
    UNION ALL SELECT 'Consulta Pedidos', 'Pedidos.Fornec.AlterarStatus'
    UNION ALL SELECT 'Consulta Pedidos', 'Pedidos.Fornec.Consultar'
    UNION ALL SELECT 'Consulta Pedidos', 'Pedidos.Fornec.Editar'
    UNION ALL SELECT 'Consulta de DF-e''s', 'DFe.Cancelar'
    UNION ALL SELECT 'Consulta de O.S.', 'Clientes.Ativo.Atualizar'
    UNION ALL SELECT 'Consulta de O.S.', 'Clientes.Credito.Atualizar'
    UNION ALL SELECT 'Consulta de O.S.', 'Clientes.DadosBasicos.Atualizar'
    UNION ALL SELECT 'Consulta de O.S.', 'Clientes.Incluir'
    UNION ALL SELECT 'Consulta de O.S.', 'OServicos.Cancelar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Acessar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.CaixaLiquidar.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.CentroCusto.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.DataPgt.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Documento.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Excluir'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.FormaPgt.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Historico.Acessar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Incluir'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Liquidar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Observacao.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Pagamento.Desfazer'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.PlanoContas.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Valor.Alterar'
    UNION ALL SELECT 'Contas Pagar', 'CtasPag.Vencimento.Alterar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Acessar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.CentroCusto.Alterar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Documento.Alterar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Excluir'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Incluir'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Liquidar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Observacao.Alterar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Pagamento.Desfazer'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.PlanoContas.Alterar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.TipoCob.Alterar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Valor.Alterar'
    UNION ALL SELECT 'Contas Receber', 'CtasRec.Vencimento.Alterar'
    UNION ALL SELECT 'Demonstrativo de Caixa', 'CaixaDemonstrativo.Excluir'
    UNION ALL SELECT 'Demonstrativo de Caixa', 'DemonstCaixa.AcessarTela'
    UNION ALL SELECT 'Emissão de NF-e', 'EmissaoNFe.Acessar'
    UNION ALL SELECT 'Estoque - Inventários', 'Produtos.EstornarBaixa'
    UNION ALL SELECT 'Etiquetas', 'Clientes.Ativo.Atualizar'
    UNION ALL SELECT 'Etiquetas', 'Clientes.Credito.Atualizar'
    UNION ALL SELECT 'Etiquetas', 'Clientes.DadosBasicos.Atualizar'
    UNION ALL SELECT 'Etiquetas', 'Clientes.Incluir'
    UNION ALL SELECT 'Faturamento de O.S.', 'Clientes.Ativo.Atualizar'
    UNION ALL SELECT 'Faturamento de O.S.', 'Clientes.Credito.Atualizar'
    UNION ALL SELECT 'Faturamento de O.S.', 'Clientes.DadosBasicos.Atualizar'
    UNION ALL SELECT 'Faturamento de O.S.', 'Clientes.Incluir'
    UNION ALL SELECT 'Faturamento de O.S.', 'Pgto.Dinheiro'
    UNION ALL SELECT 'Lançamento de Compras', 'Compras.Fornec.Incluir'
    UNION ALL SELECT 'Lançamento de Compras', 'ComprasAdd.Incluir'
    UNION ALL SELECT 'Operações Internas', 'DescontoSuperior'
    UNION ALL SELECT 'Operações Internas', 'NFCe-Impressao'
    UNION ALL SELECT 'Operações Internas', 'OpInternas.Estornar'
    UNION ALL SELECT 'Operações Internas', 'OpInternas.Incluir'
    UNION ALL SELECT 'Pedidos com Fornecedor', 'Pedidos.Fornec.Incluir'
    UNION ALL SELECT 'Tarefas / atividades', 'Tarefas.Aberta'
    UNION ALL SELECT 'Tarefas / atividades', 'Tarefas.Excluída'
    UNION ALL SELECT 'Tarefas / atividades', 'Tarefas.Executada'
    UNION ALL SELECT 'Tarefas / atividades', 'Tarefas.Negada'
    UNION ALL SELECT 'Tarefas / atividades', 'Tarefas.Negociação'
  ) f JOIN usu_telas u ON u.NomeTela = f.NomeTela
  WHERE NOT EXISTS (SELECT 1 FROM usu_funcoes x WHERE x.TelaId = u.Id AND x.CodigoFuncao = f.Codigo);

-- ===== shared helpers and look-ups (issue 3) =====
-- Code/description tables edited by fCadastroSimples and searched through pGeral.
CREATE TABLE IF NOT EXISTS profissoes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE profissoes
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(100) NOT NULL DEFAULT '';
CREATE INDEX IF NOT EXISTS ix_profissoes_codigo ON profissoes (Codigo);

CREATE TABLE IF NOT EXISTS clientes_esportes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE clientes_esportes
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(100) NOT NULL DEFAULT '';
CREATE INDEX IF NOT EXISTS ix_clientes_esportes_codigo ON clientes_esportes (Codigo);

CREATE TABLE IF NOT EXISTS fabricantes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE fabricantes
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(100) NOT NULL DEFAULT '';
CREATE INDEX IF NOT EXISTS ix_fabricantes_codigo ON fabricantes (Codigo);

CREATE TABLE IF NOT EXISTS centrocusto (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE centrocusto
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(100) NOT NULL DEFAULT '';
CREATE INDEX IF NOT EXISTS ix_centrocusto_codigo ON centrocusto (Codigo);

-- ===== sales and clients (issue 6) =====

-- A client's contacts: CodigoCliente is clientes.Id, Item the grid position from 0.
CREATE TABLE IF NOT EXISTS clientes_contatos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE clientes_contatos
  ADD COLUMN IF NOT EXISTS CodigoCliente VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Item INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Nome VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Relacao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS DataNascimento DATE NULL,
  ADD COLUMN IF NOT EXISTS Telefone VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Email VARCHAR(100);

CREATE TABLE IF NOT EXISTS clientes_grupos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE clientes_grupos
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(100) NOT NULL DEFAULT '';

-- Supplier orders (fPedidosForn, fConsultaPedidos): Situacao E/A/R/C; items keyed 'PDC-<id>' + Item.
CREATE TABLE IF NOT EXISTS pedfornc (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE pedfornc
  ADD COLUMN IF NOT EXISTS Situacao CHAR(1) DEFAULT 'E',
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(6),
  ADD COLUMN IF NOT EXISTS CodigoFornecedor VARCHAR(10),
  ADD COLUMN IF NOT EXISTS NomeRepresentante VARCHAR(100),
  ADD COLUMN IF NOT EXISTS CondicaoPagamento VARCHAR(100),
  ADD COLUMN IF NOT EXISTS DataPedido DATETIME,
  ADD COLUMN IF NOT EXISTS PrevisaoEntrega DATETIME NULL,
  ADD COLUMN IF NOT EXISTS ValorFrete DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS TotalProdutos DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS TotalPedido DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Observacao TEXT;

CREATE TABLE IF NOT EXISTS pedforni (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE pedforni
  ADD COLUMN IF NOT EXISTS Id_Referencia VARCHAR(40),
  ADD COLUMN IF NOT EXISTS DataPedido DATETIME,
  ADD COLUMN IF NOT EXISTS PrevisaoEntrega DATETIME NULL,
  ADD COLUMN IF NOT EXISTS Item INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Quantidade DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorUnitario DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS DescontoPerc DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Subtotal DECIMAL(15,2) DEFAULT 0;

-- Read by fOperacoesInt with the product (Select produtos.*, tributacaoicms.*).
CREATE TABLE IF NOT EXISTS produtos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos
  ADD COLUMN IF NOT EXISTS CST_PISs VARCHAR(2),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoBarras VARCHAR(100),
  ADD COLUMN IF NOT EXISTS UReferencia VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200),
  ADD COLUMN IF NOT EXISTS Unidade VARCHAR(10),
  ADD COLUMN IF NOT EXISTS PrecoVenda DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS PrecoVendaAnterior DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS PrecoPromocao DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS DataEntradaPromocao DATETIME NULL,
  ADD COLUMN IF NOT EXISTS DataFimPromocao DATETIME NULL,
  ADD COLUMN IF NOT EXISTS Margem DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS DataAlteracaoPrecoVenda DATETIME NULL,
  ADD COLUMN IF NOT EXISTS Data_Alteracao_PrecoVenda DATETIME NULL,
  ADD COLUMN IF NOT EXISTS Grupo VARCHAR(20),
  ADD COLUMN IF NOT EXISTS GrupoM VARCHAR(20),
  ADD COLUMN IF NOT EXISTS GrupoF VARCHAR(20),
  ADD COLUMN IF NOT EXISTS idICMS VARCHAR(20),
  ADD COLUMN IF NOT EXISTS NCM_SH VARCHAR(20),
  ADD COLUMN IF NOT EXISTS TipoItem VARCHAR(2) DEFAULT '00',
  ADD COLUMN IF NOT EXISTS Ativo INT DEFAULT 1,
  ADD COLUMN IF NOT EXISTS DiscriminarItens INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS TributacaoIndividual INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS NaWeb INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Observacao TEXT,
  ADD COLUMN IF NOT EXISTS EstQuantidade_000001 DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS EstQuantidade_000002 DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS EstoqueTotal DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS EstoqueMinimo DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS EstoqueComprometido DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS UCusto_NotaFiscalGeral DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS MCusto_NotaFiscalGeral DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Recorrencia INT DEFAULT NULL,
  ADD COLUMN IF NOT EXISTS Id_Chave VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CustoInicial DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS Grupo_Z VARCHAR(10) NULL,
  ADD COLUMN IF NOT EXISTS CSOSN VARCHAR(4);

-- ===== payments, till and cash (issue 7) =====
-- Tables other areas also read are declared by columns (ALTER ... ADD COLUMN IF NOT EXISTS), so every
-- area's columns land whichever section creates the table first.
CREATE TABLE IF NOT EXISTS pagamentos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE pagamentos
  ADD COLUMN IF NOT EXISTS Id_Referencia VARCHAR(60),
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(6),
  ADD COLUMN IF NOT EXISTS Caixa VARCHAR(6),
  ADD COLUMN IF NOT EXISTS SequenciaCaixa INT,
  ADD COLUMN IF NOT EXISTS TipoES CHAR(1),
  ADD COLUMN IF NOT EXISTS OrigemPagamento VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CentroCusto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS DataMovimento DATETIME,
  ADD COLUMN IF NOT EXISTS CodigoPagamento VARCHAR(10),
  ADD COLUMN IF NOT EXISTS TipoCD CHAR(1),
  ADD COLUMN IF NOT EXISTS DescricaoPagamento VARCHAR(80),
  ADD COLUMN IF NOT EXISTS Complemento VARCHAR(255),
  ADD COLUMN IF NOT EXISTS DocumentoOrigem VARCHAR(40),
  ADD COLUMN IF NOT EXISTS TEFAutorizador VARCHAR(40),
  ADD COLUMN IF NOT EXISTS TEFBandeira VARCHAR(40),
  ADD COLUMN IF NOT EXISTS TEFCartao VARCHAR(40),
  ADD COLUMN IF NOT EXISTS TEFFinanciamento VARCHAR(40),
  ADD COLUMN IF NOT EXISTS TEFNSU VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CodigoCliente VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Valor DECIMAL(15,2);
CREATE INDEX IF NOT EXISTS ix_pagamentos_CaixaSequenciaCaixa ON pagamentos (Caixa, SequenciaCaixa);
CREATE INDEX IF NOT EXISTS ix_pagamentos_Id_Referencia ON pagamentos (Id_Referencia);
CREATE TABLE IF NOT EXISTS pagamentos_formas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE pagamentos_formas
  ADD COLUMN IF NOT EXISTS CodigoPagamento VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60);
CREATE TABLE IF NOT EXISTS caixas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE caixas
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(6),
  ADD COLUMN IF NOT EXISTS CodigoCaixa VARCHAR(6),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Valor DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS UltimaAtualizacao DATETIME,
  ADD COLUMN IF NOT EXISTS CaixaVinculado VARCHAR(6);
CREATE TABLE IF NOT EXISTS caixa_demonstrativo (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE caixa_demonstrativo
  ADD COLUMN IF NOT EXISTS ID_Referencia VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Data DATETIME,
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(6),
  ADD COLUMN IF NOT EXISTS CodigoCaixa VARCHAR(30),
  ADD COLUMN IF NOT EXISTS SequenciaCaixa INT,
  ADD COLUMN IF NOT EXISTS CodigoParticipante VARCHAR(12),
  ADD COLUMN IF NOT EXISTS NomeParticipante VARCHAR(100),
  ADD COLUMN IF NOT EXISTS NumeroDocumento VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CodigoHistorico VARCHAR(12),
  ADD COLUMN IF NOT EXISTS CentroCusto VARCHAR(12),
  ADD COLUMN IF NOT EXISTS Complemento VARCHAR(255),
  ADD COLUMN IF NOT EXISTS TipoES CHAR(1),
  ADD COLUMN IF NOT EXISTS Valor DECIMAL(15,2),
  ADD COLUMN IF NOT EXISTS Saldo DECIMAL(15,2);
CREATE INDEX IF NOT EXISTS ix_caixa_demonstrativo_CodigoCaixa ON caixa_demonstrativo (CodigoCaixa);
CREATE INDEX IF NOT EXISTS ix_caixa_demonstrativo_ID_Referencia ON caixa_demonstrativo (ID_Referencia);
CREATE TABLE IF NOT EXISTS caixa_planocontas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
-- Chart of accounts: 3-digit levels (100 = level 1, 100001 = level 2). TipoES E/S/A,
-- TipoContaFC '0' = cash-flow only, Fixa '1' = fixed account (fPlanoContas won't change it).
ALTER TABLE caixa_planocontas
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(12),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS TipoContaFC CHAR(1),
  ADD COLUMN IF NOT EXISTS TipoES CHAR(1),
  ADD COLUMN IF NOT EXISTS Fixa CHAR(1);
CREATE TABLE IF NOT EXISTS cartoes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE cartoes
  ADD COLUMN IF NOT EXISTS CodigoBandeira VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Ativo CHAR(1) DEFAULT '1';
CREATE TABLE IF NOT EXISTS tipocobranca (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
-- Charge types offered to payables are those whose TipoCP holds 'C'.
ALTER TABLE tipocobranca
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(3),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Ativo CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS TipoRP VARCHAR(2),
  ADD COLUMN IF NOT EXISTS TipoCP VARCHAR(2) DEFAULT 'C';
CREATE TABLE IF NOT EXISTS contas_rp (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
-- contas_rp (payables 'P' and receivables 'R'): every column cContasRP.Grava_Conta writes and the
-- finance grids read. Situacao 00 open, 80 deleted, 90 paid.
ALTER TABLE contas_rp
  ADD COLUMN IF NOT EXISTS BigKey VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Id_Referencia VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Empresa VARCHAR(6),
  ADD COLUMN IF NOT EXISTS CodigoParticipante VARCHAR(12),
  ADD COLUMN IF NOT EXISTS CPFCNPJ VARCHAR(20),
  ADD COLUMN IF NOT EXISTS TipoOC CHAR(1),
  ADD COLUMN IF NOT EXISTS ContaOrigem VARCHAR(40),
  ADD COLUMN IF NOT EXISTS TipoRP CHAR(1),
  ADD COLUMN IF NOT EXISTS DataFaturamento DATETIME,
  ADD COLUMN IF NOT EXISTS NumeroDocumento VARCHAR(40),
  ADD COLUMN IF NOT EXISTS TipoCobranca VARCHAR(3),
  ADD COLUMN IF NOT EXISTS BoletoMaos VARCHAR(1),
  ADD COLUMN IF NOT EXISTS Parcela INT,
  ADD COLUMN IF NOT EXISTS TotalParcelas INT,
  ADD COLUMN IF NOT EXISTS Vencimento DATE,
  ADD COLUMN IF NOT EXISTS Situacao CHAR(2) DEFAULT '00',
  ADD COLUMN IF NOT EXISTS ValorParcela DECIMAL(15,2),
  ADD COLUMN IF NOT EXISTS Desconto DECIMAL(15,2),
  ADD COLUMN IF NOT EXISTS Acrescimo DECIMAL(15,2),
  ADD COLUMN IF NOT EXISTS Responsavel VARCHAR(12),
  ADD COLUMN IF NOT EXISTS CPlanoContas VARCHAR(12),
  ADD COLUMN IF NOT EXISTS CCentroCusto VARCHAR(12),
  ADD COLUMN IF NOT EXISTS Observacao TEXT,
  ADD COLUMN IF NOT EXISTS NumeroFaturaBco VARCHAR(40),
  ADD COLUMN IF NOT EXISTS DataPagamento DATETIME NULL,
  ADD COLUMN IF NOT EXISTS Caixa VARCHAR(6),
  ADD COLUMN IF NOT EXISTS CodigoMensal VARCHAR(20),
  ADD COLUMN IF NOT EXISTS ValorRecebido DECIMAL(15,2) DEFAULT 0;
CREATE INDEX IF NOT EXISTS ix_contas_rp_Id_Referencia ON contas_rp (Id_Referencia);
CREATE INDEX IF NOT EXISTS ix_contas_rp_CodigoParticipante ON contas_rp (CodigoParticipante);
-- First start: the shop's till 001 handing cash to the safe 010, the forms of payment, card brands,
-- a billing type and the transfer accounts the till movements post to.
INSERT INTO caixas (CodigoLoja, CodigoCaixa, Descricao, Valor, CaixaVinculado)
  SELECT * FROM (SELECT '*' a, '001' b, 'Caixa PDV' c, 0 d, '010' e UNION ALL SELECT '*', '010', 'Cofre', 0, '') t
  WHERE NOT EXISTS (SELECT 1 FROM caixas);
INSERT INTO pagamentos_formas (CodigoPagamento, Descricao)
  SELECT * FROM (SELECT 'Din' a, 'Dinheiro' b UNION ALL SELECT 'Prz', 'à Prazo' UNION ALL SELECT 'Crt', 'Cartão'
    UNION ALL SELECT 'Crt01', 'Cartão Visa' UNION ALL SELECT 'Crt02', 'Cartão Mastercard' UNION ALL SELECT 'Crt03', 'Cartão Elo'
    UNION ALL SELECT 'Dep', 'Depósito' UNION ALL SELECT 'TEF', 'T.E.F.' UNION ALL SELECT 'PIX', 'PIX' UNION ALL SELECT 'Vale', 'Vale Crédito') t
  WHERE NOT EXISTS (SELECT 1 FROM pagamentos_formas);
INSERT INTO cartoes (CodigoBandeira, Descricao, Ativo)
  SELECT * FROM (SELECT 'Crt01' a, 'Visa' b, '1' c UNION ALL SELECT 'Crt02', 'Mastercard', '1' UNION ALL SELECT 'Crt03', 'Elo', '1') t
  WHERE NOT EXISTS (SELECT 1 FROM cartoes);
INSERT INTO tipocobranca (Codigo, Descricao, Ativo, TipoRP)
  SELECT * FROM (SELECT '001' a, 'Boleto' b, '1' c, 'RP' d UNION ALL SELECT '002', 'Carnê', '1', 'R') t
  WHERE NOT EXISTS (SELECT 1 FROM tipocobranca);
INSERT INTO caixa_planocontas (Codigo, Descricao, TipoContaFC, TipoES)
  SELECT * FROM (SELECT 'LS' a, 'Transferência entre caixas - saída' b, '1' c, 'S' d UNION ALL SELECT 'LE', 'Transferência entre caixas - entrada', '1', 'E') t
  WHERE NOT EXISTS (SELECT 1 FROM caixa_planocontas WHERE Codigo IN ('LS', 'LE'));

-- ===== finance (issue 8) =====

-- Monthly bills (cContasRP.GeraMensais).
CREATE TABLE IF NOT EXISTS contas_mensais (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoParticipante VARCHAR(12),
  TipoRP CHAR(1),
  TipoCobranca VARCHAR(3),
  CPlanoContas VARCHAR(20),
  ValorParcela DECIMAL(15,2),
  Observacao TEXT,
  VencimentoInicial DATE
) DEFAULT CHARSET=utf8mb4;

-- First start: the top accounts of the plan (100 = sales, which the dashboard's "Vendas" card reads).
INSERT INTO caixa_planocontas (Codigo, Descricao, TipoES, TipoContaFC, Fixa)
  SELECT * FROM (SELECT '100' a, 'Receitas de Vendas' b, 'E' c, '1' d, '1' e
    UNION ALL SELECT '200', 'Despesas Operacionais', 'S', '1', '1') t
  WHERE NOT EXISTS (SELECT 1 FROM caixa_planocontas WHERE Codigo IN ('100', '200'));

-- ===== stock, products and purchases (issue 9) =====
-- Tables other areas also use are created with Id only and get their columns through
-- ADD COLUMN IF NOT EXISTS, so the columns stock needs are there whichever section made the table.
CREATE TABLE IF NOT EXISTS produtos_grupos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos_grupos
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200),
  ADD COLUMN IF NOT EXISTS GMargem DECIMAL(15,3) DEFAULT 0;
CREATE TABLE IF NOT EXISTS produtos_movestoquef (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos_movestoquef
  ADD COLUMN IF NOT EXISTS DataLancamento DATETIME,
  ADD COLUMN IF NOT EXISTS DataMovimento DATETIME,
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(20),
  ADD COLUMN IF NOT EXISTS ID_Referencia VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Quantidade DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS CodigoHistorico VARCHAR(200),
  ADD COLUMN IF NOT EXISTS Complemento VARCHAR(200),
  ADD COLUMN IF NOT EXISTS TipoES VARCHAR(1),
  ADD COLUMN IF NOT EXISTS CustoFiscal DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS Calc_SaldoEstoque DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS Calc_CNFiscal DECIMAL(15,3);
CREATE TABLE IF NOT EXISTS produtos_ncm (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos_ncm
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200);
CREATE TABLE IF NOT EXISTS tributacaoicms (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE tributacaoicms
  ADD COLUMN IF NOT EXISTS DescricaoICMS VARCHAR(200),
  ADD COLUMN IF NOT EXISTS Ordem INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS cstICMS VARCHAR(4),
  ADD COLUMN IF NOT EXISTS PercICMSST DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS MVA DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS BaseICMSTrib DECIMAL(15,2) DEFAULT 100,
  ADD COLUMN IF NOT EXISTS PercICMSTrib DECIMAL(15,2) DEFAULT 0;
CREATE TABLE IF NOT EXISTS operacoes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE operacoes
  ADD COLUMN IF NOT EXISTS CodigoCFOP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoCFOPST VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoCFOPPP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoCFOPSTPP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoICFOP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoICFOPST VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoICFOPPP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS CodigoICFOPSTPP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200),
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(3),
  ADD COLUMN IF NOT EXISTS MovEstoque CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS TipoNF CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS TipoES CHAR(1) DEFAULT 'S',
  ADD COLUMN IF NOT EXISTS TipoPreco VARCHAR(10);
CREATE TABLE IF NOT EXISTS produtos_inventario (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos_inventario
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(20),
  ADD COLUMN IF NOT EXISTS DataInventario DATE,
  ADD COLUMN IF NOT EXISTS Fechado VARCHAR(1),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Unidade VARCHAR(10),
  ADD COLUMN IF NOT EXISTS EstoqueContado DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS Custo_NF DECIMAL(15,3);
CREATE TABLE IF NOT EXISTS subprodutos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE subprodutos
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoComponente VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Quantidade DECIMAL(15,3);
CREATE TABLE IF NOT EXISTS produtos_precos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos_precos
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(20),
  ADD COLUMN IF NOT EXISTS BigKey VARCHAR(60),
  ADD COLUMN IF NOT EXISTS OrigemAlteracao VARCHAR(200),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS DataAlteracao DATETIME,
  ADD COLUMN IF NOT EXISTS PrecoAnterior DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS PrecoVenda DECIMAL(15,3);
CREATE TABLE IF NOT EXISTS produtos_fornecedores (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos_fornecedores
  ADD COLUMN IF NOT EXISTS CNPJ_Fornecedor VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoFornecedor VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoProdutoFornecedor VARCHAR(60),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20);
CREATE TABLE IF NOT EXISTS pedfornfaltas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE pedfornfaltas
  ADD COLUMN IF NOT EXISTS DataInclusao DATETIME,
  ADD COLUMN IF NOT EXISTS cabin_usu VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200),
  ADD COLUMN IF NOT EXISTS Quantidade DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS Observacao VARCHAR(200);
CREATE TABLE IF NOT EXISTS grupo_fiscal (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE grupo_fiscal
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200);
CREATE TABLE IF NOT EXISTS tributacaopiscofins (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE tributacaopiscofins
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200);
CREATE TABLE IF NOT EXISTS fiscalc (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE fiscalc
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Emitente VARCHAR(1),
  ADD COLUMN IF NOT EXISTS TipoES VARCHAR(1),
  ADD COLUMN IF NOT EXISTS TipoOperacao VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoOperacao VARCHAR(20),
  ADD COLUMN IF NOT EXISTS ParticipaDRE VARCHAR(1),
  ADD COLUMN IF NOT EXISTS SituacaoNF VARCHAR(2),
  ADD COLUMN IF NOT EXISTS CodigoParticipante VARCHAR(20),
  ADD COLUMN IF NOT EXISTS NomeParticipante VARCHAR(200),
  ADD COLUMN IF NOT EXISTS DataEmissao DATETIME,
  ADD COLUMN IF NOT EXISTS DataEntrada DATETIME,
  ADD COLUMN IF NOT EXISTS NumeroNFe VARCHAR(20),
  ADD COLUMN IF NOT EXISTS ChaveNFe VARCHAR(60),
  ADD COLUMN IF NOT EXISTS BaseCalculoICMS DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorICMS DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS BaseCalculoST DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorST DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorProdutos DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS FreteCC VARCHAR(1),
  ADD COLUMN IF NOT EXISTS ValorFrete DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorSeguro DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS DespesaCC VARCHAR(1),
  ADD COLUMN IF NOT EXISTS ValorDespesas DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorDespesasCC DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorIPI DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorDesconto DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS TotalNotaFiscal DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorPIS DECIMAL(15,3) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorCofins DECIMAL(15,3) DEFAULT 0;
CREATE TABLE IF NOT EXISTS fiscali (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE fiscali
  ADD COLUMN IF NOT EXISTS Id_Referencia VARCHAR(40),
  ADD COLUMN IF NOT EXISTS Item INT,
  ADD COLUMN IF NOT EXISTS TipoES VARCHAR(1),
  ADD COLUMN IF NOT EXISTS MovimentaEstoque VARCHAR(1),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoBarras VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200),
  ADD COLUMN IF NOT EXISTS NCM_Fornecedor VARCHAR(20),
  ADD COLUMN IF NOT EXISTS GrupoFiscal VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CFOP VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Quantidade DECIMAL(15,3),
  ADD COLUMN IF NOT EXISTS Unidade VARCHAR(10),
  ADD COLUMN IF NOT EXISTS QuantidadeEmbalagem DECIMAL(15,3) DEFAULT 1,
  ADD COLUMN IF NOT EXISTS ValorUnitario DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS DespesasCC DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS CustoNotaFiscal DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS Subtotal DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS PGravar DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS Sugestao DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS CST_ICMS VARCHAR(4),
  ADD COLUMN IF NOT EXISTS Base_ICMS_Normal DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS PICMS_Normal DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS ICMS_Normal DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS Base_ICMS_ST DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS PICMS_ST DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS ICMS_ST DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS CST_PIS VARCHAR(4),
  ADD COLUMN IF NOT EXISTS ValorPIS DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS ValorCofins DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS PIPI DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS ValorIPI DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS ValorFrete DECIMAL(15,3) NULL;
INSERT INTO tributacaoicms (DescricaoICMS, Ordem, cstICMS) SELECT 'Tributado integralmente', 1, '00' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM tributacaoicms);
-- The tax group fProdutosS21 stores in produtos.GrupoF (Raldevel.Compativel = 1).
INSERT INTO grupo_fiscal (Codigo, Descricao) SELECT '001', 'Tributado integralmente' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM grupo_fiscal);

-- A supplier is created in clientes by purchase entry from its NF-e (fComprasAdd.Grava_Registro).
-- Stock locations: every store is a column EstQuantidade_<empresas.Codigo>; the look-ups show
-- ApelidoPasta. 000001 is the shop, 000002 the warehouse that purchase entry posts to.
ALTER TABLE empresas ALTER COLUMN ApelidoPasta SET DEFAULT 'Loja';
INSERT IGNORE INTO empresas (Id, Codigo, Ativo, Nome, NomeFantasia, ApelidoPasta) VALUES (2, '000002', '1', 'Depósito', 'Depósito', 'Depósito');
-- The till that stock write-offs post to (cCaixa.LancaCaixaDemontrativo, CodigoCaixa 'Estoque').
ALTER TABLE caixas MODIFY COLUMN CodigoCaixa VARCHAR(20);
INSERT IGNORE INTO caixas (Id, CodigoLoja, CodigoCaixa, Descricao, Valor) VALUES (90, '*', 'Estoque', 'Estoque', 0);

-- ===== service orders and maintenance (issue 10) =====
-- Service orders (fOSAdd, fOSConsulta, fBodyOS): OSNumero is the typed number ('<n>-Can<key>' once
-- cancelled), Situacao 0 open / 9 billed / 8 cancelled; the lines are keyed 'OSC-' + OSNumero, Item 1..n.
CREATE TABLE IF NOT EXISTS osc (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  OSNumero VARCHAR(40),
  DataInclusao DATETIME NULL,
  DataAtualizacao DATETIME NULL,
  DataFaturamento DATETIME NULL,
  ParticipanteId VARCHAR(6),
  ParticipanteCPFCNPJ VARCHAR(20),
  Situacao CHAR(1) DEFAULT '0',
  ValorTotal DECIMAL(15,2) DEFAULT 0,
  Observacao TEXT,
  KEY (OSNumero)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS osi (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  Item INT,
  CodigoProduto VARCHAR(20),
  Descricao VARCHAR(200),
  CodigoTecnico VARCHAR(3),
  CodCentroCusto VARCHAR(12),
  CodPlanoContas VARCHAR(12),
  Subtotal DECIMAL(15,2) DEFAULT 0,
  KEY (Id_Referencia)
) DEFAULT CHARSET=utf8mb4;

-- Maintenance (fManutencao): product and client columns only its imports write, the NCM list and the
-- cash forecast its recoding touches.
-- Pre-sales migrated from _pvendac keep 'Imp-' + ID_Chave here, so a rerun skips them.
CREATE TABLE IF NOT EXISTS ncm_lista (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(10),
  Descricao VARCHAR(255),
  VigenciaInicio DATE NULL,
  VigenciaFim DATE NULL,
  Unidade VARCHAR(10),
  KEY (Codigo)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS caixa_previsto (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoParticipante VARCHAR(12)
) DEFAULT CHARSET=utf8mb4;

-- Staging tables the migrations read (data converted from the former system, dates as text).
-- _ctareceber/_ctapagar: Pago 'S'/'N', VencimentoIND = the due date's digits.
CREATE TABLE IF NOT EXISTS _ctareceber (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Pago CHAR(1) DEFAULT 'N',
  CodigoCliente VARCHAR(12),
  DataFatura VARCHAR(20),
  DocumentoOrigem VARCHAR(40),
  Vencimento VARCHAR(20),
  VencimentoIND VARCHAR(20),
  Valor VARCHAR(20),
  CodigoHistorico VARCHAR(12),
  CentroCusto VARCHAR(12),
  Observacao TEXT
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS _ctapagar (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Pago CHAR(1) DEFAULT 'N',
  CodigoCedente VARCHAR(12),
  DataFatura VARCHAR(20),
  DocumentoOrigem VARCHAR(40),
  Vencimento VARCHAR(20),
  VencimentoIND VARCHAR(20),
  Valor VARCHAR(20),
  CodigoHistorico VARCHAR(12),
  CentroCusto VARCHAR(12),
  Observacao TEXT
) DEFAULT CHARSET=utf8mb4;
-- _produtos: produtos' own columns are copied by name; GrupoF and EstMinimo_000001 under other names;
-- CodigoBarras may hold several codes as '|111||222|'.
CREATE TABLE IF NOT EXISTS _produtos (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Ativo CHAR(1) DEFAULT '1',
  CodigoProduto VARCHAR(20),
  CodigoBarras VARCHAR(200),
  Descricao VARCHAR(200),
  Unidade VARCHAR(10),
  PrecoVenda VARCHAR(20),
  UCusto_NotaFiscalGeral VARCHAR(20),
  EstQuantidade_000001 VARCHAR(20),
  NCM_SH VARCHAR(12),
  GrupoF VARCHAR(10),
  EstMinimo_000001 VARCHAR(20)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS _clientes (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(12),
  Nome VARCHAR(100),
  NomeFantasia VARCHAR(100),
  CPF VARCHAR(20),
  InscricaoEstadual VARCHAR(20),
  Telefone VARCHAR(20),
  E_mail VARCHAR(100),
  Endereco VARCHAR(100),
  Numero VARCHAR(10),
  Complemento VARCHAR(60),
  Bairro VARCHAR(60),
  Municipio VARCHAR(60),
  UF CHAR(2),
  CEP VARCHAR(10),
  Ativo CHAR(1) DEFAULT '1'
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS _fornecedores LIKE _clientes;
CREATE TABLE IF NOT EXISTS _contas_rp (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  Empresa VARCHAR(6),
  CodigoParticipante VARCHAR(12),
  TipoOC CHAR(1),
  TipoRP CHAR(1),
  DataFaturamento DATETIME NULL,
  NumeroDocumento VARCHAR(40),
  Parcela INT,
  TotalParcelas INT,
  Vencimento DATE NULL,
  Situacao CHAR(2) DEFAULT '00',
  ValorParcela DECIMAL(15,2),
  CPlanoContas VARCHAR(12),
  CCentroCusto VARCHAR(12),
  Observacao TEXT
) DEFAULT CHARSET=utf8mb4;
-- _pvendac/_pvendai: open pre-sales (Situacao '1'); items keyed 'VDC-' + ID_Chave.
CREATE TABLE IF NOT EXISTS _pvendac (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Situacao CHAR(1) DEFAULT '1',
  ID_Chave VARCHAR(40),
  CodigoCliente VARCHAR(12),
  NomeCliente VARCHAR(100),
  Data DATETIME NULL,
  ValorTotal DECIMAL(15,2)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS _pvendai (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  CodigoProduto VARCHAR(20),
  Unidade VARCHAR(10),
  Quantidade DECIMAL(15,3),
  ValorUnitario DECIMAL(15,2),
  PDesconto DECIMAL(15,2),
  Subtotal DECIMAL(15,2)
) DEFAULT CHARSET=utf8mb4;

-- ===== fiscal documents (issue 11) =====
-- DF-e header (Grava_DFe, DFe_LeBancoDados, fConsultaEmissao): numbers kept as zero-padded text.
-- Id_Referencia is "OPC-<opinternac.Id>" of the sale or "Config-PN" (next-number rows of fConfig).
CREATE TABLE IF NOT EXISTS dfec (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  CodigoLoja VARCHAR(20),
  TipoDFe VARCHAR(5),
  NumeroDFe VARCHAR(9),
  SerieDFe VARCHAR(3),
  CodigoNF CHAR(8),
  ChaveDFe VARCHAR(44),
  Situacao CHAR(2) NULL,
  CodigoRetornoSEFAZ VARCHAR(10),
  DescricaoRetornoSEFAZ TEXT,
  DataRetornoSEFAZ DATETIME NULL,
  DataEmissao DATE NULL,
  HoraEmissao VARCHAR(8),
  DataOperacao DATETIME NULL,
  GeraMovEstoque CHAR(1) DEFAULT '0',
  CodigoOperacao CHAR(3),
  NaturezaOperacao VARCHAR(60),
  IndPagamento CHAR(1),
  TipoES CHAR(1),
  FinalidadeDFe CHAR(1),
  ReferenciamentoChave VARCHAR(44),
  Observacao TEXT,
  OperacaoPresencial CHAR(1),
  ParticipanteId VARCHAR(10),
  CodigoDestinatario VARCHAR(6),
  CodigoVendedor CHAR(3),
  ValorFrete DECIMAL(15,2) DEFAULT 0,
  ValorDespesas DECIMAL(15,2) DEFAULT 0,
  ValorDesconto DECIMAL(15,2) DEFAULT 0,
  TotalNotaFiscal DECIMAL(15,2) DEFAULT 0,
  KEY (CodigoLoja, TipoDFe, SerieDFe, NumeroDFe), KEY (Id_Referencia), KEY (ChaveDFe)
) DEFAULT CHARSET=utf8mb4;
-- DF-e items, Id_Referencia "DFE-<dfec.Id>".
CREATE TABLE IF NOT EXISTS dfei (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  CodigoProduto VARCHAR(20),
  Descricao VARCHAR(200),
  CFOP VARCHAR(4),
  CST_ICMS VARCHAR(4),
  NCM VARCHAR(10),
  Unidade VARCHAR(10),
  Quantidade DECIMAL(15,4) DEFAULT 0,
  ValorUnitario DECIMAL(15,4) DEFAULT 0,
  Subtotal DECIMAL(15,2) DEFAULT 0,
  ValorDesconto DECIMAL(15,2) DEFAULT 0,
  PercDesconto DECIMAL(15,2) DEFAULT 0,
  ValorFrete DECIMAL(15,2) DEFAULT 0,
  ValorDespesas DECIMAL(15,2) DEFAULT 0,
  Base_ICMS_Normal DECIMAL(15,2) DEFAULT 0,
  PICMS_Normal DECIMAL(15,2) DEFAULT 0,
  ICMS_Normal DECIMAL(15,2) DEFAULT 0,
  MVA DECIMAL(15,2) DEFAULT 0,
  PICMS_ST DECIMAL(15,2) DEFAULT 0,
  ICMS_ST DECIMAL(15,2) DEFAULT 0,
  CST_PIS VARCHAR(2),
  KEY (Id_Referencia), KEY (CodigoProduto)
) DEFAULT CHARSET=utf8mb4;
-- DF-e volumes (the code writes the name as dfeVol).
CREATE TABLE IF NOT EXISTS dfevol (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  Volumes VARCHAR(10),
  Especie VARCHAR(60),
  PesoLiquido VARCHAR(15),
  PesoBruto VARCHAR(15),
  KEY (Id_Referencia)
) DEFAULT CHARSET=utf8mb4;
-- DF-e instalments (Grava_DFe_Duplicatas), Id_Referencia "DFE-<dfec.Id>".
CREATE TABLE IF NOT EXISTS dfepdupli (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  Item INT,
  Numero VARCHAR(60),
  Vencimento VARCHAR(20),
  Valor DECIMAL(15,2) DEFAULT 0,
  KEY (Id_Referencia)
) DEFAULT CHARSET=utf8mb4;
-- Operation types' limits on the NF-e screen (Procura_TipoOPI): 'N' locks, 'E' locks code and quantity.
CREATE TABLE IF NOT EXISTS tipoopi (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE tipoopi
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(3),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS PermiteAlteracaoCliente CHAR(1) DEFAULT 'S',
  ADD COLUMN IF NOT EXISTS PermiteAlteracaoProdutos CHAR(1) DEFAULT 'S';
-- Columns of other areas' tables that the fiscal screens read.
-- Fiscal operations of the NF-e screen's buttons: 001 sale, 003 return from a customer, 015 return to a supplier.
INSERT INTO operacoes (Codigo, Descricao, MovEstoque, TipoNF, TipoES, TipoPreco, CodigoCFOP, CodigoCFOPST, CodigoICFOP, CodigoICFOPST, CodigoCFOPPP, CodigoCFOPSTPP)
  SELECT '001', 'Venda de Mercadorias', '1', '1', 'S', 'PVenda', '5102', '5405', '6102', '6404', '5101', '5401' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM operacoes WHERE Codigo = '001');
INSERT INTO operacoes (Codigo, Descricao, MovEstoque, TipoNF, TipoES, TipoPreco, CodigoCFOP, CodigoCFOPST, CodigoICFOP, CodigoICFOPST, CodigoCFOPPP, CodigoCFOPSTPP)
  SELECT '003', 'Devolução de Venda', '1', '4', 'E', 'PVenda', '1202', '1411', '2202', '2411', '1201', '1410' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM operacoes WHERE Codigo = '003');
INSERT INTO operacoes (Codigo, Descricao, MovEstoque, TipoNF, TipoES, TipoPreco, CodigoCFOP, CodigoCFOPST, CodigoICFOP, CodigoICFOPST, CodigoCFOPPP, CodigoCFOPSTPP)
  SELECT '015', 'Devolução a Fornecedor', '1', '4', 'S', 'UCusto', '5202', '5411', '6202', '6411', '5201', '5410' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM operacoes WHERE Codigo = '015');

-- ===== first-start rows =====
-- Company Id 1 (Empresa_Dados2 loads it; its UF + Municipio must match a nfe_municipios row).
INSERT IGNORE INTO empresas (Id, Codigo, Ativo, CPF, Nome, NomeFantasia, InscricaoEstadual, E_mail, Telefone, CEP,
                             Endereco, Numero, Bairro, Municipio, UF, CRT, SNPercentual, RegimeApuracao)
VALUES (1, '000001', '1', '11.222.333/0001-81', 'Empresa Modelo Ltda', 'Empresa Modelo', 'ISENTO', 'contato@empresa.example',
        '(85) 3333-0000', '60000-000', 'Rua Principal', '100', 'Centro', 'Fortaleza', 'CE', '1', '4', '');

-- A few municipalities: Codigo = 4 characters + cFuncoes.Cripto(IBGE code).
INSERT INTO nfe_municipios (Codigo, Nome, SiglaUF, NomeUF)
  SELECT * FROM (SELECT '2300Vn1Mdq7' a, 'Fortaleza' b, 'CE' c, 'Ceará' d UNION ALL SELECT '2200Vm2JZq8', 'Teresina', 'PI', 'Piauí'
    UNION ALL SELECT '3500Wp6IcqF', 'São Paulo', 'SP', 'São Paulo' UNION ALL SELECT '3300Wn1MevE', 'Rio de Janeiro', 'RJ', 'Rio de Janeiro'
    UNION ALL SELECT '4200Xm2Ofq9', 'São José', 'SC', 'Santa Catarina') t
  WHERE NOT EXISTS (SELECT 1 FROM nfe_municipios m WHERE m.SiglaUF = t.c AND m.Nome = t.b);

-- Settings read on the first screens (Config_VeltaTia2 adds the others with their defaults).
INSERT INTO configpn (N_Terminal, Codigo, Valor)
  SELECT * FROM (SELECT '*' a, 'CtasRec.porLoja' b, '0' c UNION ALL SELECT '*', 'CtasRP.porLoja', '0'
    UNION ALL SELECT '001', 'CaixaPDV.CxPadrao', '001') t
  WHERE NOT EXISTS (SELECT 1 FROM configpn k WHERE k.N_Terminal = t.a AND k.Codigo = t.b);

-- The operation types fOperacoesInt writes: a stored sale or reversal is not edited; a reserve sale's
-- products are only returned ('E' shows Estornar).
INSERT INTO tipoopi (Codigo, Descricao, PermiteAlteracaoCliente, PermiteAlteracaoProdutos)
  SELECT * FROM (SELECT 'PRE' a, 'Pré-Venda' b, 'S' c, 'S' d UNION ALL SELECT 'ORC', 'Orçamento', 'S', 'S'
    UNION ALL SELECT 'VDR', 'Venda Reserva', 'S', 'E' UNION ALL SELECT 'VND', 'Pedido', 'N', 'N'
    UNION ALL SELECT 'EST', 'Estorno', 'N', 'N') t
  WHERE NOT EXISTS (SELECT 1 FROM tipoopi o WHERE o.Codigo = t.a);

-- The administrator: code 001, password admin (Senha = cFuncoes.Cripto("admin")).
INSERT IGNORE INTO usu_grupos (Id, Grupo) VALUES (1, 'Administração'), (2, 'Vendas'), (3, 'Técnicos');
INSERT INTO usuarios (Codigo, Nome, Senha, Setor, Administrador, Grupo, Ativo, Vendedor, DataCadastro)
  SELECT '001', 'Administrador', '3Nn0M', 'Administração', '1', '1', '1', '1', NOW() FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM usuarios WHERE Codigo = '001');

-- ===== database user that cBancoDados.OpenBD uses by default =====
-- With no BDLogin in Veltatia.ini, OpenBD logs on as usuario_bd with its built-in password.
CREATE USER IF NOT EXISTS 'usuario_bd'@'localhost' IDENTIFIED BY '<db-password>';
CREATE USER IF NOT EXISTS 'usuario_bd'@'%' IDENTIFIED BY '<db-password>';
GRANT ALL PRIVILEGES ON veltatia.* TO 'usuario_bd'@'localhost';
GRANT ALL PRIVILEGES ON veltatia.* TO 'usuario_bd'@'%';
FLUSH PRIVILEGES;
