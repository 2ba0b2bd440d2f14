-- The program's database: the tables its datasets and table adapters use, in SQLite, which the
-- OleDb stand-in opens as the Access db.mdb. Make it with: sqlite3 db.mdb < db.sql
-- Ids are AutoNumbers; 0 stands for "none" in the id columns, so no foreign key is enforced.

CREATE TABLE tags (t_id INTEGER PRIMARY KEY AUTOINCREMENT, t_lib TEXT(255), t_num TEXT(255), t_desc TEXT(255));
CREATE TABLE deps (d_id INTEGER PRIMARY KEY AUTOINCREMENT, d_pid INT, d_code TEXT(255), d_lib TEXT(255));
CREATE TABLE emps (e_id INTEGER PRIMARY KEY AUTOINCREMENT, d_id INT, e_mat INT, e_lname TEXT(255), e_fname TEXT(255),
  e_activ INT, e_tag TEXT(255), e_photo OLEOBJECT);
CREATE TABLE paths (p_id INTEGER PRIMARY KEY AUTOINCREMENT, p_lib TEXT(255), p_desc TEXT(255));
CREATE TABLE path2tags (pt_id INTEGER PRIMARY KEY AUTOINCREMENT, p_id INT, t_id INT, pt_dtime INT, pt_tol INT,
  pt_order INT, pt_option TEXT(255));
CREATE TABLE itinerary (i_id INTEGER PRIMARY KEY AUTOINCREMENT, i_lib TEXT(255), i_desc TEXT(255));
CREATE TABLE it2paths (ip_id INTEGER PRIMARY KEY AUTOINCREMENT, i_id INT, p_id INT, p_start INT);
CREATE TABLE daytype (dt_id INTEGER PRIMARY KEY AUTOINCREMENT, dt_libelle TEXT(255), dt_desc TEXT(255), dt_color INT);
CREATE TABLE dt2itinerary (dt2it_id INTEGER PRIMARY KEY AUTOINCREMENT, dt_id INT, i_id INT, i_start INT);
CREATE TABLE pls (pl_id INTEGER PRIMARY KEY AUTOINCREMENT, e_id INT, dt_id INT, pl_date DATETIME);
CREATE TABLE Records (r_id INTEGER PRIMARY KEY AUTOINCREMENT, r_idx INT, r_dte DATETIME, r_tag TEXT(255));
CREATE TABLE rlx (rl_id INTEGER PRIMARY KEY AUTOINCREMENT, e_id INT, t_id INT, t_num TEXT(255), r_dte DATETIME, r_type TEXT(255));
CREATE TABLE evts (ev_id INTEGER PRIMARY KEY AUTOINCREMENT, ev_name TEXT(255), ev_desc TEXT(255), ev_comb TEXT(255),
  ev_comb_num TEXT(255), ev_type TEXT(255));
CREATE TABLE t_evts (t_evts_id INTEGER PRIMARY KEY AUTOINCREMENT, t_evts_lib TEXT(255), t_type TEXT(255), t_evts_num TEXT(255));
CREATE TABLE rec_evnts (re_id INTEGER PRIMARY KEY AUTOINCREMENT, e_id INT, ev_name TEXT(255), ev_desc TEXT(255),
  ev_type TEXT(255), ev_dte DATETIME);

-- Users and rights. u_id is written by the program (last + 1): the password and the boss mark
-- are computed from it.
CREATE TABLE syrevan_user (u_id INTEGER PRIMARY KEY, u_name TEXT(255), u_psw TEXT(255), u_boss INT);
CREATE TABLE syrevan_intrf (si_id INTEGER PRIMARY KEY AUTOINCREMENT, si_lib TEXT(255), si_desc TEXT(255));
CREATE TABLE syrevan_ui (sui_id INTEGER PRIMARY KEY AUTOINCREMENT, u_id INT, si_id INT, sui_view INT, sui_edit INT);
CREATE TABLE syrevan_oplogs (opl_id INTEGER PRIMARY KEY AUTOINCREMENT, u_id INT, opl_time DATETIME, si_lib TEXT(255),
  opl_type INT, opl_note MEMO, opl_info1 TEXT(255), opl_info2 TEXT(255));

-- The administrator: name admin, password admin. u_psw = MD5((u_id + 35)^7 & password) and
-- u_boss = (u_id + 1) * 25 + 3, as the login and the rights form compute them.
INSERT INTO syrevan_user (u_id, u_name, u_psw, u_boss) VALUES (1, 'admin', 'c6730133d5bd13d805371af32f0b00e9', 53);

-- The areas whose rights are set per user (keys read by the main window).
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('op_emps', 'Employés');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('op_deps', 'Départements');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('uc_tags', 'Points de contrôle');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('uc_paths', 'Circuits');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('uc_itinerary', 'Itinéraires');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('uc_dtype', 'Types de jour');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('uc_pls', 'Planning');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('uc_mac', 'Lecteur');
INSERT INTO syrevan_intrf (si_lib, si_desc) VALUES ('uc_events', 'Evénements');
