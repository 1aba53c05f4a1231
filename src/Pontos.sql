CREATE TABLE Pontos (
    Ponto TEXT NOT NULL PRIMARY KEY,
    NomeChines TEXT,
    Função TEXT,
    Localização TEXT,
    FiguraPonto BLOB
);
