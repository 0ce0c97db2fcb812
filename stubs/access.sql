-- Stand-in for the Access database that the "access" connection names: the table that the VIP
-- member form updates by id and that 连接到数据库 reads, with a few member rows. Loaded into the
-- PostgreSQL database of stubs/postgres.sh.
CREATE TABLE IF NOT EXISTS public.ch3_bcloth3 (
    id integer PRIMARY KEY,
    isMember integer DEFAULT 0,
    realname varchar(100),
    handphone varchar(50),
    email varchar(100),
    qq varchar(50),
    address varchar(200),
    product_type varchar(100),
    price1 varchar(50),
    price2 varchar(50),
    price3 varchar(50),
    price4 varchar(50),
    price5 varchar(50),
    price6 varchar(50)
);
INSERT INTO public.ch3_bcloth3 VALUES
    (1, 0, '张三', '13800000001', 'zhang@example.com', '10001', '北京', '', '', '', '', '', '', ''),
    (2, 0, '李四', '13800000002', 'li@example.com', '10002', '上海', '', '', '', '', '', '', ''),
    (3, 0, '王五', '13800000003', 'wang@example.com', '10003', '广州', '', '', '', '', '', '', '')
ON CONFLICT (id) DO NOTHING;
