-- prendario.data schema for PostgreSQL: every table, column and function that the library and
-- the forms read or write. Load it into the dorronor database: psql -d dorronor -f schema.sql

create table clientes (
    curp text primary key,
    nombre text not null,
    domicilio text not null,
    telefono text not null
);

create table tanda_contratos (
    id serial primary key,
    curp text not null references clientes (curp),
    numero integer not null,
    entrega date not null,
    f1 date not null,
    f2 date not null,
    f3 date not null,
    f4 date not null,
    f5 date not null,
    f6 date not null,
    f7 date not null,
    f8 date not null,
    f9 date not null,
    f10 date not null,
    pago numeric not null,
    interes numeric not null default 0,
    moratorio numeric not null default 0,
    pagado integer not null default 0,
    atrasados integer not null default 0,
    estatus text
);

create table tanda_tandas (
    importe numeric not null,
    comision numeric not null,
    pago numeric not null
);

create table tanda_cajas (
    cargo numeric not null default 0,
    abono numeric not null default 0,
    cuenta text,
    fecha date,
    hora time,
    usuario text,
    concepto text
);

create table tanda_tickets (
    concepto text,
    importe numeric,
    fecha date,
    referencia text,
    estatus integer,
    otro text[]
);

-- tickets.vb reads the part of "pago=..." after '=' with split(text, delimiter, field).
create function split(text, text, integer) returns text
    language sql immutable
    as $$ select split_part($1, $2, $3) $$;
