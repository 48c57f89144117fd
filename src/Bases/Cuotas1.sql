CREATE TABLE cuotas1 (ID INTEGER PRIMARY KEY AUTOINCREMENT, codclie TEXT, descli TEXT, fecha DATETIME, nrorem TEXT, nrorem_l TEXT, entrega DOUBLE, nrocuota INTEGER, nrocuotas TEXT, impcuota DOUBLE, pagocuo DOUBLE, impinteres DOUBLE, imptotal DOUBLE, pagofech DATETIME, art1 TEXT, art2 TEXT, art3 TEXT, id_l TEXT);
INSERT INTO cuotas1 (ID) VALUES (0);
CREATE TABLE consultas (nro1 TEXT);
INSERT INTO consultas VALUES ('');
