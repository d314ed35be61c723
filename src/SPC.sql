/* Schema of SPC.FDB, the program's local database. configure is read by column position, so
   the column order below is the one FormSPC and FormConfig expect. */
CREATE TABLE configure (
    CODIGO_LORMETO VARCHAR(20),
    CODIGO_ASSOCIADO VARCHAR(20),
    CODIGO_FILIAL VARCHAR(20),
    USUARIO VARCHAR(50),
    SENHA VARCHAR(50),
    OCORRENCIA INTEGER,
    OPERACAO INTEGER,
    TIPO_DOCUMENTO INTEGER,
    CONS_CREDITO_NACIONAL INTEGER,
    CONS_CHEQUE_NACIONAL INTEGER,
    CONS_BANRISUL INTEGER,
    URL_WEBSERVICE VARCHAR(255),
    NCONSULTAS INTEGER
);

CREATE TABLE serial (
    chave VARCHAR(100)
);

INSERT INTO configure VALUES ('', '', '', '', '', 1, 1, 1, 2, 2, 2, '', 0);
COMMIT;
