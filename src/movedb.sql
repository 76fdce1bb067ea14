-- Schema of the program's database (movedb), with the first login: Admin / admin (Administrador).
CREATE DATABASE IF NOT EXISTS movedb CHARACTER SET utf8mb4;
USE movedb;

-- Senha: "salt:hash" as FHashSenha makes it (49 characters), or a password kept in plain text.
CREATE TABLE IF NOT EXISTS cd_loguin (
  Codigo INT AUTO_INCREMENT PRIMARY KEY,
  Usuario VARCHAR(50) NOT NULL,
  Senha VARCHAR(50) NOT NULL,
  Perfil VARCHAR(30) NOT NULL,
  Nome VARCHAR(50) NOT NULL DEFAULT '',
  Sobrenome VARCHAR(50) NOT NULL DEFAULT ''
);

INSERT INTO cd_loguin (Usuario, Senha, Perfil, Nome, Sobrenome)
SELECT 'Admin', 'admin', 'Administrador', 'Administrador', 'do sistema' FROM DUAL
WHERE NOT EXISTS (SELECT 1 FROM cd_loguin WHERE Usuario = 'Admin');

CREATE TABLE IF NOT EXISTS cd_motorista (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nome_motorista TEXT NOT NULL,
  cpf VARCHAR(20) NOT NULL,
  telefone VARCHAR(20) NOT NULL,
  cnh VARCHAR(20) NOT NULL,
  foto BLOB NULL,
  restricao VARCHAR(30) NOT NULL DEFAULT '',
  advertencias INT NOT NULL DEFAULT 0,
  obs TEXT NULL,
  antt VARCHAR(30) NOT NULL DEFAULT '',
  validade_cnh VARCHAR(10) NOT NULL DEFAULT '',
  validade_antt VARCHAR(10) NOT NULL DEFAULT ''
);

-- situacao: Aberto after the first weighing, Fechado after the second.
-- status: Aguardando until the factory unloads the load (Descarga), then Descarregado.
CREATE TABLE IF NOT EXISTS cd_inf_peso (
  Codigo INT AUTO_INCREMENT PRIMARY KEY,
  data_entrada DATE NOT NULL,
  data_saida DATE NULL,
  placa VARCHAR(10) NOT NULL,
  placa_cavalo VARCHAR(10) NOT NULL,
  motorista VARCHAR(100) NOT NULL,
  produto VARCHAR(100) NOT NULL,
  fornecedor_cliente VARCHAR(100) NOT NULL,
  corretora VARCHAR(100) NOT NULL,
  lote VARCHAR(20) NOT NULL,
  transportador VARCHAR(100) NOT NULL,
  n_nota VARCHAR(30) NOT NULL,
  peso_nota DOUBLE NOT NULL DEFAULT 0,
  destino VARCHAR(30) NOT NULL,
  cond_veiculo VARCHAR(20) NOT NULL,
  balanca VARCHAR(20) NULL,
  peso_bruto DOUBLE NOT NULL DEFAULT 0,
  tara DOUBLE NOT NULL DEFAULT 0,
  peso_liquido DOUBLE NOT NULL DEFAULT 0,
  peso_liquido_corrigido DOUBLE NOT NULL DEFAULT 0,
  diferenca DOUBLE NOT NULL DEFAULT 0,
  obs TEXT NULL,
  usuario VARCHAR(50) NULL,
  situacao VARCHAR(20) NOT NULL DEFAULT 'Aberto',
  status VARCHAR(20) NOT NULL DEFAULT 'Aguardando'
);
