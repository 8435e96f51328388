-- The data database: one table for each title (hd: district, td: province, ha: both).
-- Columns: dv (unit code), d1..dN (numbers), id (a key that the database gives). As in an Access
-- Number field, a text that is no number, such as '', is refused.
create table hd01 (dv text, d1 integer check (typeof(d1) <> 'text'), d2 integer check (typeof(d2) <> 'text'), d3 integer check (typeof(d3) <> 'text'), d4 integer check (typeof(d4) <> 'text'), d5 integer check (typeof(d5) <> 'text'), id integer primary key autoincrement);
insert into hd01 (dv, d1, d2, d3, d4, d5) values ('H01', 12, 5, 0, 7, 3);
insert into hd01 (dv, d1, d2, d3, d4, d5) values ('H02', 8, 4, 1, 0, 9);
insert into hd01 (dv, d1, d2, d3, d4, d5) values ('H03', 20, 11, 2, 6, 4);
create table td01 (dv text, d1 integer check (typeof(d1) <> 'text'), d2 integer check (typeof(d2) <> 'text'), d3 integer check (typeof(d3) <> 'text'), id integer primary key autoincrement);
insert into td01 (dv, d1, d2, d3) values ('T01', 150, 40, 12);
insert into td01 (dv, d1, d2, d3) values ('T02', 98, 31, 7);
create table ha01 (dv text, d1 integer check (typeof(d1) <> 'text'), d2 integer check (typeof(d2) <> 'text'), d3 integer check (typeof(d3) <> 'text'), d4 integer check (typeof(d4) <> 'text'), id integer primary key autoincrement);
insert into ha01 (dv, d1, d2, d3, d4) values ('T01', 150, 40, 12, 3);
insert into ha01 (dv, d1, d2, d3, d4) values ('H01', 12, 5, 0, 7);
