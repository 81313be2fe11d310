-- Scheduled lives of the three teams, read by Arquivo.CarregarLista, CarregarLista2 and CarregarLista3.
-- Every column is NOT NULL: the loader turns each cell into list text.
CREATE TABLE IF NOT EXISTS lives_a (
    item INT NOT NULL PRIMARY KEY,
    streamer VARCHAR(100) NOT NULL,
    titulo VARCHAR(200) NOT NULL,
    data DATE NOT NULL,
    hora VARCHAR(5) NOT NULL,
    arquivo VARCHAR(500) NOT NULL,
    Tipo VARCHAR(50) NOT NULL
);
CREATE TABLE IF NOT EXISTS lives_b LIKE lives_a;
CREATE TABLE IF NOT EXISTS lives_c LIKE lives_a;
