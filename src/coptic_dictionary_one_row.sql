CREATE TABLE [coptic dictionary one row 1 Query] (
    ID INTEGER PRIMARY KEY,
    [Coptic_ Word] TEXT,
    Pronounced TEXT,
    English_Alphabet TEXT,
    English_Alphabet_2 TEXT,
    Word_Kind TEXT,
    Word_Gender TEXT,
    Word_Root TEXT,
    Meaning TEXT
);
INSERT INTO [coptic dictionary one row 1 Query] ([Coptic_ Word], Pronounced, English_Alphabet, English_Alphabet_2, Word_Kind, Word_Gender, Word_Root, Meaning) VALUES
    ('ⲛⲟⲩϯ', 'نوتي', 'nouti', 'noute', 'اسم', 'مذكر', 'مصري', 'الله'),
    ('ⲣⲱⲙⲓ', 'رومي', 'romi', 'rome', 'اسم', 'مذكر', 'مصري', 'إنسان'),
    ('ⲙⲱⲟⲩ', 'مو', 'mwou', 'moou', 'اسم', 'مذكر', 'مصري', 'ماء'),
    ('ⲟⲩⲱⲓⲛⲓ', 'أوويني', 'ouwini', 'ouoein', 'اسم', 'مذكر', 'مصري', 'نور'),
    ('ⲥϩⲓⲙⲓ', 'سهيمي', 'shimi', 'shime', 'اسم', 'مؤنث', 'مصري', 'امرأة'),
    ('ⲥⲱⲧⲉⲙ', 'سوتيم', 'sotem', 'sotm', 'فعل', NULL, 'مصري', 'يسمع'),
    ('ⲯⲩⲭⲏ', 'إبسيشي', 'psyche', 'epsikhi', 'اسم', 'مؤنث', 'يوناني', 'نفس');
