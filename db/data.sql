-- Reference rows of the practice database (PostgreSQL 15); load after schema.sql.
-- Body areas of the 928x576 picture (front figure around x 232, back figure around x 696).
-- Poly: x,y pairs; Rect: x1,y1,x2,y2; circle: cx,cy,r. location_options/default_location: L,R,B,C;
-- body_side: F (Anterior) or B (Posterior). 1000-1002 are the general areas of the other list.
insert into image_areas (image_id, image_areas_id, description, coordinates, selected_color, tooltip_text, shape,
  location_options, default_location, body_side, status, row_version) values
  (1, 1, 'Head', '232,60,40', -65536, 'Head', 'circle', 'L,R,B,C', 'C', 'F', 'Active', 1),
  (1, 2, 'Neck', '676,105,716,140', -65536, 'Neck', 'Rect', 'L,R,B,C', 'C', 'B', 'Active', 1),
  (1, 3, 'Chest', '187,150,277,240', -65536, 'Chest', 'Rect', 'L,R,B,C', 'C', 'F', 'Active', 1),
  (1, 4, 'Upper Back', '651,150,741,240', -65536, 'Upper Back', 'Rect', 'L,R,B,C', 'C', 'B', 'Active', 1),
  (1, 5, 'Low Back', '651,250,741,250,736,320,656,320', -65536, 'Low Back', 'Poly', 'L,R,B,C', 'C', 'B', 'Active', 1),
  (1, 6, 'Right Shoulder', '147,140,187,140,187,180,142,175', -65536, 'Right Shoulder', 'Poly', 'R', 'R', 'F', 'Active', 1),
  (1, 7, 'Left Shoulder', '277,140,317,140,322,175,277,180', -65536, 'Left Shoulder', 'Poly', 'L', 'L', 'F', 'Active', 1),
  (1, 8, 'Right Knee', '212,430,18', -65536, 'Right Knee', 'circle', 'R', 'R', 'F', 'Active', 1),
  (1, 9, 'Left Knee', '252,430,18', -65536, 'Left Knee', 'circle', 'L', 'L', 'F', 'Active', 1),
  (1, 1000, 'Dizziness', null, -65536, 'Dizziness', null, null, null, null, 'Active', 1),
  (1, 1001, 'Arthritis', null, -65536, 'Arthritis', null, null, null, null, 'Active', 1),
  (1, 1002, 'Fatigue', null, -65536, 'Fatigue', null, null, null, null, 'Active', 1);

-- Check-box options; option_type is the group name the screen compares. option_type_id / 10 is the group.
insert into image_option_types (option_type_id, option_type, description) values
  (11, 'Specifics', 'Stiffness'), (12, 'Specifics', 'Spasm'), (13, 'Specifics', 'Tenderness'), (14, 'Specifics', 'Swelling'),
  (21, 'Pallative', 'Rest'), (22, 'Pallative', 'Ice'), (23, 'Pallative', 'Heat'), (24, 'Pallative', 'Stretching'),
  (31, 'Provocative', 'Sitting'), (32, 'Provocative', 'Standing'), (33, 'Provocative', 'Walking'), (34, 'Provocative', 'Lifting'),
  (41, 'Quality', 'Sharp'), (42, 'Quality', 'Dull'), (43, 'Quality', 'Aching'), (44, 'Quality', 'Burning'),
  (51, 'Radiating', 'Into the arm'), (52, 'Radiating', 'Into the leg'), (53, 'Radiating', 'Into the shoulder'), (54, 'Radiating', 'Into the head'),
  (61, 'Timing', 'Morning'), (62, 'Timing', 'Evening'), (63, 'Timing', 'Night'), (64, 'Timing', 'All day'),
  (71, 'Side Effects', 'Headache'), (72, 'Side Effects', 'Nausea'), (73, 'Side Effects', 'Loss of sleep'), (74, 'Side Effects', 'Numbness'),
  (81, 'Site', 'Local'), (82, 'Site', 'Diffuse'), (83, 'Site', 'Deep'), (84, 'Site', 'Superficial');

-- One option group (option_id = area * 10 + group) per area and group, holding every option of that group.
-- Area -1 holds the options of the conditions users add (ids <= 0).
insert into image_areas_options (option_id, description)
select a.image_areas_id * 10 + g.grp, a.description || ' - ' || g.option_type
from (select image_areas_id, description from image_areas union all select -1, 'Added condition') a,
     (select distinct option_type_id / 10 as grp, option_type from image_option_types) g;
insert into image_areas_options_types (image_areas_id, option_id, option_type_id, sequence_no)
select a.image_areas_id, a.image_areas_id * 10 + t.option_type_id / 10, t.option_type_id, t.option_type_id % 10
from (select image_areas_id from image_areas union all select -1) a, image_option_types t;

insert into visit_type (visit_type_id, description) values
  (1, 'Initial Exam'), (2, 'Re-Exam'), (3, 'Treatment'), (4, 'Final Exam');

-- Drop-down lists by ZComboBoxId.
insert into combo_box_items (combo_box_id, item_text, sequence_no) values
  (-23, 'Symptom', 1), (-23, 'Condition', 2),
  (-28, 'Anterior', 1), (-28, 'Posterior', 2),
  (-24, 'Mild', 1), (-24, 'Moderate', 2), (-24, 'Severe', 3),
  (-62, 'Left', 1), (-62, 'Right', 2), (-62, 'Anterior', 3), (-62, 'Posterior', 4);
insert into combo_box_items (combo_box_id, item_text, sequence_no)
select -25, 'C' || n, n from generate_series(1, 7) n
union all select -3, 'T' || n, n from generate_series(1, 12) n
union all select -6, 'L' || n, n from generate_series(1, 5) n;
