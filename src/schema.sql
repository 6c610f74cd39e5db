-- The databases that RenreLia reads: cynonix_twitch (Arquivo, setting conexao_agenda) and
-- example_twitch (Connection.OpenDB, setting conexao_db). The columns of lives_a are read by position.
CREATE DATABASE IF NOT EXISTS cynonix_twitch;
CREATE TABLE IF NOT EXISTS cynonix_twitch.lives_a (
    item INT NOT NULL PRIMARY KEY,
    Descricao VARCHAR(60) NOT NULL,
    Datahorario DATETIME NOT NULL,
    Tipo VARCHAR(60) NOT NULL,
    Complemento VARCHAR(255) NOT NULL,
    Status VARCHAR(60) NOT NULL,
    Atualizar INT NOT NULL
);
CREATE DATABASE IF NOT EXISTS example_twitch;
