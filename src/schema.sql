-- JanLabels database (PostgreSQL): the masters the label screen reads.
-- psql -d mate -f schema.sql

CREATE TABLE m_tenpo (            -- stores
    kaisya integer NOT NULL,
    cd integer NOT NULL,
    nm varchar(40) NOT NULL DEFAULT '',
    PRIMARY KEY (kaisya, cd)
);

CREATE TABLE m_sonota (           -- misc names by kind (71: label print types)
    kind integer NOT NULL,
    cd integer NOT NULL,
    nm varchar(40) NOT NULL DEFAULT '',
    PRIMARY KEY (kind, cd)
);

CREATE TABLE m_tanto (            -- staff; password 0 = none
    kaisya integer NOT NULL,
    cd bigint NOT NULL,
    nm varchar(40) NOT NULL DEFAULT '',
    level integer NOT NULL DEFAULT 0,
    password integer NOT NULL DEFAULT 0,
    PRIMARY KEY (kaisya, cd)
);

CREATE TABLE m_syohn (            -- products by store; open1 not blank = open price
    kaisya integer NOT NULL,
    tenpo integer NOT NULL,
    cd bigint NOT NULL,
    nm varchar(60) NOT NULL DEFAULT '',
    hinban varchar(20) NOT NULL DEFAULT '',
    color varchar(20) NOT NULL DEFAULT '',
    teika numeric(11,0) NOT NULL DEFAULT 0,
    open1 varchar(10) NOT NULL DEFAULT '',
    deldate integer NOT NULL DEFAULT 0,
    PRIMARY KEY (kaisya, tenpo, cd)
);

CREATE TABLE t_syohn_h (          -- order data: the order lot shown in the LOT column
    kaisya integer NOT NULL,
    tenpo integer NOT NULL,
    cd bigint NOT NULL,
    halot double precision NOT NULL DEFAULT 0,
    PRIMARY KEY (kaisya, tenpo, cd)
);

-- The A4 label types that Print_MyA4 knows by code.
INSERT INTO m_sonota (kind, cd, nm) VALUES
    (71, 12, 'A4タグ 3列 (小)'),
    (71, 13, 'A4タグ 3列 (大)'),
    (71, 14, 'A4タグ 2列');
