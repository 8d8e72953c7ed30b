DELETE FROM Remates WHERE rem_Mano IN (901, 902);
INSERT OR REPLACE INTO Manos VALUES (901, 'N', 'Nadie', 'AK2', 'QJ3', 'T94', 'A876', 'QJ9', 'K76', 'AK2', 'QJ5', '8765', 'A42', 'J3', 'KT4', 'T43', 'T985', 'Q8765', '932');
INSERT OR REPLACE INTO Apelaciones VALUES (901, 'Salida 4P', '3SA cumplidas', 'Ninguno', 'Resultado en pie', 'Ninguna', 'Sin comentario', 'Sin decision');
INSERT INTO Remates VALUES (901, 1, 'Paso'), (901, 2, 'Paso'), (901, 3, '1SA'), (901, 4, 'Paso'), (901, 5, '3SA'), (901, 6, 'Paso'), (901, 7, 'Paso'), (901, 8, 'Paso');
INSERT OR REPLACE INTO Manos VALUES (902, 'E', 'Todos', 'NP1', 'NC2', 'ND3', 'NT4', 'EP5', 'EC6', 'ED7', 'ET8', 'SP9', 'SC10', 'SD11', 'ST12', 'WP13', 'WC14', 'WD15', 'WT16');
INSERT OR REPLACE INTO Apelaciones VALUES (902, 'Carteo902 5<6 & 7', 'Resultado902 5<6 & 7', 'Reclamo902 5<6 & 7', 'Fallo902 5<6 & 7', 'Apelacion902 5<6 & 7', 'Comentario902 5<6 & 7', 'Decision902 5<6 & 7');
INSERT INTO Remates VALUES (902, 1, '1C'), (902, 2, '1P'), (902, 3, '2C'), (902, 4, '2P'), (902, 5, '3C'), (902, 6, 'Paso'), (902, 7, '4C'), (902, 8, 'X');
