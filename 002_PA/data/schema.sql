-- The starter database of 002_PA: the 25 base tables as a version-100 database has them, and the rows it must hold.
-- The build makes data/lanrelixdb.mdb (an SQLite file) from this file; fn_dbupgrade then takes it to the latest version.
-- Column types are written as the OleDb stand-in (stubs/OleDb) declares Jet's types: INTEGER (long), CURRENCY, DECIMAL(p,s),
-- DOUBLE, DATETIME, VARCHAR(n) and TEXT (memo), text compared without regard to case; a counter is INTEGER PRIMARY KEY AUTOINCREMENT.
-- Jet's named primary keys are unique indexes named <table>__<constraint>.

CREATE TABLE tblsystem (sys_id VARCHAR(20) COLLATE NOCASE DEFAULT '', sys_type VARCHAR(1) COLLATE NOCASE DEFAULT '', sys_description VARCHAR(255) COLLATE NOCASE DEFAULT '', sys_value TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tblcustomer (cust_no INTEGER PRIMARY KEY AUTOINCREMENT, cust_title VARCHAR(10) COLLATE NOCASE DEFAULT '', cust_surname VARCHAR(30) COLLATE NOCASE DEFAULT '', cust_forename VARCHAR(30) COLLATE NOCASE DEFAULT '', cust_company_name VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_addr1 VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_addr2 VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_addr3 VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_addr4 VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_postcode VARCHAR(15) COLLATE NOCASE DEFAULT '', cust_telno_home VARCHAR(20) COLLATE NOCASE DEFAULT '', cust_telno_work VARCHAR(20) COLLATE NOCASE DEFAULT '', cust_email VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_contact_name VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_contact_telno VARCHAR(20) COLLATE NOCASE DEFAULT '', cust_warning VARCHAR(50) COLLATE NOCASE DEFAULT '', cust_notes TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tblpet (pet_no INTEGER PRIMARY KEY AUTOINCREMENT, pet_cust_no INTEGER DEFAULT 0, pet_name VARCHAR(20) COLLATE NOCASE DEFAULT '', pet_spec_no INTEGER DEFAULT 0, pet_breed_no INTEGER DEFAULT 0, pet_petcolour VARCHAR(20) COLLATE NOCASE DEFAULT '', pet_sex VARCHAR(1) COLLATE NOCASE DEFAULT '', pet_neutered VARCHAR(1) COLLATE NOCASE DEFAULT '', pet_dob DATETIME, pet_in_season VARCHAR(1) COLLATE NOCASE DEFAULT '', pet_isolate VARCHAR(1) COLLATE NOCASE DEFAULT '', pet_deceased VARCHAR(1) COLLATE NOCASE DEFAULT '', pet_vet_no INTEGER DEFAULT 0, pet_pins_no INTEGER DEFAULT 0, pet_policy_ref VARCHAR(20) COLLATE NOCASE DEFAULT '', pet_warning VARCHAR(50) COLLATE NOCASE DEFAULT '', pet_inventory VARCHAR(100) COLLATE NOCASE DEFAULT '', pet_notes TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tblbooking (bk_no INTEGER PRIMARY KEY AUTOINCREMENT, bk_cust_no INTEGER DEFAULT 0, bk_start_date DATETIME, bk_start_time VARCHAR(10) COLLATE NOCASE DEFAULT '', bk_end_date DATETIME, bk_end_time VARCHAR(10) COLLATE NOCASE DEFAULT '', bk_net_amt CURRENCY DEFAULT 0, bk_extra_net_amt CURRENCY DEFAULT 0, bk_vat_amt CURRENCY DEFAULT 0, bk_disc_type VARCHAR(1) COLLATE NOCASE DEFAULT '', bk_disc_value CURRENCY DEFAULT 0, bk_disc_total CURRENCY DEFAULT 0, bk_gross_amt CURRENCY DEFAULT 0, bk_paid_amt CURRENCY DEFAULT 0, bk_amt_outstanding CURRENCY DEFAULT 0, bk_paytype VARCHAR(1) COLLATE NOCASE DEFAULT '', bk_payref VARCHAR(10) COLLATE NOCASE DEFAULT '', bk_notes TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tblbookingitem (bi_bk_no INTEGER DEFAULT 0, bi_pet_no INTEGER DEFAULT 0, bi_checkin_date DATETIME, bi_checkin_time VARCHAR(10) COLLATE NOCASE DEFAULT '', bi_est_checkin_time VARCHAR(10) COLLATE NOCASE DEFAULT '', bi_checkout_date DATETIME, bi_checkout_time VARCHAR(10) COLLATE NOCASE DEFAULT '', bi_est_checkout_time VARCHAR(10) COLLATE NOCASE DEFAULT '');

CREATE TABLE tblrunoccupancy (ro_run_no INTEGER DEFAULT 0, ro_pet_no INTEGER DEFAULT 0, ro_date DATETIME, ro_bk_no INTEGER DEFAULT 0, ro_isolated VARCHAR(1) COLLATE NOCASE DEFAULT '');
CREATE UNIQUE INDEX "tblrunoccupancy__primarykey" ON tblrunoccupancy (ro_run_no, ro_pet_no, ro_date, ro_bk_no);

CREATE TABLE tblservice (srv_no INTEGER PRIMARY KEY AUTOINCREMENT, srv_code VARCHAR(10) COLLATE NOCASE DEFAULT '', srv_desc VARCHAR(25) COLLATE NOCASE DEFAULT '', srv_system VARCHAR(1) COLLATE NOCASE DEFAULT '');

CREATE TABLE tblserviceitem (si_bk_no INTEGER DEFAULT 0, si_pet_no INTEGER DEFAULT 0, si_srv_no INTEGER DEFAULT 0, si_date DATETIME, si_units INTEGER DEFAULT 0);
CREATE UNIQUE INDEX "tblserviceitem__primarykey" ON tblserviceitem (si_bk_no, si_pet_no, si_srv_no, si_date);

CREATE TABLE tblservicenote (sn_bk_no INTEGER DEFAULT 0, sn_pet_no INTEGER DEFAULT 0, sn_srv_no INTEGER DEFAULT 0, sn_notes TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tblinvitem (ii_bk_no INTEGER DEFAULT 0, ii_pet_no INTEGER DEFAULT 0, ii_srv_no INTEGER DEFAULT 0, ii_quantity INTEGER DEFAULT 0, ii_rate CURRENCY DEFAULT 0, ii_net_amt CURRENCY DEFAULT 0);
CREATE UNIQUE INDEX "tblinvitem__primarykey" ON tblinvitem (ii_bk_no, ii_pet_no, ii_srv_no);

CREATE TABLE tblinvextra (ie_no INTEGER PRIMARY KEY AUTOINCREMENT, ie_bk_no INTEGER DEFAULT 0, ie_desc VARCHAR(50) COLLATE NOCASE DEFAULT '', ie_quantity INTEGER DEFAULT 0, ie_unit_price CURRENCY DEFAULT 0, ie_total CURRENCY DEFAULT 0);

CREATE TABLE tblextra (ex_no INTEGER PRIMARY KEY AUTOINCREMENT, ex_desc VARCHAR(50) COLLATE NOCASE DEFAULT '', ex_net_amt CURRENCY DEFAULT 0);

CREATE TABLE tblspecies (spec_no INTEGER PRIMARY KEY AUTOINCREMENT, spec_desc VARCHAR(20) COLLATE NOCASE DEFAULT '', spec_max_places INTEGER DEFAULT 0);

CREATE TABLE tblbreed (breed_no INTEGER PRIMARY KEY AUTOINCREMENT, breed_desc VARCHAR(35) COLLATE NOCASE DEFAULT '', breed_spec_no INTEGER DEFAULT 0, breed_billcat_no INTEGER DEFAULT 0);

CREATE TABLE tblcolour (col_no INTEGER PRIMARY KEY AUTOINCREMENT, col_desc VARCHAR(20) COLLATE NOCASE DEFAULT '');

CREATE TABLE tblrun (run_no INTEGER PRIMARY KEY AUTOINCREMENT, run_code VARCHAR(10) COLLATE NOCASE DEFAULT '', run_spec_no INTEGER DEFAULT 0, run_max_no INTEGER DEFAULT 0);

CREATE TABLE tblvet (vet_no INTEGER PRIMARY KEY AUTOINCREMENT, vet_practice_name VARCHAR(50) COLLATE NOCASE DEFAULT '', vet_addr1 VARCHAR(50) COLLATE NOCASE DEFAULT '', vet_addr2 VARCHAR(50) COLLATE NOCASE DEFAULT '', vet_addr3 VARCHAR(50) COLLATE NOCASE DEFAULT '', vet_addr4 VARCHAR(50) COLLATE NOCASE DEFAULT '', vet_postcode VARCHAR(15) COLLATE NOCASE DEFAULT '', vet_telno_1 VARCHAR(20) COLLATE NOCASE DEFAULT '', vet_telno_2 VARCHAR(20) COLLATE NOCASE DEFAULT '', vet_faxno VARCHAR(20) COLLATE NOCASE DEFAULT '', vet_notes TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tblpetinsurer (pins_no INTEGER PRIMARY KEY AUTOINCREMENT, pins_name VARCHAR(50) COLLATE NOCASE DEFAULT '', pins_addr1 VARCHAR(50) COLLATE NOCASE DEFAULT '', pins_addr2 VARCHAR(50) COLLATE NOCASE DEFAULT '', pins_addr3 VARCHAR(50) COLLATE NOCASE DEFAULT '', pins_addr4 VARCHAR(50) COLLATE NOCASE DEFAULT '', pins_postcode VARCHAR(15) COLLATE NOCASE DEFAULT '', pins_telno_1 VARCHAR(20) COLLATE NOCASE DEFAULT '', pins_telno_2 VARCHAR(20) COLLATE NOCASE DEFAULT '', pins_faxno VARCHAR(20) COLLATE NOCASE DEFAULT '', pins_notes TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tbladdressbook (abk_no INTEGER PRIMARY KEY AUTOINCREMENT, abk_category VARCHAR(15) COLLATE NOCASE DEFAULT '', abk_title VARCHAR(10) COLLATE NOCASE DEFAULT '', abk_surname VARCHAR(30) COLLATE NOCASE DEFAULT '', abk_forename VARCHAR(30) COLLATE NOCASE DEFAULT '', abk_company_name VARCHAR(50) COLLATE NOCASE DEFAULT '', abk_addr1 VARCHAR(50) COLLATE NOCASE DEFAULT '', abk_addr2 VARCHAR(50) COLLATE NOCASE DEFAULT '', abk_addr3 VARCHAR(50) COLLATE NOCASE DEFAULT '', abk_addr4 VARCHAR(50) COLLATE NOCASE DEFAULT '', abk_postcode VARCHAR(15) COLLATE NOCASE DEFAULT '', abk_telno_1 VARCHAR(20) COLLATE NOCASE DEFAULT '', abk_telno_2 VARCHAR(20) COLLATE NOCASE DEFAULT '', abk_telno_mobile VARCHAR(20) COLLATE NOCASE DEFAULT '', abk_email VARCHAR(50) COLLATE NOCASE DEFAULT '', abk_notes TEXT COLLATE NOCASE DEFAULT '');

CREATE TABLE tblinnoculation (inn_no INTEGER PRIMARY KEY AUTOINCREMENT, inn_desc VARCHAR(50) COLLATE NOCASE DEFAULT '', inn_duration_months INTEGER DEFAULT 0);

CREATE TABLE tblpetinnoculation (pi_no INTEGER PRIMARY KEY AUTOINCREMENT, pi_pet_no INTEGER DEFAULT 0, pi_inn_no INTEGER DEFAULT 0, pi_innoculation_date DATETIME, pi_cert_ref VARCHAR(30) COLLATE NOCASE DEFAULT '');

CREATE TABLE tblvatrate (vat_no INTEGER PRIMARY KEY AUTOINCREMENT, vat_code VARCHAR(10) COLLATE NOCASE DEFAULT '', vat_desc VARCHAR(50) COLLATE NOCASE DEFAULT '', vat_percentage DECIMAL(18,2) DEFAULT 0);

CREATE TABLE tblbillcategory (billcat_no INTEGER PRIMARY KEY AUTOINCREMENT, billcat_desc VARCHAR(50) COLLATE NOCASE DEFAULT '');

CREATE TABLE tblbillrate (br_billcat_no INTEGER DEFAULT 0, br_srv_no INTEGER DEFAULT 0, br_srv_rate CURRENCY DEFAULT 0);
CREATE UNIQUE INDEX "tblbillrate__primarykey" ON tblbillrate (br_billcat_no, br_srv_no);

CREATE TABLE tbltask (tsk_date DATETIME, tsk_notes TEXT COLLATE NOCASE DEFAULT '');

-- system values: the version fn_dbupgrade starts from, and those read at start
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('DB_VERSION', 'S', 'DB_VERSION', '100');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('BACKUP_HOURS', 'S', 'BACKUP_HOURS', '0');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('TIME_THRESHOLD', 'S', 'TIME_THRESHOLD', '12:00');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('TRADING_NAME', 'S', 'TRADING_NAME', '');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('TRADING_TERMS', 'S', 'TRADING_TERMS', '');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('LAST_BACKUP', 'S', 'LAST_BACKUP', '');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('FIRST_TIME', 'S', 'FIRST_TIME', 'Y');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('EMAIL_BODY_ACK', 'S', 'EMAIL_BODY_ACK', '');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('EMAIL_BODY_CONF', 'S', 'EMAIL_BODY_CONF', '');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('EMAIL_BODY_INVOICE', 'S', 'EMAIL_BODY_INVOICE', '');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('gPref15', 'S', 'preference', 'Default');
INSERT INTO tblsystem (sys_id, sys_type, sys_description, sys_value) VALUES ('gPref106', 'S', 'preference', '');

-- the unallocated pseudo-run and the system services
INSERT INTO tblrun (run_no, run_code, run_spec_no, run_max_no) VALUES (-1, 'Unallocated', -1, 0);
INSERT INTO tblservice (srv_code, srv_desc, srv_system) VALUES ('PICKUP', 'Pickup', 'Y');
INSERT INTO tblservice (srv_code, srv_desc, srv_system) VALUES ('DROPOFF', 'Drop off', 'Y');
