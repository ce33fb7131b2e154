-- The program's tables (Oracle types; the stand-in server reads them in sql_mode=ORACLE).
-- Columns of employe and connectionresponsable are in the order their INSERTs without a column list bind.
create table employe (
  id_employe number(10) primary key,
  nom_e varchar2(50),
  prenom_e varchar2(50),
  date_ns date,
  sexe varchar2(1),
  departement varchar2(50),
  type_contrat varchar2(30),
  date_debut_contrat date,
  date_fin_contrat date,
  nb_conge number(4),
  photo varchar2(400)
);

create table connectionresponsable (
  id_employe number(10) primary key,
  identifiant varchar2(50) not null unique,
  mot_passe varchar2(50) not null,
  mail varchar2(100)
);

create table pointage (
  id_employe number(10) not null,
  jour date not null,
  heure_e_machine number(2),
  min_e_machine number(2),
  heure_s_machine number(2),
  min_s_machine number(2),
  heure_e_manuelle number(2),
  min_e_manuelle number(2),
  heure_s_manuelle number(2),
  min_s_manuelle number(2),
  primary key (id_employe, jour)
);

create table conge (
  id_employe number(10) not null,
  date_depart date not null,
  date_reprise date,
  nat_conge varchar2(30),
  primary key (id_employe, date_depart)
);

create table autorisationabsence (
  id_employe number(10) not null,
  date_d date not null,
  date_f date,
  heure_d number(2) not null,
  min_d number(2) not null,
  heure_f number(2),
  min_f number(2),
  type_a varchar2(30),
  motif_a varchar2(200),
  primary key (id_employe, date_d, heure_d, min_d)
);

create table calendrier (
  jour date primary key,
  type_j varchar2(30),
  description_jr varchar2(200)
);
