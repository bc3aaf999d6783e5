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

-- Cash registers and payment forms (CodigoLoja '*' = every company).
CREATE TABLE IF NOT EXISTS caixas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE caixas
  ADD COLUMN IF NOT EXISTS CodigoLoja VARCHAR(6),
  ADD COLUMN IF NOT EXISTS CodigoCaixa VARCHAR(3),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60),
  ADD COLUMN IF NOT EXISTS Valor DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS UltimaAtualizacao DATETIME NULL;

CREATE TABLE IF NOT EXISTS pagamentos_formas (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE pagamentos_formas
  ADD COLUMN IF NOT EXISTS CodigoPagamento VARCHAR(10),
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(60);

-- The landing page (fBodyFinanceiro, and the hidden fConsultaOperacoes it fills from) reads these.
CREATE TABLE IF NOT EXISTS clientes (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE clientes
  ADD COLUMN IF NOT EXISTS Codigo VARCHAR(6),
  ADD COLUMN IF NOT EXISTS Nome VARCHAR(100),
  ADD COLUMN IF NOT EXISTS NomeFantasia VARCHAR(100),
  ADD COLUMN IF NOT EXISTS CPF VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Telefone VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Endereco VARCHAR(100),
  ADD COLUMN IF NOT EXISTS Ativo CHAR(1) DEFAULT '1';

CREATE TABLE IF NOT EXISTS contas_rp (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE contas_rp
  ADD COLUMN IF NOT EXISTS Empresa VARCHAR(6) NULL,
  ADD COLUMN IF NOT EXISTS CodigoParticipante VARCHAR(6),
  ADD COLUMN IF NOT EXISTS TipoRP CHAR(1),
  ADD COLUMN IF NOT EXISTS Vencimento DATETIME,
  ADD COLUMN IF NOT EXISTS Situacao CHAR(2) DEFAULT '00',
  ADD COLUMN IF NOT EXISTS ValorParcela DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorRecebido DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS CPlanoContas VARCHAR(20),
  ADD COLUMN IF NOT EXISTS DataPagamento DATETIME NULL;

CREATE TABLE IF NOT EXISTS opinternac (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE opinternac
  ADD COLUMN IF NOT EXISTS CodigoTipoOp VARCHAR(3),
  ADD COLUMN IF NOT EXISTS DataOperacao DATETIME,
  ADD COLUMN IF NOT EXISTS CodigoVendedor VARCHAR(3),
  ADD COLUMN IF NOT EXISTS CodigoCliente VARCHAR(6),
  ADD COLUMN IF NOT EXISTS NomeCliente VARCHAR(100),
  ADD COLUMN IF NOT EXISTS TotalBruto DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Desconto_Perc DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Desconto_RS DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ValorTele DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS TotalLiquido DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Situacao CHAR(1) DEFAULT '1',
  ADD COLUMN IF NOT EXISTS Observacao TEXT;

CREATE TABLE IF NOT EXISTS opinternai (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE opinternai
  ADD COLUMN IF NOT EXISTS Id_Referencia VARCHAR(40),
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS CodigoVendedor VARCHAR(3),
  ADD COLUMN IF NOT EXISTS CodigoTecnico VARCHAR(3),
  ADD COLUMN IF NOT EXISTS Subtotal DECIMAL(15,2) DEFAULT 0,
  ADD COLUMN IF NOT EXISTS ItemAdicional INT DEFAULT 0;

CREATE TABLE IF NOT EXISTS produtos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos
  ADD COLUMN IF NOT EXISTS CodigoProduto VARCHAR(20),
  ADD COLUMN IF NOT EXISTS Grupo VARCHAR(20),
  ADD COLUMN IF NOT EXISTS TipoItem VARCHAR(2) DEFAULT '00',
  ADD COLUMN IF NOT EXISTS Ativo INT DEFAULT 1;


-- admin (issue 5)
CREATE TABLE IF NOT EXISTS vendametageral (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Data DATE,
  Valor DECIMAL(12,2) DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS vendametavendedor (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia INT,
  Data DATE,
  Participacao DECIMAL(6,2) DEFAULT 0,
  MetaDiaria DECIMAL(12,2) DEFAULT 0,
  IdVendedor VARCHAR(3),
  KEY (Data)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS feriados (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Data DATE,
  Descricao VARCHAR(100) DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS tarefa_cartao (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(40) DEFAULT '',
  DataInclusao DATETIME,
  Fase VARCHAR(20) DEFAULT 'Aberta',
  LembrarEm DATETIME,
  PrevisaoTermino DATETIME,
  Titulo VARCHAR(100) DEFAULT '',
  Descricao TEXT
) DEFAULT CHARSET=utf8mb4;


-- ===== shared helpers and look-ups (issue 3) =====
-- Code/description tables edited by fCadastroSimples and searched through pGeral.
CREATE TABLE IF NOT EXISTS profissoes (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Descricao VARCHAR(100) NOT NULL DEFAULT '',
  KEY ix_profissoes_codigo (Codigo)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS clientes_esportes (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Descricao VARCHAR(100) NOT NULL DEFAULT '',
  KEY ix_clientes_esportes_codigo (Codigo)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS fabricantes (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Descricao VARCHAR(100) NOT NULL DEFAULT '',
  KEY ix_fabricantes_codigo (Codigo)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS centrocusto (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(20) NOT NULL DEFAULT '',
  Descricao VARCHAR(100) NOT NULL DEFAULT '',
  KEY ix_centrocusto_codigo (Codigo)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;



-- ===== sales and clients (issue 6) =====


-- ===== payments, till and cash (issue 7) =====
CREATE TABLE IF NOT EXISTS pagamentos (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(60),
  CodigoLoja VARCHAR(6),
  Caixa VARCHAR(6),
  SequenciaCaixa INT,
  TipoES CHAR(1),
  OrigemPagamento VARCHAR(40),
  CentroCusto VARCHAR(20),
  DataMovimento DATETIME,
  CodigoPagamento VARCHAR(10),
  TipoCD CHAR(1),
  DescricaoPagamento VARCHAR(80),
  Complemento VARCHAR(255),
  DocumentoOrigem VARCHAR(40),
  TEFAutorizador VARCHAR(40),
  TEFBandeira VARCHAR(40),
  TEFCartao VARCHAR(40),
  TEFFinanciamento VARCHAR(40),
  TEFNSU VARCHAR(40),
  CodigoCliente VARCHAR(6),
  Valor DECIMAL(15,2),
  KEY (Caixa, SequenciaCaixa), KEY (Id_Referencia)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS pagamentos_formas (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoPagamento VARCHAR(10),
  Descricao VARCHAR(60)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS caixas (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoLoja VARCHAR(6),
  CodigoCaixa VARCHAR(6),
  Descricao VARCHAR(60),
  Valor DECIMAL(15,2) DEFAULT 0,
  UltimaAtualizacao DATETIME,
  CaixaVinculado VARCHAR(6)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS caixa_demonstrativo (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  ID_Referencia VARCHAR(60),
  Data DATETIME,
  CodigoLoja VARCHAR(6),
  CodigoCaixa VARCHAR(30),
  SequenciaCaixa INT,
  CodigoParticipante VARCHAR(12),
  NomeParticipante VARCHAR(100),
  NumeroDocumento VARCHAR(40),
  CodigoHistorico VARCHAR(12),
  CentroCusto VARCHAR(12),
  Complemento VARCHAR(255),
  TipoES CHAR(1),
  Valor DECIMAL(15,2),
  Saldo DECIMAL(15,2),
  KEY (CodigoCaixa), KEY (ID_Referencia)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS caixa_planocontas (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(12),
  Descricao VARCHAR(60),
  TipoContaFC CHAR(1),
  TipoES CHAR(1),
  Fixa CHAR(1)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS centrocusto (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(12),
  Descricao VARCHAR(60)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS cartoes (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoBandeira VARCHAR(10),
  Descricao VARCHAR(60),
  Ativo CHAR(1) DEFAULT '1'
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS tipocobranca (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(3),
  Descricao VARCHAR(60),
  Ativo CHAR(1) DEFAULT '1',
  TipoRP VARCHAR(2)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS contas_rp (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  BigKey VARCHAR(60),
  Id_Referencia VARCHAR(60),
  Empresa VARCHAR(6),
  CodigoParticipante VARCHAR(12),
  CPFCNPJ VARCHAR(20),
  TipoOC CHAR(1),
  ContaOrigem VARCHAR(40),
  TipoRP CHAR(1),
  DataFaturamento DATETIME,
  NumeroDocumento VARCHAR(40),
  TipoCobranca VARCHAR(3),
  BoletoMaos VARCHAR(1),
  Parcela INT,
  TotalParcelas INT,
  Vencimento DATE,
  Situacao CHAR(2) DEFAULT '00',
  ValorParcela DECIMAL(15,2),
  Desconto DECIMAL(15,2),
  Acrescimo DECIMAL(15,2),
  Responsavel VARCHAR(12),
  CPlanoContas VARCHAR(12),
  CCentroCusto VARCHAR(12),
  Observacao TEXT,
  NumeroFaturaBco VARCHAR(40),
  DataPagamento DATETIME NULL,
  Caixa VARCHAR(6),
  CodigoMensal VARCHAR(20),
  KEY (Id_Referencia), KEY (CodigoParticipante)
) DEFAULT CHARSET=utf8mb4;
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


-- ===== stock, products and purchases (issue 9) =====
-- Tables other areas also use are created with Id only and get their columns through
-- ADD COLUMN IF NOT EXISTS, so the columns stock needs are there whichever section made the table.
CREATE TABLE IF NOT EXISTS produtos (Id INT AUTO_INCREMENT PRIMARY KEY) DEFAULT CHARSET=utf8mb4;
ALTER TABLE produtos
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
  ADD COLUMN IF NOT EXISTS Recorrencia INT DEFAULT 0,
  ADD COLUMN IF NOT EXISTS Id_Chave VARCHAR(40);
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
  ADD COLUMN IF NOT EXISTS cstICMS VARCHAR(4);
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
  ADD COLUMN IF NOT EXISTS Descricao VARCHAR(200);
CREATE TABLE IF NOT EXISTS produtos_inventario (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoLoja VARCHAR(20),
  DataInventario DATE,
  Fechado VARCHAR(1),
  CodigoProduto VARCHAR(20),
  Unidade VARCHAR(10),
  EstoqueContado DECIMAL(15,3),
  Custo_NF DECIMAL(15,3)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS subprodutos (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoProduto VARCHAR(20),
  CodigoComponente VARCHAR(20),
  Quantidade DECIMAL(15,3)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS produtos_precos (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoLoja VARCHAR(20),
  BigKey VARCHAR(60),
  OrigemAlteracao VARCHAR(200),
  CodigoProduto VARCHAR(20),
  DataAlteracao DATETIME,
  PrecoAnterior DECIMAL(15,3),
  PrecoVenda DECIMAL(15,3)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS produtos_fornecedores (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CNPJ_Fornecedor VARCHAR(20),
  CodigoFornecedor VARCHAR(20),
  CodigoProdutoFornecedor VARCHAR(60),
  CodigoProduto VARCHAR(20)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS pedfornfaltas (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  DataInclusao DATETIME,
  cabin_usu VARCHAR(40),
  CodigoProduto VARCHAR(20),
  Descricao VARCHAR(200),
  Quantidade DECIMAL(15,3),
  Observacao VARCHAR(200)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS fabricantes (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(20),
  Descricao VARCHAR(200)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS grupo_fiscal (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(20),
  Descricao VARCHAR(200)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS tributacaopiscofins (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Codigo VARCHAR(20),
  Descricao VARCHAR(200)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS fiscalc (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  CodigoLoja VARCHAR(20),
  Emitente VARCHAR(1),
  TipoES VARCHAR(1),
  TipoOperacao VARCHAR(20),
  CodigoOperacao VARCHAR(20),
  ParticipaDRE VARCHAR(1),
  SituacaoNF VARCHAR(2),
  CodigoParticipante VARCHAR(20),
  NomeParticipante VARCHAR(200),
  DataEmissao DATETIME,
  DataEntrada DATETIME,
  NumeroNFe VARCHAR(20),
  ChaveNFe VARCHAR(60),
  BaseCalculoICMS DECIMAL(15,3) DEFAULT 0,
  ValorICMS DECIMAL(15,3) DEFAULT 0,
  BaseCalculoST DECIMAL(15,3) DEFAULT 0,
  ValorST DECIMAL(15,3) DEFAULT 0,
  ValorProdutos DECIMAL(15,3) DEFAULT 0,
  FreteCC VARCHAR(1),
  ValorFrete DECIMAL(15,3) DEFAULT 0,
  ValorSeguro DECIMAL(15,3) DEFAULT 0,
  DespesaCC VARCHAR(1),
  ValorDespesas DECIMAL(15,3) DEFAULT 0,
  ValorDespesasCC DECIMAL(15,3) DEFAULT 0,
  ValorIPI DECIMAL(15,3) DEFAULT 0,
  ValorDesconto DECIMAL(15,3) DEFAULT 0,
  TotalNotaFiscal DECIMAL(15,3) DEFAULT 0,
  ValorPIS DECIMAL(15,3) DEFAULT 0,
  ValorCofins DECIMAL(15,3) DEFAULT 0
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS fiscali (
  Id INT AUTO_INCREMENT PRIMARY KEY,
  Id_Referencia VARCHAR(40),
  Item INT,
  TipoES VARCHAR(1),
  MovimentaEstoque VARCHAR(1),
  CodigoProduto VARCHAR(20),
  CodigoBarras VARCHAR(100),
  Descricao VARCHAR(200),
  NCM_Fornecedor VARCHAR(20),
  GrupoFiscal VARCHAR(20),
  CFOP VARCHAR(10),
  Quantidade DECIMAL(15,3),
  Unidade VARCHAR(10),
  QuantidadeEmbalagem DECIMAL(15,3) DEFAULT 1,
  ValorUnitario DECIMAL(15,3) NULL,
  DespesasCC DECIMAL(15,3) NULL,
  CustoNotaFiscal DECIMAL(15,3) NULL,
  Subtotal DECIMAL(15,3) NULL,
  PGravar DECIMAL(15,3) NULL,
  Sugestao DECIMAL(15,3) NULL,
  CST_ICMS VARCHAR(4),
  Base_ICMS_Normal DECIMAL(15,3) NULL,
  PICMS_Normal DECIMAL(15,3) NULL,
  ICMS_Normal DECIMAL(15,3) NULL,
  Base_ICMS_ST DECIMAL(15,3) NULL,
  PICMS_ST DECIMAL(15,3) NULL,
  ICMS_ST DECIMAL(15,3) NULL,
  CST_PIS VARCHAR(4),
  ValorPIS DECIMAL(15,3) NULL,
  ValorCofins DECIMAL(15,3) NULL,
  PIPI DECIMAL(15,3) NULL,
  ValorIPI DECIMAL(15,3) NULL,
  ValorFrete DECIMAL(15,3) NULL
) DEFAULT CHARSET=utf8mb4;
INSERT INTO tributacaoicms (DescricaoICMS, Ordem, cstICMS) SELECT 'Tributado integralmente', 1, '00' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM tributacaoicms);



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
ALTER TABLE produtos
  ADD COLUMN IF NOT EXISTS CustoInicial DECIMAL(15,3) NULL,
  ADD COLUMN IF NOT EXISTS Grupo_Z VARCHAR(10) NULL;
ALTER TABLE clientes
  ADD COLUMN IF NOT EXISTS KeyDate DATETIME NULL;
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


-- ===== first-start rows =====
-- Company Id 1 (Empresa_Dados2 loads it; its UF + Municipio must match a nfe_municipios row).
INSERT IGNORE INTO empresas (Id, Codigo, Ativo, CPF, Nome, NomeFantasia, InscricaoEstadual, E_mail, Telefone, CEP,
                             Endereco, Numero, Bairro, Municipio, UF, CRT, SNPercentual, RegimeApuracao)
VALUES (1, '000001', '1', '11.222.333/0001-81', 'Empresa Modelo Ltda', 'Empresa Modelo', 'ISENTO', 'contato@empresa.example',
        '(85) 3333-0000', '60000-000', 'Rua Principal', '100', 'Centro', 'Fortaleza', 'CE', '1', '4', '');

-- A few municipalities: Codigo = 4 characters + cFuncoes.Cripto(IBGE code).
INSERT IGNORE INTO nfe_municipios (Id, Codigo, Nome, SiglaUF, NomeUF) VALUES
  (1, '@@MUN_2304400@@', 'Fortaleza', 'CE', 'Ceará'),
  (2, '@@MUN_2211001@@', 'Teresina', 'PI', 'Piauí'),
  (3, '@@MUN_3550308@@', 'São Paulo', 'SP', 'São Paulo'),
  (4, '@@MUN_3304557@@', 'Rio de Janeiro', 'RJ', 'Rio de Janeiro'),
  (5, '@@MUN_4216602@@', 'São José', 'SC', 'Santa Catarina');

-- Settings read on the first screens (Config_VeltaTia2 adds the others with their defaults).
INSERT IGNORE INTO configpn (Id, N_Terminal, Codigo, Valor) VALUES
  (1, '*', 'CtasRec.porLoja', '0'),
  (2, '*', 'CtasRP.porLoja', '0'),
  (3, '001', 'CaixaPDV.CxPadrao', '001');

-- The administrator: code 001, password admin (Senha = cFuncoes.Cripto("admin")).
INSERT IGNORE INTO usu_grupos (Id, Grupo) VALUES (1, 'Administração'), (2, 'Vendas'), (3, 'Técnicos');
INSERT IGNORE INTO usuarios (Id, Codigo, Nome, Senha, Setor, Administrador, Grupo, Ativo, Vendedor, DataCadastro)
VALUES (1, '001', 'Administrador', '@@SENHA_ADMIN@@', 'Administração', '1', '1', '1', '1', NOW());

INSERT IGNORE INTO caixas (Id, CodigoLoja, CodigoCaixa, Descricao, Valor) VALUES
  (1, '*', '001', 'Caixa 001', 0);

INSERT IGNORE INTO pagamentos_formas (Id, CodigoPagamento, Descricao) VALUES
  (1, 'Din', 'Dinheiro'),
  (2, 'Crt', 'Cartão'),
  (3, 'TEF', 'Cartão TEF'),
  (4, 'PIX', 'PIX'),
  (5, 'Dep', 'Depósito bancário'),
  (6, 'Prz', 'A prazo'),
  (7, 'Vale', 'Vale');

-- ===== database user that cBancoDados.OpenBD uses by default =====
-- With no BDLogin in Veltatia.ini, OpenBD logs on as usuario_bd with its built-in password.
CREATE USER IF NOT EXISTS 'usuario_bd'@'localhost' IDENTIFIED BY '<db-password>';
CREATE USER IF NOT EXISTS 'usuario_bd'@'%' IDENTIFIED BY '<db-password>';
GRANT ALL PRIVILEGES ON veltatia.* TO 'usuario_bd'@'localhost';
GRANT ALL PRIVILEGES ON veltatia.* TO 'usuario_bd'@'%';
FLUSH PRIVILEGES;
