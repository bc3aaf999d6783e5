-- SolviVo schema: the tables and columns the program reads and writes, and the rows a first start needs.
-- Loaded by .ci/run (and by hand, see README) into the database `veltatia`.
SET NAMES utf8mb4;
CREATE DATABASE IF NOT EXISTS veltatia CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE veltatia;

-- ===== start and administration (issues 2, 5) =====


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


-- ===== finance (issue 8) =====


-- ===== stock, products and purchases (issue 9) =====


-- ===== service orders and maintenance (issue 10) =====


-- ===== fiscal documents (issue 11) =====


-- ===== first-start rows =====


-- ===== database user that cBancoDados.OpenBD uses by default =====
