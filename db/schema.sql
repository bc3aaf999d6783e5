-- SolviVo schema: the tables and columns the program reads and writes, and the rows a first start needs.
-- Loaded by .ci/run (and by hand, see README) into the database `veltatia`.
SET NAMES utf8mb4;
CREATE DATABASE IF NOT EXISTS veltatia CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE veltatia;

-- ===== start and administration (issues 2, 5) =====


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


-- ===== sales and clients (issue 6) =====


-- ===== payments, till and cash (issue 7) =====


-- ===== finance (issue 8) =====


-- ===== stock, products and purchases (issue 9) =====


-- ===== service orders and maintenance (issue 10) =====


-- ===== fiscal documents (issue 11) =====


-- ===== first-start rows =====


-- ===== database user that cBancoDados.OpenBD uses by default =====
