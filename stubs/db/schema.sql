-- Stand-in for the maker's Oracle tables: one table per master and the message table.
SET client_min_messages = warning;
DROP TABLE IF EXISTS tenpo, dbnri, bunri, bumon, class, siire, maker, tanto, kmf, syohn, regmf,
    hinban, sname, msg;
CREATE TABLE tenpo  (kaisya integer, cd integer, nm varchar(40), PRIMARY KEY (kaisya, cd));
CREATE TABLE dbnri  (kaisya integer, cd integer, nm varchar(40), PRIMARY KEY (kaisya, cd));
CREATE TABLE bunri  (kaisya integer, cd integer, nm varchar(40), dbnri integer, PRIMARY KEY (kaisya, cd));
CREATE TABLE bumon  (kaisya integer, cd integer, nm varchar(40), bunri integer, PRIMARY KEY (kaisya, cd));
CREATE TABLE class  (kaisya integer, cd integer, nm varchar(40), PRIMARY KEY (kaisya, cd));
-- tyoai = 1: a supplier that is also a 帳合先
CREATE TABLE siire  (kaisya integer, cd integer, nm varchar(40), tyoai integer NOT NULL DEFAULT 0, PRIMARY KEY (kaisya, cd));
CREATE TABLE maker  (kaisya integer, cd integer, nm varchar(40), PRIMARY KEY (kaisya, cd));
-- password = 0: no password asked
CREATE TABLE tanto  (kaisya integer, cd bigint, nm varchar(40), password integer NOT NULL DEFAULT 0, PRIMARY KEY (kaisya, cd));
CREATE TABLE kmf    (kaisya integer, cd bigint, nm varchar(40), PRIMARY KEY (kaisya, cd));
-- tenpo = 0: the head office product master
CREATE TABLE syohn  (kaisya integer, tenpo integer, cd bigint, nm varchar(40), bunri integer, bumon integer, PRIMARY KEY (kaisya, tenpo, cd));
CREATE TABLE regmf  (kaisya integer, tenpo integer, cd integer, nm varchar(40), PRIMARY KEY (kaisya, tenpo, cd));
CREATE TABLE hinban (kaisya integer, maker integer, cd varchar(15), nm varchar(40), PRIMARY KEY (kaisya, maker, cd));
-- main: name group (colour 8, size 6, season 3, tender 7)
CREATE TABLE sname  (kaisya integer, main integer, cd integer, nm varchar(40), PRIMARY KEY (kaisya, main, cd));
CREATE TABLE msg    (kbn integer, no integer, msg varchar(200), PRIMARY KEY (kbn, no));
