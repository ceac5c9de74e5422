-- Schema of the program's database, Resources/AlarmThresh.sdf beside the program. The build makes
-- that file from this script when there is none.
CREATE TABLE alrmDateFacs (alrmDate DATETIME, alrmFac NVARCHAR(300));
CREATE TABLE calcThreshFacs (fac NVARCHAR(300), thresh INT, perc FLOAT, stdDev FLOAT, minRecurr INT);
CREATE TABLE facDisambiguation (fac NVARCHAR(300) NOT NULL, facCount INT, facIndex INT);
CREATE TABLE guiDescs (label NVARCHAR(100) NOT NULL PRIMARY KEY, "Desc" NVARCHAR(4000));
CREATE TABLE rtpDateFacs (alrmDate DATETIME, fac NVARCHAR(300));
CREATE TABLE scratchAlarms (alrmDate DATETIME);
CREATE TABLE scratchThreshFreq (thresh INT NOT NULL PRIMARY KEY, numAlarms INT NOT NULL, perc FLOAT, stdev FLOAT, minRecurr INT);
CREATE TABLE sourceHeadings (colPos INT NOT NULL, colName NVARCHAR(100));
CREATE TABLE sourceType (dateCol INT NOT NULL, timeCol INT, facCol INT, countCol INT);
CREATE TABLE threshFacs (fac NVARCHAR(300) NOT NULL PRIMARY KEY, perc INT, stdDev FLOAT, minRecurr INT, thresh INT);
CREATE TABLE UserChoices (id INTEGER PRIMARY KEY AUTOINCREMENT, scanWindow INT, useCommonThresh BIT, sampleName BIT, resetType NVARCHAR(100), sourceDir NVARCHAR(4000), rptDir NVARCHAR(4000), srcLeaf NVARCHAR(100), lastFacIndex INT);
CREATE VIEW alrmDates AS SELECT DISTINCT alrmDate, alrmDate AS alrmDateString FROM alrmDateFacs;
CREATE VIEW rptDates AS SELECT DISTINCT alrmDate FROM rtpDateFacs;
CREATE VIEW rptCount AS SELECT COUNT(*) AS rptCountCol FROM rtpDateFacs;
INSERT INTO guiDescs (label, "Desc") VALUES
('MainMenu', 'Gather Data: choose a file of dated events (alarms) to analyze.'),
('InputFileForm', 'Tell the program how the chosen file is laid out, check the preview, then press Process.'),
('Thresh', 'Thresholds for one series: set a percentile, standard deviation, recurrence interval or threshold to see the alarm dates it gives.'),
('ThreshFac', 'Thresholds per spatial unit: step through the units and set each one''s threshold.'),
('ThreshCommFac', 'One threshold rule across all spatial units: choose a percentile, standard deviation or recurrence interval and press Update.'),
('Report', 'Create Report: save the thresholds and alarm dates as CSV files, one per spatial unit.'),
('BrowseFac', 'Every spatial unit''s threshold, with the alarm dates of the chosen unit.'),
('FileContentsLabel', 'The lines read from the file, with the date and time of each.'),
('ImpFileLabel', 'The file whose events are analyzed. Press Choose File to pick one.'),
('chkSamples', 'Check to pick a file from the sample data.'),
('lblErrs', 'Lines of the file whose date could not be read; they are left out.'),
('DelimiterLabel', 'The character that separates the columns of the file.'),
('HdrLabel', 'Whether the first line of the file holds column names.'),
('DateColLabel', 'The column that holds the date of each event.'),
('TimeColLabel', 'The column that holds the time of each event, if any.'),
('FacilityColLabel', 'The column that holds the spatial unit of each event, if any.'),
('CountColLabel', 'The column that holds a count of events, if any.'),
('FileNameLabel', 'The file being imported.'),
('ImportPopUpLabel', 'Set how the file is read, then press Process.'),
('lblImportDisplay', 'The first lines of the file as they are.'),
('lblSelDisp', 'The first lines of the file split into columns as chosen.'),
('lblAlarms', 'The dates on which the threshold raises an alarm, and how many there are.'),
('lblPercentile', 'The share of scan windows whose event count stays below the threshold.'),
('lblStdDev', 'How many standard deviations the threshold lies above the mean count.'),
('lblRecurrence', 'The average number of days between alarms.'),
('lblThresh', 'The number of events within the scan window that raises an alarm.'),
('lblCurrentFac', 'The spatial unit whose thresholds are shown.'),
('uxPercChoice', 'Set one percentile for every spatial unit.'),
('uxStdDevChoice', 'Set one standard deviation for every spatial unit.'),
('uxRecurrenceChoice', 'Set one recurrence interval for every spatial unit.'),
('lblNameFileLocation', 'The folder the report files were saved in.'),
('lblNameFileStatus', 'How many report files were saved.'),
('uxSpatialThreshLabel', 'The threshold of each spatial unit.');
