-- The data database: one table for each title (hd: district, td: province, ha: both).
-- Columns: dv (unit code), d1..dN (numbers), id (a key that the database gives).
create table hd01 (dv text, d1 integer, d2 integer, d3 integer, d4 integer, d5 integer, id integer primary key autoincrement);
insert into hd01 (dv, d1, d2, d3, d4, d5) values ('H01', 12, 5, 0, 7, 3);
insert into hd01 (dv, d1, d2, d3, d4, d5) values ('H02', 8, 4, 1, 0, 9);
insert into hd01 (dv, d1, d2, d3, d4, d5) values ('H03', 20, 11, 2, 6, 4);
create table td01 (dv text, d1 integer, d2 integer, d3 integer, id integer primary key autoincrement);
insert into td01 (dv, d1, d2, d3) values ('T01', 150, 40, 12);
insert into td01 (dv, d1, d2, d3) values ('T02', 98, 31, 7);
create table ha01 (dv text, d1 integer, d2 integer, d3 integer, d4 integer, id integer primary key autoincrement);
insert into ha01 (dv, d1, d2, d3, d4) values ('T01', 150, 40, 12, 3);
insert into ha01 (dv, d1, d2, d3, d4) values ('H01', 12, 5, 0, 7);
