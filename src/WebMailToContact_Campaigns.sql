-- Schema of WebMailToContact_Campaigns.mdb (My.Settings.WebMailToContact_CampaignsConnectionString):
-- the workflow steps of each profile (ActivityDefinitions, CampaignName = profile name) and the
-- steps applied to new contacts (AppliedActivities). Made by the build with sqlite3 when the file
-- does not exist yet. Jet type names; LongText is Jet's Memo. A YesNo is never Null in Jet, so a
-- Null written to one becomes 0 (No). ActivityID and CampaignID are the AutoNumbers.
CREATE TABLE ActivityDefinitions (
    ActivityID INTEGER PRIMARY KEY AUTOINCREMENT,
    CampaignName Text(255),
    ActivityName Text(255),
    ActivityType Long,
    DaysOut Long,
    Description LongText,
    TemplateID Long,
    AutomaticallySendEM YesNo NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Reminder Text(50),
    StartTime Text(50),
    EmailSubject Text(255)
);
CREATE TABLE AppliedActivities (
    CampaignID INTEGER PRIMARY KEY AUTOINCREMENT,
    CampaignName Text(255),
    ActivityName Text(255),
    ActivityDesc LongText,
    DueStartDate DateTime,
    TemplateID Long,
    AppliedDate DateTime,
    Status Text(50),
    SendEmImmed YesNo NOT NULL ON CONFLICT REPLACE DEFAULT 0,
    Fname Text(255),
    LName Text(255),
    eMail Text(255),
    eMailSubject Text(255),
    lastUpdateToData DateTime,
    ActivityType Text(50)
);
