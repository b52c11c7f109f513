-- Schema of WebMailToContact_Templates.mdb (My.Settings.WebMailToContact_TemplatesConnectionString):
-- the e-mail templates. Made by the build with sqlite3 when the file does not exist yet.
-- Jet type names; LongText is Jet's Memo. TemplateID is the AutoNumber.
CREATE TABLE Templates (
    TemplateName Text(150) NOT NULL UNIQUE,
    Category Text(50),
    CategoryLevel2 Text(50),
    Subject Text(50),
    HTML LongText,
    TemplateID INTEGER PRIMARY KEY AUTOINCREMENT
);
