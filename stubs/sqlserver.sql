-- Stand-in for the SQL Server database of the code-table screens: makes PostgreSQL accept their
-- SQL as written (<database>.dbo.<table>, isnull, LIKE on a numeric code) and holds the tables
-- they read and write, with their first rows. Loaded into the database that the "sqlserver"
-- connection names.
CREATE SCHEMA IF NOT EXISTS dbo;

-- isnull(value, default) as in SQL Server
CREATE OR REPLACE FUNCTION public.isnull(value anycompatible, fallback anycompatible) RETURNS anycompatible
    LANGUAGE sql IMMUTABLE AS 'SELECT coalesce(value, fallback)';

-- Code like '%12%' on the numeric code column
CREATE OR REPLACE FUNCTION public.int_like(code integer, pattern text) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS 'SELECT code::text LIKE pattern';
DO $$ BEGIN
    CREATE OPERATOR public.~~ (LEFTARG = integer, RIGHTARG = text, FUNCTION = public.int_like);
EXCEPTION WHEN duplicate_function THEN NULL;
END $$;

-- Code tables: row_num numbers the entries of each table by code, kept by a trigger.
CREATE TABLE IF NOT EXISTS dbo.sys_catal (
    row_num integer,
    Code integer NOT NULL,
    Name varchar(200),
    table_name varchar(100) NOT NULL
);
CREATE OR REPLACE FUNCTION dbo.sys_catal_number() RETURNS trigger LANGUAGE plpgsql AS $$
BEGIN
    UPDATE dbo.sys_catal s SET row_num = n.rn
    FROM (SELECT ctid, row_number() OVER (PARTITION BY table_name ORDER BY Code) AS rn FROM dbo.sys_catal) n
    WHERE s.ctid = n.ctid AND s.row_num IS DISTINCT FROM n.rn;
    RETURN NULL;
END $$;
DROP TRIGGER IF EXISTS sys_catal_number ON dbo.sys_catal;
CREATE TRIGGER sys_catal_number AFTER INSERT OR DELETE ON dbo.sys_catal
    FOR EACH STATEMENT EXECUTE FUNCTION dbo.sys_catal_number();

-- Entries that use a code, counted per table and code
CREATE TABLE IF NOT EXISTS dbo.subject_catal (
    id serial PRIMARY KEY,
    table_name varchar(100),
    Code integer
);

-- Folders
CREATE TABLE IF NOT EXISTS dbo.catalog (
    id serial PRIMARY KEY,
    absolutePath varchar(500),
    parentId integer,
    hasChildren integer DEFAULT 0,
    isNew integer DEFAULT 0,
    isOpen integer DEFAULT 0,
    subject varchar(200),
    sort varchar(50),
    isenable integer DEFAULT 0
);

-- The plainest data the screens need on a fresh database: the top folder (id 1) that 增加文件夹
-- adds under, and the code table "color" for 代码表维护 and 代码选择.
INSERT INTO dbo.catalog (id, absolutePath, parentId, subject, sort) VALUES (1, 'root\', 0, 'root', '1')
    ON CONFLICT (id) DO NOTHING;
DO $$ BEGIN PERFORM setval(pg_get_serial_sequence('dbo.catalog', 'id'), (SELECT max(id) FROM dbo.catalog)); END $$;
INSERT INTO dbo.sys_catal (Code, Name, table_name)
    SELECT c.code, c.name, 'color' FROM (VALUES (1001, '红色'), (1002, '绿色'), (1003, '蓝色'), (1004, '黑色'), (1005, '白色')) AS c(code, name)
    WHERE NOT EXISTS (SELECT 1 FROM dbo.sys_catal WHERE table_name = 'color');
