-- Default.mdb: the program's database as a SQLite file (made at build by BabyMonitor.vbproj with sqlite3).
-- Column types follow the typed DataSets and the designer's parameters (declared types decide the .NET type
-- that Mono.Data.Sqlite returns: INT Int32, INTEGER Int64, DOUBLE Double, DATETIME DateTime, BIT Boolean,
-- BLOB Byte()). Text compares case-insensitively, as in Jet. Dates are stored as 'yyyy-MM-dd HH:mm:ss'.

CREATE TABLE tblMyDetails (ID INTEGER PRIMARY KEY AUTOINCREMENT, forename TEXT COLLATE NOCASE,
  other_forenames TEXT COLLATE NOCASE, surname TEXT COLLATE NOCASE, date_of_birth DATETIME, current_weight INT,
  hospital_born TEXT COLLATE NOCASE, current_height INT, mother TEXT COLLATE NOCASE, father TEXT COLLATE NOCASE,
  sex TEXT COLLATE NOCASE, current_picture TEXT COLLATE NOCASE, address TEXT COLLATE NOCASE,
  doctor TEXT COLLATE NOCASE, doctor_address TEXT COLLATE NOCASE, parent_address TEXT COLLATE NOCASE,
  media_directory TEXT COLLATE NOCASE, reminder_file TEXT COLLATE NOCASE, reminder_mins INT, feed_hours INT,
  feed_mins INT, set_reminders BIT, feed_type TEXT COLLATE NOCASE);

CREATE TABLE tblBaby (ID INTEGER PRIMARY KEY AUTOINCREMENT, amount DOUBLE, candour_after TEXT COLLATE NOCASE,
  candour_before TEXT COLLATE NOCASE, feed_time DATETIME, feed_day DATETIME, wet TEXT COLLATE NOCASE,
  dirty TEXT COLLATE NOCASE, time_from_last_feed INT, feed_type TEXT COLLATE NOCASE, breast TEXT COLLATE NOCASE,
  solid_id INT, solid_hit TEXT COLLATE NOCASE, solid_name TEXT COLLATE NOCASE);

CREATE TABLE tblSolids (ID INTEGER PRIMARY KEY AUTOINCREMENT, solid_name TEXT COLLATE NOCASE);

CREATE TABLE tblNappy (ID INTEGER PRIMARY KEY AUTOINCREMENT, wet TEXT COLLATE NOCASE, dirty TEXT COLLATE NOCASE,
  nappy_time DATETIME, disposition TEXT COLLATE NOCASE, texture TEXT COLLATE NOCASE, comments TEXT COLLATE NOCASE,
  cream1 TEXT COLLATE NOCASE, cream2 TEXT COLLATE NOCASE, cream3 TEXT COLLATE NOCASE, cream4 TEXT COLLATE NOCASE,
  cream5 TEXT COLLATE NOCASE, cream6 TEXT COLLATE NOCASE, nappytype TEXT COLLATE NOCASE,
  rash_status TEXT COLLATE NOCASE);

CREATE TABLE tblSleep (ID INTEGER PRIMARY KEY AUTOINCREMENT, type_of_sleep TEXT COLLATE NOCASE, hour_of_sleep INT,
  sleep_date DATETIME);

CREATE TABLE tblDaily (ID INTEGER PRIMARY KEY AUTOINCREMENT, day_no DATETIME, weight INT,
  mum_breakfast TEXT COLLATE NOCASE, mum_lunch TEXT COLLATE NOCASE, mum_dinner TEXT COLLATE NOCASE,
  hot_or_warm TEXT COLLATE NOCASE, picture BLOB, actual_date DATETIME, feeding_notes TEXT COLLATE NOCASE,
  behaviour_notes TEXT COLLATE NOCASE, misc_notes TEXT COLLATE NOCASE, mum_notes TEXT COLLATE NOCASE,
  dad_notes TEXT COLLATE NOCASE, climate TEXT COLLATE NOCASE, disposition_general TEXT COLLATE NOCASE,
  hours_slept INT, hours_crying INT, daily_caption TEXT COLLATE NOCASE, daily_notes TEXT COLLATE NOCASE,
  daily_activities TEXT COLLATE NOCASE, picture_path TEXT COLLATE NOCASE, length DOUBLE,
  diary_entry TEXT COLLATE NOCASE);

CREATE TABLE tblMeasure (ID INTEGER PRIMARY KEY AUTOINCREMENT, length DOUBLE, weight DOUBLE, head DOUBLE,
  date_of_measure DATETIME, comment TEXT COLLATE NOCASE);

CREATE TABLE tblTasks (ID INTEGER PRIMARY KEY AUTOINCREMENT, description TEXT COLLATE NOCASE, due_date DATETIME,
  complete TEXT COLLATE NOCASE, comment TEXT COLLATE NOCASE, medical_id INT, end_date DATETIME, reminder BIT,
  reminder_played TEXT COLLATE NOCASE);

CREATE TABLE tblMedicine (ID INTEGER PRIMARY KEY AUTOINCREMENT, description TEXT COLLATE NOCASE,
  complete TEXT COLLATE NOCASE, comment TEXT COLLATE NOCASE, date_of_purchase DATETIME,
  instructions TEXT COLLATE NOCASE);

CREATE TABLE tblMedicineApplication (ID INTEGER PRIMARY KEY AUTOINCREMENT, medicine_id INT, hour INT,
  application_type TEXT COLLATE NOCASE, comment TEXT COLLATE NOCASE, time_applied DATETIME);

CREATE TABLE tblMedical (ID INTEGER PRIMARY KEY AUTOINCREMENT, med_description TEXT COLLATE NOCASE, med_date DATETIME,
  care_centre TEXT COLLATE NOCASE, results TEXT COLLATE NOCASE, medication TEXT COLLATE NOCASE,
  follow_up_date DATETIME, follow_up_instructions TEXT COLLATE NOCASE, doctor TEXT COLLATE NOCASE);

CREATE TABLE tblImmunisation (ID INTEGER PRIMARY KEY AUTOINCREMENT, age_due TEXT COLLATE NOCASE,
  description TEXT COLLATE NOCASE, date_due DATETIME, date_given DATETIME, comments TEXT COLLATE NOCASE);

CREATE TABLE tblContacts (ID INTEGER PRIMARY KEY AUTOINCREMENT, contact_name TEXT COLLATE NOCASE,
  contact_address TEXT COLLATE NOCASE, contact_phone TEXT COLLATE NOCASE, contact_mobile TEXT COLLATE NOCASE,
  contact_email TEXT COLLATE NOCASE, contact_im TEXT COLLATE NOCASE, contact_details TEXT COLLATE NOCASE,
  birthday DATETIME);

CREATE TABLE tblGiftEvent (ID INTEGER PRIMARY KEY AUTOINCREMENT, event_date DATETIME,
  event_description TEXT COLLATE NOCASE, attendees TEXT COLLATE NOCASE, photo_album INT);

CREATE TABLE tblGifts (ID INTEGER PRIMARY KEY AUTOINCREMENT, gift_from TEXT COLLATE NOCASE, date_received DATETIME,
  gift_description TEXT COLLATE NOCASE, image_path TEXT COLLATE NOCASE, event_id INT);

CREATE TABLE tblAlbum (ID INTEGER PRIMARY KEY AUTOINCREMENT, item TEXT COLLATE NOCASE, item_type TEXT COLLATE NOCASE,
  file_ref TEXT COLLATE NOCASE, comment TEXT COLLATE NOCASE, comment_2 TEXT COLLATE NOCASE, album_date DATETIME,
  date_added DATETIME, location TEXT COLLATE NOCASE);

-- The program sets tblGallery's ID itself (highest ID plus one).
CREATE TABLE tblGallery (ID INT PRIMARY KEY, caption TEXT COLLATE NOCASE, comment TEXT COLLATE NOCASE,
  date_of_media DATETIME, category TEXT COLLATE NOCASE, milestone TEXT COLLATE NOCASE,
  photographer TEXT COLLATE NOCASE, tag TEXT COLLATE NOCASE, path TEXT COLLATE NOCASE, date_added DATETIME,
  album INT, media_type TEXT COLLATE NOCASE);

CREATE TABLE tblMediaTag (ID INTEGER PRIMARY KEY AUTOINCREMENT, gallery_id INT, tag TEXT COLLATE NOCASE);

CREATE TABLE tblMediaType (extension TEXT COLLATE NOCASE, file_type TEXT COLLATE NOCASE,
  PRIMARY KEY (extension, file_type));

CREATE TABLE tblTag (tag TEXT COLLATE NOCASE PRIMARY KEY);

-- Growth reference curves: the columns only, no reference figures ship with them.
CREATE TABLE tblGrowthData (month_ TEXT COLLATE NOCASE, p5 DOUBLE, p15 DOUBLE, p25 DOUBLE, p50 DOUBLE, p75 DOUBLE,
  p85 DOUBLE, p95 DOUBLE);
CREATE TABLE tblDailyGrowthHeightGirl (Day INT, P1 DOUBLE, P3 DOUBLE, P15 DOUBLE, P50 DOUBLE, P85 DOUBLE, P97 DOUBLE, P99 DOUBLE);
CREATE TABLE tblDailyGrowthHeightBoy (Day INT, P1 DOUBLE, P3 DOUBLE, P15 DOUBLE, P50 DOUBLE, P85 DOUBLE, P97 DOUBLE, P99 DOUBLE);
CREATE TABLE tblDailyWeightGirl (Day INT, P1 DOUBLE, P3 DOUBLE, P15 DOUBLE, P50 DOUBLE, P85 DOUBLE, P97 DOUBLE, P99 DOUBLE);
CREATE TABLE tblDailyWeightBoy (Day INT, P1 DOUBLE, P3 DOUBLE, P15 DOUBLE, P50 DOUBLE, P85 DOUBLE, P97 DOUBLE, P99 DOUBLE);
CREATE TABLE tblDailyHeadGirl (Day INT, P1 DOUBLE, P3 DOUBLE, P15 DOUBLE, P50 DOUBLE, P85 DOUBLE, P97 DOUBLE, P99 DOUBLE);
CREATE TABLE tblDailyHeadBoy (Day INT, P1 DOUBLE, P3 DOUBLE, P15 DOUBLE, P50 DOUBLE, P85 DOUBLE, P97 DOUBLE, P99 DOUBLE);

-- The rows the program needs: the baby's details (Form1_Load reads Rows(0)) and the media types that the import maps.
INSERT INTO tblMyDetails (forename, other_forenames, surname, date_of_birth, current_weight, hospital_born,
  current_height, mother, father, sex, current_picture, address, doctor, doctor_address, parent_address,
  media_directory, reminder_file, reminder_mins, feed_hours, feed_mins, set_reminders, feed_type)
VALUES ('Baby', '', 'Baby', '2026-01-01 08:00:00', 3500, 'Hospital', 50, 'Mother', 'Father', 'Female', '', '',
  '', '', '', '', '', 15, 3, 0, 0, 'BottleF');

INSERT INTO tblMediaType (extension, file_type) VALUES ('.jpg', 'Image'), ('.jpeg', 'Image'), ('.bmp', 'Image'),
  ('.png', 'Image'), ('.avi', 'Video'), ('.mp4', 'Video');
