-- Schema of the practice database (PostgreSQL 15) for the screens in src/; data.sql holds the reference rows.
create schema dbo;
create function dbo.offsetdate(hours numeric) returns timestamp language sql
  as $$ select localtimestamp + hours * interval '1 hour' $$;

create table image_areas (
  image_id int, image_areas_id int primary key, description varchar(100), coordinates varchar(1000),
  selected_color int, tooltip_text varchar(100), shape varchar(10), location_options varchar(20),
  default_location varchar(1), body_side varchar(1), status varchar(20), row_version int);
create table image_option_types (option_type_id int primary key, option_type varchar(50), description varchar(100));
create table image_areas_options (option_id int primary key, description varchar(100));
create table image_areas_options_types (
  image_areas_id int, option_id int, option_type_id int, sequence_no int, primary key (option_id, option_type_id));

create table patient_complaints (
  complaint_id int primary key, patient_id int, case_id int, visit_id int, image_areas_id int, sequence_no int,
  onset timestamp, location varchar(20), severity varchar(30), pain_level varchar(10), frequency varchar(20),
  new_condition varchar(1), body_side varchar(100), onset_at_accident varchar(50), onset_after_accident varchar(50),
  pain_type varchar(100), overall_comments varchar(500), pallative_comments varchar(500),
  provocative_comments varchar(500), quality_comments varchar(500), radiating_comments varchar(500),
  site_comments varchar(500), timing_comments varchar(500), side_effects_comments varchar(500),
  specifics_comments varchar(500), onset_comments varchar(500), original_complaint_id int,
  row_version int, create_dt timestamp);
create table patient_complaints_detail (
  complaint_id int, option_id int, option_type_id int, row_version int, create_dt timestamp);

create table visit_type (visit_type_id int primary key, description varchar(100));
create table visits (
  visit_id int primary key, patient_id int, case_id int, visit_type_id int, visit_date timestamp,
  note_completed varchar(1));

-- One column per ZColumnName of the XrayAssist controls (check boxes and radio buttons hold their
-- ZSaveValue or Text, text boxes up to their MaxLength).
create table phys_exam_xray (
  visit_id int primary key,
  cer_antalgia_loc varchar(100), cerv_antalgia varchar(100), cerv_atlas_plane varchar(15),
  cerv_comments varchar(1000), cerv_compression varchar(40), cerv_curv_incdec varchar(100),
  cerv_curv_intensity varchar(100), cerv_curv_state varchar(100), cerv_disc_levels_mild varchar(100),
  cerv_disc_levels_mod varchar(100), cerv_disc_levels_sev varchar(100), cerv_disc_state_mild varchar(100),
  cerv_disc_state_mod varchar(100), cerv_disc_state_sev varchar(100), cerv_evid_arthritis varchar(100),
  cerv_evid_dislocation varchar(100), cerv_evid_fracture varchar(100), cerv_evid_grosspath varchar(100),
  cerv_evid_nofracture varchar(100), cerv_evid_other varchar(200), cerv_evid_porosis varchar(100),
  cerv_facet_levels varchar(40), cerv_impression varchar(1000), cerv_joint_space varchar(40),
  cerv_list_area varchar(100), cerv_list_intensity varchar(100), cerv_list_state varchar(100),
  cerv_measurement varchar(15), cerv_osteo_anterior varchar(100), cerv_osteo_lateral varchar(100),
  cerv_osteo_level_anterior varchar(100), cerv_osteo_level_lateral varchar(100),
  cerv_osteo_level_posterior varchar(100), cerv_osteo_posterior varchar(100), cerv_scoli_apex varchar(100),
  cerv_scoli_convex varchar(100), cerv_scoli_degrees varchar(15), cerv_scoli_intensity varchar(100),
  cerv_spin_levels varchar(100), cerv_spin_midline varchar(100), cerv_spondy_grade varchar(100),
  cerv_spondy_levels varchar(25), cerv_spondy_measurement varchar(15), cerv_spondy_state varchar(100),
  cerv_trans_antpost varchar(100), cerv_trans_measurement varchar(15), cerv_view_aplower varchar(100),
  cerv_view_apopen varchar(100), cerv_view_baseposterior varchar(100), cerv_view_davis varchar(100),
  cerv_view_extension varchar(100), cerv_view_flexion varchar(100), cerv_view_lateral varchar(100),
  cerv_view_leftlat varchar(100), cerv_view_nasium varchar(100), cerv_view_oblique varchar(100),
  cerv_view_rightlat varchar(100), cerv_view_vertex varchar(100),
  tho_antalgia_loc varchar(100), thor_antalgia varchar(100), thor_comments varchar(1000),
  thor_compression varchar(40), thor_curv_incdec varchar(100), thor_curv_intensity varchar(100),
  thor_curv_state varchar(100), thor_disc_levels_mild varchar(100), thor_disc_levels_mod varchar(100),
  thor_disc_levels_sev varchar(100), thor_disc_state_mild varchar(100), thor_disc_state_mod varchar(100),
  thor_disc_state_sev varchar(100), thor_evid_arthritis varchar(100), thor_evid_dislocation varchar(100),
  thor_evid_fracture varchar(100), thor_evid_grosspath varchar(100), thor_evid_nofracture varchar(100),
  thor_evid_other varchar(200), thor_evid_porosis varchar(100), thor_facet_levels varchar(40),
  thor_impression varchar(1000), thor_joint_space varchar(40), thor_list_intensity varchar(100),
  thor_list_state varchar(100), thor_osteo_anterior varchar(100), thor_osteo_lateral varchar(100),
  thor_osteo_level_anterior varchar(100), thor_osteo_level_lateral varchar(100),
  thor_osteo_level_posterior varchar(100), thor_osteo_posterior varchar(100), thor_scoli_apex varchar(100),
  thor_scoli_convex varchar(100), thor_scoli_degrees varchar(15), thor_scoli_intensity varchar(100),
  thor_spin_levels varchar(100), thor_spin_midline varchar(100), thor_spondy_grade varchar(100),
  thor_spondy_levels varchar(25), thor_spondy_measurement varchar(15), thor_spondy_state varchar(100),
  thor_view_ap varchar(100), thor_view_chest varchar(100), thor_view_lateral varchar(100),
  thor_view_swim varchar(100),
  lum_antalgia_loc varchar(100), lumb_antalgia varchar(100), lumb_comments varchar(1000),
  lumb_compression varchar(40), lumb_curv_incdec varchar(100), lumb_curv_intensity varchar(100),
  lumb_curv_state varchar(100), lumb_disc_levels_mild varchar(100), lumb_disc_levels_mod varchar(100),
  lumb_disc_levels_sev varchar(100), lumb_disc_state_mild varchar(100), lumb_disc_state_mod varchar(100),
  lumb_disc_state_sev varchar(100), lumb_evid_arthritis varchar(100), lumb_evid_dislocation varchar(100),
  lumb_evid_fracture varchar(100), lumb_evid_grosspath varchar(100), lumb_evid_nofracture varchar(100),
  lumb_evid_other varchar(200), lumb_evid_porosis varchar(100), lumb_facet_levels varchar(40),
  lumb_fergusons varchar(100), lumb_fersusons_antpost varchar(100), lumb_impression varchar(1000),
  lumb_joint_space varchar(40), lumb_list_area varchar(100), lumb_list_intensity varchar(100),
  lumb_list_state varchar(100), lumb_lumbosacral varchar(15), lumb_measurement varchar(15),
  lumb_osteo_anterior varchar(100), lumb_osteo_lateral varchar(100), lumb_osteo_level_anterior varchar(100),
  lumb_osteo_level_lateral varchar(100), lumb_osteo_level_posterior varchar(100),
  lumb_osteo_posterior varchar(100), lumb_roundback varchar(100), lumb_roundback_intensity varchar(100),
  lumb_sacral_base varchar(15), lumb_scoli_apex varchar(100), lumb_scoli_convex varchar(100),
  lumb_scoli_degrees varchar(15), lumb_scoli_intensity varchar(100), lumb_spin_levels varchar(100),
  lumb_spin_midline varchar(100), lumb_spondy_grade varchar(100), lumb_spondy_levels varchar(25),
  lumb_spondy_measurement varchar(15), lumb_spondy_state varchar(100), lumb_trans_antpost varchar(100),
  lumb_trans_measurement varchar(15), lumb_view_ap varchar(100), lumb_view_extension varchar(100),
  lumb_view_flexion varchar(100), lumb_view_lateral varchar(100), lumb_view_leftlat varchar(100),
  lumb_view_oblique varchar(100), lumb_view_rightlat varchar(100),
  closing_comments varchar(1000), opening_comments varchar(500), other_comments varchar(6000));

create table combo_box_items (combo_box_id int, item_text varchar(100), sequence_no int);
create table audit_log (
  audit_id serial primary key, screen_id int, patient_id int, case_id int, visit_id int, audit_text text,
  old_text text, table_name varchar(100), action varchar(100), type_code varchar(10),
  create_dt timestamp default localtimestamp);
