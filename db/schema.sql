-- SolviVo schema: the tables and columns the program reads and writes, and the rows a first start needs.
-- Loaded by .ci/run (and by hand, see README) into the database `veltatia`.
SET NAMES utf8mb4;
CREATE DATABASE IF NOT EXISTS veltatia CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE veltatia;

-- ===== start and administration (issues 2, 5) =====


-- ===== shared helpers and look-ups (issue 3) =====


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


-- ===== service orders and maintenance (issue 10) =====


-- ===== fiscal documents (issue 11) =====


-- ===== first-start rows =====


-- ===== database user that cBancoDados.OpenBD uses by default =====
