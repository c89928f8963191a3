-- The program's database, worklog.mdb, as SQLite tables. 紧急 is Jet's Yes/No: a Null stored reads False.
CREATE TABLE worklog (工作内容 text, 编号 int NOT NULL, 时间 varchar(50) NOT NULL PRIMARY KEY, 完成状态 varchar(50), 备注 text, 紧急 bit NOT NULL ON CONFLICT REPLACE DEFAULT 0, 备注2 varchar(50), 备注3 varchar(50));
CREATE TABLE Ri (NeiRong text, xuhao integer NOT NULL PRIMARY KEY);
CREATE TABLE xingqi (XingQi varchar(50), NeiRong text, xuhao integer NOT NULL PRIMARY KEY);
CREATE TABLE yue (Ri varchar(50), NeiRong text, xuhao integer NOT NULL PRIMARY KEY);
