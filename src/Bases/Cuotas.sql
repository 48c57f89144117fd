CREATE TABLE cuotas1 (codclie TEXT, descli TEXT, fecha DATETIME, nrorem TEXT, nrorem_l TEXT, entrega DOUBLE, nrocuotas TEXT, impcuota DOUBLE, desart1 TEXT, desart2 TEXT, desart3 TEXT, desart4 TEXT, desart5 TEXT, desart6 TEXT, desart7 TEXT, desart8 TEXT, desart9 TEXT, desart10 TEXT, id INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE cuotas2 (codcli TEXT, descli TEXT, fecha DATETIME, nrorem TEXT, nrorem_l TEXT, nrocuo INTEGER, impcuo DOUBLE, fechcuo DATETIME, pagocuo DOUBLE, pagofech DATETIME, id INTEGER PRIMARY KEY AUTOINCREMENT, impint DOUBLE, imptot DOUBLE);
CREATE TABLE consultas (codigo TEXT);
INSERT INTO consultas VALUES ('');
