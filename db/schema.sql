-- Banco da loja: tabelas na ordem de colunas que os formulários leem.
CREATE DATABASE IF NOT EXISTS projeto_p2 CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'projeto_p2'@'localhost' IDENTIFIED BY 'projeto_p2';
GRANT ALL PRIVILEGES ON projeto_p2.* TO 'projeto_p2'@'localhost';
USE projeto_p2;

CREATE TABLE tb_cargos (
    id_cargo INT AUTO_INCREMENT PRIMARY KEY,
    cargo VARCHAR(50) NOT NULL
);

CREATE TABLE tb_usuarios (
    id_usuario INT AUTO_INCREMENT PRIMARY KEY,
    nome VARCHAR(100) NOT NULL,
    login VARCHAR(50) NOT NULL,
    senha VARCHAR(50) NOT NULL,
    cargo INT NOT NULL,
    status VARCHAR(10) NOT NULL,
    cpf VARCHAR(14)
);

CREATE TABLE tb_clientes (
    id_cliente INT AUTO_INCREMENT PRIMARY KEY,
    cpf VARCHAR(14) NOT NULL,
    nome VARCHAR(100) NOT NULL,
    data_nasc DATE
);

CREATE TABLE tb_produtos (
    id_produto INT AUTO_INCREMENT PRIMARY KEY,
    nome VARCHAR(100) NOT NULL,
    tipo VARCHAR(50),
    marca VARCHAR(50),
    categoria VARCHAR(50),
    preco DECIMAL(10,2) NOT NULL
);

CREATE TABLE tb_estoque (
    produto INT NOT NULL,
    quantidade INT NOT NULL
);

CREATE TABLE tb_vendas (
    id_venda INT AUTO_INCREMENT PRIMARY KEY,
    valor DECIMAL(10,2) NOT NULL,
    data_venda DATE NOT NULL
);

CREATE TABLE tb_venda_vendedor (
    venda INT NOT NULL,
    vendedor INT NOT NULL
);

CREATE TABLE tb_venda_cliente (
    venda INT NOT NULL,
    cliente INT NOT NULL
);

CREATE TABLE tb_descricao_venda (
    venda INT NOT NULL,
    produto INT NOT NULL,
    quantidade INT NOT NULL
);

INSERT INTO tb_cargos (id_cargo, cargo) VALUES (1, 'Gerente'), (2, 'Vendedor');
INSERT INTO tb_usuarios (nome, login, senha, cargo, status, cpf)
    VALUES ('Administrador da Loja', 'admin', 'admin', 1, 'ativo', '000.000.000-00');
