-- The student records that the student list screen reads.
CREATE TABLE records (
    sn INT,
    id NVARCHAR(50),
    name NVARCHAR(100),
    fname NVARCHAR(100),
    sex NVARCHAR(10),
    dob NVARCHAR(20),
    bgroup NVARCHAR(10),
    class NVARCHAR(20),
    section NVARCHAR(20),
    dept NVARCHAR(50),
    exp NVARCHAR(50),
    stat NVARCHAR(50),
    paddress NVARCHAR(200),
    pcontact NVARCHAR(50),
    gname NVARCHAR(100),
    gcontact NVARCHAR(50)
);
