-- PostgreSQL schema of the table that Form1 shows, with its possible-values and grid-load functions.
CREATE TABLE XCIT_FASTCRDCHK (
    Custid varchar(15) PRIMARY KEY,
    Custname varchar(60) NOT NULL DEFAULT '',
    creditlimit double precision NOT NULL DEFAULT 0,
    Balances double precision NOT NULL DEFAULT 0,
    CreditHold integer NOT NULL DEFAULT 0,
    Crtd_User varchar(10) NOT NULL DEFAULT '',
    Crtd_Prog varchar(8) NOT NULL DEFAULT '',
    Crtd_Datetime integer NOT NULL DEFAULT 0
);

CREATE FUNCTION XCIT_FASTCRDCHK_PV(value text) RETURNS SETOF XCIT_FASTCRDCHK LANGUAGE sql STABLE AS
    $$ SELECT * FROM XCIT_FASTCRDCHK WHERE Custid LIKE value ORDER BY Custid $$;

CREATE FUNCTION XCIT_FASTCRDLOAD_SP() RETURNS SETOF XCIT_FASTCRDCHK LANGUAGE sql STABLE AS
    $$ SELECT * FROM XCIT_FASTCRDCHK ORDER BY Custid $$;
