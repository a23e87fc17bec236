-- The store-indent database that the Item Stock Report reads. The start runs it on a new database.
CREATE TABLE hospital (
    hoc_code varchar(10) PRIMARY KEY,
    hoc_name varchar(100) NOT NULL,
    address varchar(200) NOT NULL DEFAULT '',
    hoc_phone varchar(30) NOT NULL DEFAULT ''
);
CREATE TABLE outlet (
    ou_code varchar(10) PRIMARY KEY,
    hoc_code varchar(10) NOT NULL REFERENCES hospital,
    ouc_desc varchar(100) NOT NULL
);
-- Which user may use which outlet.
CREATE TABLE user_outlet (
    user_code varchar(20) NOT NULL,
    ou_code varchar(10) NOT NULL REFERENCES outlet,
    PRIMARY KEY (user_code, ou_code)
);
CREATE TABLE item (
    item_code serial PRIMARY KEY,
    item_name varchar(200) NOT NULL,
    item_alias varchar(100) NOT NULL DEFAULT '',
    category varchar(100) NOT NULL
);
CREATE TABLE stock (
    ou_code varchar(10) NOT NULL REFERENCES outlet,
    item_code integer NOT NULL REFERENCES item,
    qty numeric(12, 2) NOT NULL DEFAULT 0,
    loose numeric(12, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (ou_code, item_code)
);

-- A small sample to try the page with: sign in as UserCode U1, HoCode H1.
INSERT INTO hospital VALUES ('H1', 'City Hospital', 'Main Road', '0400 100 200');
INSERT INTO outlet VALUES ('O1', 'H1', 'Main Store'), ('O2', 'H1', 'Pharmacy');
INSERT INTO user_outlet VALUES ('U1', 'O1'), ('U1', 'O2');
INSERT INTO item (item_name, item_alias, category) VALUES
    ('Paracetamol 500mg', 'PCM', 'Tablets'), ('Amoxicillin 250mg', 'AMX', 'Capsules'), ('Cotton Roll', 'CTN', 'Consumables');
INSERT INTO stock VALUES ('O1', 1, 120, 5), ('O2', 1, 30, 0), ('O1', 2, 0, 0), ('O2', 3, 12, 0);
