-- SDmon's database: the tables its TableAdapters use, with the column types of their parameters
-- and the keys of their WHERE clauses. The build makes sdmon_database.sdf from this file.
CREATE TABLE ecus (
    ecu_id NVARCHAR(4) NOT NULL PRIMARY KEY,
    ecu_desc NVARCHAR(100)
);
CREATE TABLE funcs (
    func_id NVARCHAR(8) NOT NULL PRIMARY KEY,
    func_desc NVARCHAR(100) NOT NULL,
    func_number INT
);
CREATE TABLE func_maps (
    ecu_id NVARCHAR(4) NOT NULL,
    func_id NVARCHAR(8) NOT NULL,
    func_addr INT,
    PRIMARY KEY (ecu_id, func_id)
);
CREATE TABLE func_factors (
    ecu_id NVARCHAR(4) NOT NULL,
    func_id NVARCHAR(8) NOT NULL,
    scale FLOAT NOT NULL,
    offset FLOAT NOT NULL,
    PRIMARY KEY (ecu_id, func_id)
);
CREATE TABLE func_runtime (
    func_id NVARCHAR(8) NOT NULL PRIMARY KEY,
    refresh BIT NOT NULL,
    log BIT NOT NULL
);
CREATE TABLE dtcs (
    dtc_id INT NOT NULL PRIMARY KEY,
    dtc_code NVARCHAR(10),
    dtc_desc NVARCHAR(100)
);
CREATE TABLE ecu_dtcs (
    ecu_id INT NOT NULL,
    dtc_id INT NOT NULL,
    pattern_pos INT NOT NULL,
    byte_num INT NOT NULL,
    PRIMARY KEY (ecu_id, dtc_id, byte_num)
);
CREATE TABLE flags (
    flag_id INT NOT NULL PRIMARY KEY,
    flag_desc NVARCHAR(100) NOT NULL,
    val_0 NVARCHAR(50) NOT NULL,
    val_1 NVARCHAR(50) NOT NULL
);
CREATE TABLE flag_maps (
    ecu_id NVARCHAR(4) NOT NULL,
    func_id NVARCHAR(8) NOT NULL,
    [bit#] INT NOT NULL,
    flag_id NVARCHAR(8) NOT NULL,
    PRIMARY KEY (ecu_id, func_id, [bit#])
);
CREATE TABLE parameters (
    parameter_name NVARCHAR(50) NOT NULL PRIMARY KEY,
    value NVARCHAR(100)
);
