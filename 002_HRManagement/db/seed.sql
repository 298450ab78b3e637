-- seed.sql: the rows a first login needs (SCHEMA.md section 5): the admin account in Admin1,
-- its UserC row, its permission row (all flags '1') and the Attend row with ID 1.
-- Load after schema.sql into the database dbo.

INSERT INTO UserC (User_ID, Name, Status, Department, Profession, Branch)
  VALUES ('admin', 'Administrator', 'Active', 'Administration', 'Administrator', 'Main');
INSERT INTO permission VALUES ('admin',                       -- User_ID + 28 flags, in column order
  '1','1','1','1','1','1','1','1','1','1','1','1','1','1',
  '1','1','1','1','1','1','1','1','1','1','1','1','1','1');
INSERT INTO Attend (ID, Auto, Manual) VALUES (1, '1', '0');   -- values are a guess; only non-NULL text matters
INSERT INTO Admin1 (User_Type, User_ID, Password) VALUES ('Admin', 'admin', 'admin');  -- guess (login table)
