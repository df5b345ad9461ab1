-- Tables that the table adapters of DataSet1 read: each user belongs to one group and one faculty.
CREATE TABLE facultades (
    id_facultad text PRIMARY KEY,
    facultad    text NOT NULL
);

CREATE TABLE grupos (
    id_grupo numeric PRIMARY KEY,
    grupo    text NOT NULL
);

CREATE TABLE usuarios (
    id_usuario  integer PRIMARY KEY,
    usuario     text NOT NULL,
    id_grupo    numeric NOT NULL REFERENCES grupos,
    id_facultad text NOT NULL REFERENCES facultades
);
