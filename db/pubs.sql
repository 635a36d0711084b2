-- Schema and sample rows of the pubs tables that the typed DataSets use (PostgreSQL).
CREATE TABLE stores (
    stor_id      varchar(4)  PRIMARY KEY,
    stor_name    varchar(40),
    stor_address varchar(40),
    city         varchar(20),
    state        varchar(2),
    zip          varchar(5)
);

CREATE TABLE titles (
    title_id varchar(6)  PRIMARY KEY,
    title    varchar(80) NOT NULL
);

CREATE TABLE sales (
    stor_id  varchar(4)  NOT NULL REFERENCES stores,
    ord_num  varchar(20) NOT NULL,
    ord_date timestamp   NOT NULL,
    qty      smallint    NOT NULL,
    payterms varchar(12) NOT NULL,
    title_id varchar(6)  NOT NULL REFERENCES titles,
    PRIMARY KEY (stor_id, ord_num, title_id)
);

CREATE TABLE employee (
    emp_id    varchar(9)  PRIMARY KEY,
    fname     varchar(20) NOT NULL,
    minit     varchar(1),
    lname     varchar(30) NOT NULL,
    job_id    smallint    NOT NULL,
    job_lvl   smallint,
    pub_id    varchar(4)  NOT NULL,
    hire_date timestamp   NOT NULL
);

INSERT INTO stores VALUES
    ('1001', 'Harbor Books', '12 Quay Street', 'Portland', 'OR', '97201'),
    ('1002', 'Maple Leaf Reads', '400 Elm Avenue', 'Burlington', 'VT', '05401'),
    ('1003', 'Desert Page', '9 Mesa Road', 'Tucson', 'AZ', '85701');

INSERT INTO titles VALUES
    ('TT1001', 'Cooking with the Tides'),
    ('TT1002', 'Gardens of Stone'),
    ('TT1003', 'Practical Clockwork');

INSERT INTO sales VALUES
    ('1001', 'HB-100', '2025-01-14', 5, 'Net 30', 'TT1001'),
    ('1001', 'HB-100', '2025-01-14', 3, 'Net 30', 'TT1002'),
    ('1001', 'HB-205', '2025-03-02', 12, 'Net 60', 'TT1003'),
    ('1001', 'HB-318', '2025-06-21', 7, 'ON invoice', 'TT1001'),
    ('1001', 'HB-402', '2025-09-09', 20, 'Net 60', 'TT1002'),
    ('1002', 'ML-7', '2025-04-30', 15, 'ON invoice', 'TT1003');

INSERT INTO employee VALUES
    ('ABC10001F', 'Ada', 'B', 'Carver', 5, 150, '9901', '2019-02-11'),
    ('DEF10002M', 'Dorian', NULL, 'Ellis', 5, 120, '9901', '2020-07-01'),
    ('GHI10003F', 'Greta', 'H', 'Ingram', 5, 95, '9902', '2021-11-23'),
    ('JKL10004M', 'Jonas', 'K', 'Lund', 7, 180, '9902', '2018-05-14'),
    ('MNO10005F', 'Mira', 'N', 'Okafor', 7, 165, '9901', '2022-03-08'),
    ('PQR10006M', 'Pavel', 'Q', 'Reyes', 11, 60, '9902', '2023-09-19'),
    ('STU10007F', 'Sofia', NULL, 'Tamm', 13, 35, '9901', '2024-01-29');
