-- Schema of the operations module: databases `falcon` and `cbo_nss`, their tables and views, and the
-- fixed reference rows of `categoria_cnh`. Every sub-table has id, sigla, descricao, ativo, padrao.
DROP DATABASE IF EXISTS falcon;
DROP DATABASE IF EXISTS cbo_nss;
CREATE DATABASE falcon CHARACTER SET utf8mb4;
CREATE DATABASE cbo_nss CHARACTER SET utf8mb4;

CREATE TABLE cbo_nss.cbo (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(150),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0);

USE falcon;

CREATE TABLE setor (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0);
CREATE TABLE profissao (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0);
CREATE TABLE categoria_cnh (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(5), descricao VARCHAR(250),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0);
INSERT INTO categoria_cnh (sigla, descricao) VALUES
  ('A', 'Veículos de duas ou três rodas, com ou sem carro lateral.'),
  ('B', 'Veículos de quatro rodas com até 3.500 kg e até 8 lugares além do motorista.'),
  ('C', 'Veículos de carga acima de 3.500 kg.'),
  ('D', 'Veículos de passageiros com mais de 8 lugares além do motorista.'),
  ('E', 'Combinações de veículos com unidade acoplada acima de 6.000 kg.'),
  ('AB', 'Categorias A e B.'), ('AC', 'Categorias A e C.'), ('AD', 'Categorias A e D.'), ('AE', 'Categorias A e E.');

CREATE TABLE colaborador (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0, cpf VARCHAR(14), rg VARCHAR(20),
  telefone VARCHAR(20), celular VARCHAR(20), email VARCHAR(100), id_setor INT, id_profissao INT, id_cbo INT,
  cnh_possui TINYINT NOT NULL DEFAULT 0, cnh_aviso_vencimento TINYINT NOT NULL DEFAULT 0, nr_carteira VARCHAR(20),
  dt_validade DATE, dt_emissao DATE, dt_primeira DATE, categoria_cnh VARCHAR(5), imagem_colaborador LONGBLOB,
  id_user INT);
CREATE VIEW vw_colaborador AS
  SELECT c.*, s.sigla AS sg_setor, s.descricao AS ds_setor, p.sigla AS sg_profissao, p.descricao AS ds_profissao,
         b.sigla AS sg_cbo, b.descricao AS ds_cbo
  FROM colaborador c LEFT JOIN setor s ON s.id = c.id_setor LEFT JOIN profissao p ON p.id = c.id_profissao
       LEFT JOIN cbo_nss.cbo b ON b.id = c.id_cbo;

CREATE TABLE tipo_grupo_clas_com (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0, imagem_grupo LONGBLOB);
CREATE TABLE tipo_classificacao_comercial (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20),
  descricao VARCHAR(250), ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0,
  id_tipo_grupo_clas_com INT);

CREATE TABLE tipo_ponto_notavel (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0, `virtual` TINYINT NOT NULL DEFAULT 0);
CREATE TABLE ponto_notavel (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0, id_tipo_ponto_notavel INT,
  r_nox DOUBLE NOT NULL DEFAULT 0, r_noy DOUBLE NOT NULL DEFAULT 0);

CREATE TABLE un_consumidor (id INT AUTO_INCREMENT PRIMARY KEY, nome VARCHAR(100), dt_ligacao DATE,
  id_uf INT, sg_uf VARCHAR(5), ds_uf VARCHAR(50), id_cidade INT, ds_cidade VARCHAR(100),
  id_distrito INT, ds_distrito VARCHAR(100), id_bairro INT, ds_bairro VARCHAR(100),
  id_logradouro INT, ds_logradouro VARCHAR(150), complemento_logradouro VARCHAR(100),
  id_distribuidora INT, sg_distribuidora VARCHAR(20), ds_distribuidora VARCHAR(100),
  id_conjunto_eletrico INT, sg_conjunto_eletrico VARCHAR(20), ds_conjunto_eletrico VARCHAR(100),
  id_subestacao INT, sg_subestacao VARCHAR(20), ds_subestacao VARCHAR(100),
  id_alimentador INT, sg_alimentador VARCHAR(20), ds_alimentador VARCHAR(100),
  id_regiao INT, sg_regiao VARCHAR(20), ds_regiao VARCHAR(100),
  id_ponto_notavel INT, sg_ponto_notavel VARCHAR(20), ds_ponto_notavel VARCHAR(100));
CREATE VIEW vw_un_consumidor_sit_pos_vip AS SELECT * FROM un_consumidor;

CREATE TABLE tipo_prazo (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0);
CREATE TABLE tipo_servico (id INT AUTO_INCREMENT PRIMARY KEY, sigla VARCHAR(20), descricao VARCHAR(100),
  ativo TINYINT NOT NULL DEFAULT 1, padrao TINYINT NOT NULL DEFAULT 0, prazo_bt_urbano DOUBLE,
  prazo_bt_rural DOUBLE, prazo_mt_urbano DOUBLE, prazo_mt_rural DOUBLE, id_tipo_prazo INT);
CREATE VIEW vw_tipo_servico AS
  SELECT t.*, p.sigla AS sg_tipo_prazo, p.descricao AS ds_tipo_prazo
  FROM tipo_servico t LEFT JOIN tipo_prazo p ON p.id = t.id_tipo_prazo;

-- An order keeps the reference point as it was shown when it was saved.
CREATE TABLE operacao_os (id INT AUTO_INCREMENT PRIMARY KEY, id_sub INT, dt_abertura DATETIME,
  dt_limite DATETIME, id_tipo_servico INT, prazo_padrao VARCHAR(20),
  id_cep_uf VARCHAR(20), sg_cep_uf VARCHAR(5), ds_cep_uf VARCHAR(50), id_cep_cidade VARCHAR(20),
  ds_cep_cidade VARCHAR(100), id_cep_distrito VARCHAR(20), ds_cep_distrito VARCHAR(100),
  id_cep_bairro VARCHAR(20), ds_cep_bairro VARCHAR(100), id_cep_logradouro VARCHAR(20),
  ds_cep_logradouro VARCHAR(150), complemento_logradouro VARCHAR(100),
  id_distribuidora VARCHAR(20), sg_distribuidora VARCHAR(20), ds_distribuidora VARCHAR(100),
  id_conjunto_eletrico VARCHAR(20), sg_conjunto_eletrico VARCHAR(20), ds_conjunto_eletrico VARCHAR(100),
  id_subestacao VARCHAR(20), sg_subestacao VARCHAR(20), ds_subestacao VARCHAR(100),
  id_alimentador VARCHAR(20), sg_alimentador VARCHAR(20), ds_alimentador VARCHAR(100),
  id_regiao VARCHAR(20), sg_regiao VARCHAR(20), ds_regiao VARCHAR(100),
  id_ponto_notavel VARCHAR(20), sg_ponto_notavel VARCHAR(20), ds_ponto_notavel VARCHAR(100),
  f_nox VARCHAR(30), f_noy VARCHAR(30));
CREATE VIEW vw_operacao_os AS
  SELECT o.*, t.sigla AS sg_tipo_servico, t.descricao AS ds_tipo_servico, t.prazo_bt_urbano, t.prazo_bt_rural,
         t.prazo_mt_urbano, t.prazo_mt_rural, t.id_tipo_prazo, t.sg_tipo_prazo, t.ds_tipo_prazo
  FROM operacao_os o LEFT JOIN vw_tipo_servico t ON t.id = o.id_tipo_servico;
