CREATE TABLE tblQBPayCodes (
    ptrPayType DOUBLE PRIMARY KEY,
    QBRegPayCode TEXT,
    QBOT1PayCode TEXT,
    QBOT2PayCode TEXT,
    QBOT3PayCode TEXT,
    QBVacPayCode TEXT,
    QBSickPayCode TEXT,
    QBHolPayCode TEXT,
    QBPTOPayCode TEXT,
    QBJuryPayCode TEXT,
    QBBereavementPayCode TEXT,
    QBSalaryPayCode TEXT,
    QBBonusPayCode TEXT
);
