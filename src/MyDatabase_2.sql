-- Schema of the program's database, applied when the database file is new.
-- Scores and marker positions are kept as text: Mono's bindings can't turn an empty text box
-- into an empty number, so a form with one could never be closed.
CREATE TABLE [Εισαγωγή Μαθητών] (
    [Κωδικός μαθητή] TEXT PRIMARY KEY,
    [Επώνυμο] TEXT, [Όνομα] TEXT, [Πατρώνυμο] TEXT, [Τάξη] TEXT, [Φωτο] BLOB, [Email] TEXT, [Phone] TEXT,
    [Lesson 1] TEXT, [Period A1] TEXT, [Period B1] TEXT, [Period C1] TEXT, [Final Exams 1] TEXT, [Final Grade 1] TEXT,
    [Lesson 2] TEXT, [Period A2] TEXT, [Period B2] TEXT, [Period C2] TEXT, [Final Exams 2] TEXT, [Final Grade 2] TEXT,
    [Lesson 3] TEXT, [Period A3] TEXT, [Period B3] TEXT, [Period C3] TEXT, [Final Exams 3] TEXT, [Final Grade 3] TEXT
);
CREATE TABLE [Εισαγωγή εξέτασης] (
    [Κωδικός εξέτασης] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Κωδικός μαθητή] TEXT, [Επώνυμο] TEXT, [Όνομα] TEXT, [Ημερομηνία] DATETIME, [Ενότητα] TEXT, [Ομάδα] TEXT,
    [Σωστό-Λάθος] TEXT, [Αντιστοίχηση] TEXT, [Επιλογή σωστού] TEXT, [Συμπλήρωση κενού] TEXT,
    [Φωτοκουίζ 1] TEXT, [Φωτοκουίζ 2] TEXT,
    [Προφορική εξέταση] TEXT, [Γραπτό διαγώνισμα] TEXT, [Γραπτό τέστ] TEXT
);
CREATE TABLE [Ασκήσεις Σωστού-Λάθους] (
    [Κωδικός] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ενότητα] TEXT, [Ομάδα] TEXT,
    [Ερώτηση 1] TEXT, [Ερώτηση 2] TEXT, [Ερώτηση 3] TEXT, [Ερώτηση 4] TEXT,
    [Απάντηση 1] BOOLEAN NOT NULL DEFAULT 0, [Απάντηση 2] BOOLEAN NOT NULL DEFAULT 0, [Απάντηση 3] BOOLEAN NOT NULL DEFAULT 0, [Απάντηση 4] BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE [Ασκήσεις αντιστοίχησης] (
    [Κωδικός άσκησης] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ενότητα] TEXT, [Ομάδα] TEXT,
    [Πρόταση 1] TEXT, [Πρόταση 2] TEXT, [Πρόταση 3] TEXT, [Πρόταση 4] TEXT, [Πρόταση 5] TEXT,
    [Πρόταση Α] TEXT, [Πρόταση Β] TEXT, [Πρόταση Γ] TEXT, [Πρόταση Δ] TEXT, [Πρόταση Ε] TEXT,
    [Απάντηση Α] TEXT, [Απάντηση Β] TEXT, [Απάντηση Γ] TEXT, [Απάντηση Δ] TEXT, [Απάντηση Ε] TEXT
);
CREATE TABLE [Ασκήσεις επιλογής του σωστού] (
    [Κωδικός  ερώτησης] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ενότητα] TEXT, [Ομάδα] TEXT,
    [Ερώτηση 1] TEXT, [Απάντηση 1α] TEXT, [Απάντηση 1β] TEXT, [Απάντηση 1γ] TEXT, [Απάντηση 1δ] TEXT,
    [Έλεγχος 1α] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 1β] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 1γ] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 1δ] BOOLEAN NOT NULL DEFAULT 0,
    [Ερώτηση 2] TEXT, [Απάντηση 2α] TEXT, [Απάντηση 2β] TEXT, [Απάντηση 2γ] TEXT, [Απάντηση 2δ] TEXT,
    [Έλεγχος 2α] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 2β] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 2γ] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 2δ] BOOLEAN NOT NULL DEFAULT 0,
    [Ερώτηση 3] TEXT, [Απάντηση 3α] TEXT, [Απάντηση 3β] TEXT, [Απάντηση 3γ] TEXT, [Απάντηση 3δ] TEXT,
    [Έλεγχος 3α] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 3β] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 3γ] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 3δ] BOOLEAN NOT NULL DEFAULT 0,
    [Ερώτηση 4] TEXT, [Απάντηση 4α] TEXT, [Απάντηση 4β] TEXT, [Απάντηση 4γ] TEXT, [Απάντηση 4δ] TEXT,
    [Έλεγχος 4α] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 4β] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 4γ] BOOLEAN NOT NULL DEFAULT 0, [Έλεγχος 4δ] BOOLEAN NOT NULL DEFAULT 0
);
CREATE TABLE [Ασκήσεις συμπλήρωσης κενού] (
    [Κωδικός άσκησης] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ενότητα] TEXT, [Ομάδα] TEXT,
    [Ερώτηση 1] TEXT, [Ερώτηση 2] TEXT, [Ερώτηση 3] TEXT, [Ερώτηση 4] TEXT, [Ερώτηση 5] TEXT,
    [Απάντηση 1] TEXT, [Απάντηση 2] TEXT, [Απάντηση 3] TEXT, [Απάντηση 4] TEXT, [Απάντηση 5] TEXT
);
CREATE TABLE [Ασκήσεις Φωτοκουίζ 1] (
    [Κωδικός] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ενότητα] TEXT, [Ομάδα] TEXT,
    [Φωτο1] BLOB, [Φωτο2] BLOB, [Φωτο3] BLOB, [Φωτο4] BLOB,
    [Όνομα1] TEXT, [Όνομα2] TEXT, [Όνομα3] TEXT, [Όνομα4] TEXT,
    [Κενό1] TEXT, [Κενό2] TEXT, [Κενό3] TEXT, [Κενό4] TEXT,
    [Απάντηση1] TEXT, [Απάντηση2] TEXT, [Απάντηση3] TEXT, [Απάντηση4] TEXT, [Απάντηση5] TEXT
);
CREATE TABLE [Φωτοκουίζ 2] (
    [Κωδικός] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ενότητα] TEXT, [Ομάδα] TEXT, [Εικόνα] BLOB, [Όνομα εικόνας] TEXT,
    [Απάντηση1] TEXT, [Απάντηση2] TEXT, [Απάντηση3] TEXT, [Απάντηση4] TEXT, [Απάντηση5] TEXT,
    [Κενό1] TEXT, [Κενό2] TEXT, [Κενό3] TEXT, [Κενό4] TEXT, [Κενό5] TEXT,
    [PosX1] TEXT, [PosY1] TEXT, [PosX2] TEXT, [PosY2] TEXT, [PosX3] TEXT,
    [PosY3] TEXT, [PosX4] TEXT, [PosY4] TEXT, [PosX5] TEXT, [PosY5] TEXT
);
