-- The GALVAZO database's person table, with the rules that GALVAZODataSet declares.
CREATE TABLE IF NOT EXISTS person (
    id serial PRIMARY KEY,
    name varchar(50) NOT NULL,
    fathername varchar(50) NOT NULL,
    address varchar(50) NOT NULL,
    marks integer NOT NULL,
    rollno integer NOT NULL,
    qualification varchar(50) NOT NULL
);
