-- The database table that uContacts shows and saves.
CREATE TABLE IF NOT EXISTS "tbl contacts" (
    "ContactID" serial PRIMARY KEY,
    "Full Name" text,
    "Company" text,
    "Cell Phone" text,
    "E-mail" text,
    "Adress" text,
    "Website" text,
    "Last Call" date NOT NULL
);
