-- The tables of b20: hdb20 (district level), tdb20 (province level), hab20 (province and district).
-- id stands for the AutoNumber; d1..d64 are the data fields D1..D64.
create table hdb20 (
  id integer primary key, dv text,
  d1 double, d2 double, d3 double, d4 double, d5 double, d6 double, d7 double, d8 double,
  d9 double, d10 double, d11 double, d12 double, d13 double, d14 double, d15 double, d16 double,
  d17 double, d18 double, d19 double, d20 double, d21 double, d22 double, d23 double, d24 double,
  d25 double, d26 double, d27 double, d28 double, d29 double, d30 double, d31 double, d32 double,
  d33 double, d34 double, d35 double, d36 double, d37 double, d38 double, d39 double, d40 double,
  d41 double, d42 double, d43 double, d44 double, d45 double, d46 double, d47 double, d48 double,
  d49 double, d50 double, d51 double, d52 double, d53 double, d54 double, d55 double, d56 double,
  d57 double, d58 double, d59 double, d60 double, d61 double, d62 double, d63 double, d64 double
);
create table tdb20 (
  id integer primary key, dv text,
  d1 double, d2 double, d3 double, d4 double, d5 double, d6 double, d7 double, d8 double,
  d9 double, d10 double, d11 double, d12 double, d13 double, d14 double, d15 double, d16 double,
  d17 double, d18 double, d19 double, d20 double, d21 double, d22 double, d23 double, d24 double,
  d25 double, d26 double, d27 double, d28 double, d29 double, d30 double, d31 double, d32 double,
  d33 double, d34 double, d35 double, d36 double, d37 double, d38 double, d39 double, d40 double,
  d41 double, d42 double, d43 double, d44 double, d45 double, d46 double, d47 double, d48 double,
  d49 double, d50 double, d51 double, d52 double, d53 double, d54 double, d55 double, d56 double,
  d57 double, d58 double, d59 double, d60 double, d61 double, d62 double, d63 double, d64 double
);
create table hab20 (
  id integer primary key, dv text,
  d1 double, d2 double, d3 double, d4 double, d5 double, d6 double, d7 double, d8 double,
  d9 double, d10 double, d11 double, d12 double, d13 double, d14 double, d15 double, d16 double,
  d17 double, d18 double, d19 double, d20 double, d21 double, d22 double, d23 double, d24 double,
  d25 double, d26 double, d27 double, d28 double, d29 double, d30 double, d31 double, d32 double,
  d33 double, d34 double, d35 double, d36 double, d37 double, d38 double, d39 double, d40 double,
  d41 double, d42 double, d43 double, d44 double, d45 double, d46 double, d47 double, d48 double,
  d49 double, d50 double, d51 double, d52 double, d53 double, d54 double, d55 double, d56 double,
  d57 double, d58 double, d59 double, d60 double, d61 double, d62 double, d63 double, d64 double
);
