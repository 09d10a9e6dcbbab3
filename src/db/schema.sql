-- Tables read by H2182MT and its stand-ins (plainest form).
SET client_min_messages = warning;
DROP TABLE IF EXISTS systm, tenpo, bumon, maker, tanto, syohn, urtzm, eigyo, msg CASCADE;

-- System row per company: fiscal start month (hajime) and closing day (sime, 99 = month end).
CREATE TABLE systm (kaisya int PRIMARY KEY, hajime int NOT NULL, sime int NOT NULL);
CREATE TABLE tenpo (kaisya int, cd int, nm text NOT NULL, PRIMARY KEY (kaisya, cd));
CREATE TABLE bumon (kaisya int, cd int, nm text NOT NULL, PRIMARY KEY (kaisya, cd));
CREATE TABLE maker (kaisya int, cd bigint, nm text NOT NULL, PRIMARY KEY (kaisya, cd));
CREATE TABLE tanto (kaisya int, cd int, nm text NOT NULL, PRIMARY KEY (kaisya, cd));
-- Products as each store carries them.
CREATE TABLE syohn (kaisya int, tenpo int, cd bigint, nm text NOT NULL, bumon int NOT NULL, maker bigint NOT NULL,
                    PRIMARY KEY (kaisya, tenpo, cd));
-- Sales history: one row per day, store and product (ymd = yyyyMMdd).
CREATE TABLE urtzm (ymd int NOT NULL, tenpo int NOT NULL, bumon int NOT NULL, maker bigint NOT NULL, syohn bigint NOT NULL,
                    kosu bigint NOT NULL, urkei bigint NOT NULL, sori bigint NOT NULL, kyaku bigint NOT NULL);
CREATE INDEX urtzm_idx_1 ON urtzm (ymd, tenpo);
CREATE INDEX urtzm_idx_2 ON urtzm (tenpo, ymd);
-- Business days with their weather.
CREATE TABLE eigyo (kaisya int, tenpo int, ymd int, tenki text NOT NULL, PRIMARY KEY (kaisya, tenpo, ymd));
CREATE TABLE msg (msg_no int PRIMARY KEY, msg_text text NOT NULL);
