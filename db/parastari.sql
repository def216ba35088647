-- parastari database (MariaDB): every table the typed DataSets name, with their columns and types,
-- and the rows the program cannot make itself: the version row, the first administrator and the closed
-- lists the forms offer (ward types, employment types, job categories).
-- The README's setup command creates the database and its user, then loads this file.

SET NAMES utf8mb4;

CREATE TABLE IF NOT EXISTS ussr (
    nid VARCHAR(50),
    n VARCHAR(50),
    ln VARCHAR(50),
    usr VARCHAR(50),
    pass VARCHAR(50),
    pid VARCHAR(50),
    hosp VARCHAR(50),
    partid VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS vers (
    ver VARCHAR(50),
    id DECIMAL(18,0)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS hospital (
    hn VARCHAR(50),
    typ VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS part (
    pid VARCHAR(50),
    hn VARCHAR(50),
    pn VARCHAR(50),
    stat VARCHAR(50),
    ptyp VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS PARTTYP (
    PTYP VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS partdata (
    pid VARCHAR(50),
    y DECIMAL(18,0),
    m DECIMAL(18,0),
    tf DECIMAL(18,0),
    tm DECIMAL(18,0),
    zm DECIMAL(18,0),
    gm DECIMAL(18,0),
    pc DECIMAL(18,0),
    hpc DECIMAL(18,0),
    tsayer DECIMAL(18,0),
    tmoj DECIMAL(18,0),
    tsor DECIMAL(18,0),
    toper DECIMAL(18,0),
    tlaber DECIMAL(18,0),
    hn VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS person (
    nid VARCHAR(50),
    n VARCHAR(50),
    ln VARCHAR(50),
    mob VARCHAR(50),
    fn VARCHAR(50),
    tt VARCHAR(50),
    sh VARCHAR(50),
    md VARCHAR(50),
    resh VARCHAR(50),
    ta VARCHAR(50),
    phon VARCHAR(50),
    pcod VARCHAR(50),
    ag DECIMAL(18,0),
    se VARCHAR(50),
    et VARCHAR(50),
    de VARCHAR(50),
    jm DECIMAL(18,0),
    pos VARCHAR(50),
    jresh VARCHAR(50),
    pid VARCHAR(50),
    stat VARCHAR(50),
    endw VARCHAR(50),
    hn VARCHAR(50),
    ad VARCHAR(500)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS es (
    etyp VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS tt (
    ttyp VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS resh (
    rsh VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

-- DataSet5 binds no column of mad; a table needs one.
CREATE TABLE IF NOT EXISTS mad (
    md VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS arbaeen (
    hn VARCHAR(50),
    y DECIMAL(18,0),
    m DECIMAL(18,0),
    d DECIMAL(18,0),
    men DECIMAL(18,0),
    women DECIMAL(18,0),
    sums DECIMAL(18,0),
    ir DECIMAL(18,0),
    kh DECIMAL(18,0),
    sumn DECIMAL(18,0),
    pd DECIMAL(18,0),
    pb DECIMAL(18,0),
    ps DECIMAL(18,0),
    pt DECIMAL(18,0),
    ccu DECIMAL(18,0),
    icu DECIMAL(18,0),
    op DECIMAL(18,0),
    ez DECIMAL(18,0),
    zo DECIMAL(18,0),
    dt DECIMAL(18,0),
    fot DECIMAL(18,0),
    sumf DECIMAL(18,0),
    tr DECIMAL(18,0),
    mf DECIMAL(18,0),
    h DECIMAL(18,0),
    zz DECIMAL(18,0),
    tnfs DECIMAL(18,0),
    sy DECIMAL(18,0),
    sume DECIMAL(18,0),
    regtim VARCHAR(50),
    usr VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS homecare (
    d DECIMAL(18,0),
    m DECIMAL(18,0),
    y DECIMAL(18,0),
    pn VARCHAR(50),
    doc VARCHAR(50),
    ta VARCHAR(100),
    usr VARCHAR(50),
    tel VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS bohran (
    bmaj VARCHAR(50),
    bmin VARCHAR(50),
    rep VARCHAR(990),
    d DECIMAL(18,0),
    m DECIMAL(18,0),
    y DECIMAL(18,0),
    hn VARCHAR(50),
    usr VARCHAR(50)
) DEFAULT CHARSET=utf8mb4;

INSERT INTO vers (ver, id) SELECT '1', 1 FROM DUAL WHERE NOT EXISTS (SELECT * FROM vers);
INSERT INTO ussr (nid, n, ln, usr, pass, pid, hosp, partid) SELECT '0', 'admin', '', 'admin', 'admin', 'admin', 'admin', '' FROM DUAL
    WHERE NOT EXISTS (SELECT * FROM ussr);

-- The closed lists that the forms offer and no form fills, each while its table is empty.
INSERT INTO PARTTYP (PTYP) SELECT v FROM (SELECT 'داخلی' AS v UNION ALL SELECT 'جراحی' UNION ALL SELECT 'ویژه' UNION ALL SELECT 'اورژانس') AS l
    WHERE NOT EXISTS (SELECT * FROM PARTTYP);
INSERT INTO es (etyp) SELECT v FROM (SELECT 'رسمی' AS v UNION ALL SELECT 'پیمانی' UNION ALL SELECT 'قراردادی' UNION ALL SELECT 'طرحی') AS l
    WHERE NOT EXISTS (SELECT * FROM es);
INSERT INTO resh (rsh) SELECT v FROM (SELECT 'پرستاری' AS v UNION ALL SELECT 'مامایی' UNION ALL SELECT 'اتاق عمل' UNION ALL SELECT 'هوشبری') AS l
    WHERE NOT EXISTS (SELECT * FROM resh);
