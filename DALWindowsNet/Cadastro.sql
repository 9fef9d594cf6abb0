-- The Cadastro database of DALWindowsNet on PostgreSQL, which stands in for SQL Server Express.
-- Run it as the superuser: su postgres -c psql < DALWindowsNet/Cadastro.sql
CREATE ROLE dalwindowsnet LOGIN PASSWORD 'dalwindowsnet';
CREATE DATABASE cadastro OWNER dalwindowsnet;
\connect cadastro
SET ROLE dalwindowsnet;
CREATE TABLE Clientes (
    Codigo serial PRIMARY KEY,
    Nome varchar(50),
    Endereco varchar(50),
    Renda numeric
);
