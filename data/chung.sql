-- The common database: the unit list, code in column dv and its name beside it.
create table dv (dv text primary key, tendv text);
insert into dv values ('H01', 'Huyện Đông');
insert into dv values ('H02', 'Huyện Tây');
insert into dv values ('H03', 'Huyện Nam');
insert into dv values ('H04', 'Huyện Bắc');
insert into dv values ('T01', 'Tỉnh Một');
insert into dv values ('T02', 'Tỉnh Hai');
