-- Sample data for the example: one local agency, two clinics (one of them closed), a user with roles and
-- unit permissions in both, and the SystemParameter rows whose names the example passes to SecurityUtility.
INSERT INTO dbo.LocalAgency (ID, Name, Status) VALUES ('6f1c2a10-0000-4000-8000-000000000001', 'North County', 'A');

INSERT INTO dbo.Clinic (ID, LA_ID, FFClinicID, FFLocalAgencyID, Name, SeparateSnapshotIn, AutoDialerIn, ADMissedApptIn,
    ADFutureApptIn, AllowLogonIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, StatusEffectiveDt, StatusEndDt)
VALUES ('6f1c2a10-0000-4000-8000-000000000011', '6f1c2a10-0000-4000-8000-000000000001', 1, 7, 'Main Street Clinic', 0, 0, 0,
    0, 1, '6f1c2a10-0000-4000-8000-000000000021', '2020-01-01 00:00:00.000', '6f1c2a10-0000-4000-8000-000000000021',
    '2020-01-01 00:00:00.000', '2020-01-01 00:00:00.0000000 +00:00', NULL);
INSERT INTO dbo.Clinic (ID, LA_ID, FFClinicID, FFLocalAgencyID, Name, SeparateSnapshotIn, AutoDialerIn, ADMissedApptIn,
    ADFutureApptIn, AllowLogonIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, StatusEffectiveDt, StatusEndDt)
VALUES ('6f1c2a10-0000-4000-8000-000000000012', '6f1c2a10-0000-4000-8000-000000000001', 2, 7, 'River Road Clinic', 0, 0, 0,
    0, 1, '6f1c2a10-0000-4000-8000-000000000021', '2020-01-01 00:00:00.000', '6f1c2a10-0000-4000-8000-000000000021',
    '2020-01-01 00:00:00.000', '2020-01-01 00:00:00.0000000 +00:00', '2021-06-30 00:00:00.0000000 +00:00');

INSERT INTO dbo.StaffPerson (ID, UserID, FirstName, LastName, EncrAppPassword, PWLockedIn, LogonAttemptsNr, CacheNr, Status,
    InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, PWExpirationDt, LastLogonDt)
VALUES ('6f1c2a10-0000-4000-8000-000000000021', 'jsmith', 'Jane', 'Smith', 'x', 0, 0, 0, 'A',
    '6f1c2a10-0000-4000-8000-000000000021', '2020-01-01 00:00:00.000', '6f1c2a10-0000-4000-8000-000000000021',
    '2020-01-01 00:00:00.000', '2030-01-01 00:00:00.0000000 +00:00', '2020-01-01 00:00:00.0000000 +00:00');

INSERT INTO dbo.ClinicStaff (ID, StfP_ID, Cln_ID) VALUES ('6f1c2a10-0000-4000-8000-000000000031', '6f1c2a10-0000-4000-8000-000000000021', '6f1c2a10-0000-4000-8000-000000000011');
INSERT INTO dbo.ClinicStaff (ID, StfP_ID, Cln_ID) VALUES ('6f1c2a10-0000-4000-8000-000000000032', '6f1c2a10-0000-4000-8000-000000000021', '6f1c2a10-0000-4000-8000-000000000012');

INSERT INTO dbo.Role (ID, Name, Status) VALUES ('6f1c2a10-0000-4000-8000-000000000041', 'Clerk', 'A');
INSERT INTO dbo.Role (ID, Name, Status) VALUES ('6f1c2a10-0000-4000-8000-000000000042', 'Nutritionist', 'A');
INSERT INTO dbo.ClinicStaffRole (ID, ClnStfp_ID, Role_ID, Status) VALUES ('6f1c2a10-0000-4000-8000-000000000051', '6f1c2a10-0000-4000-8000-000000000031', '6f1c2a10-0000-4000-8000-000000000041', 'A');
INSERT INTO dbo.ClinicStaffRole (ID, ClnStfp_ID, Role_ID, Status) VALUES ('6f1c2a10-0000-4000-8000-000000000052', '6f1c2a10-0000-4000-8000-000000000031', '6f1c2a10-0000-4000-8000-000000000042', 'A');
INSERT INTO dbo.ClinicStaffRole (ID, ClnStfp_ID, Role_ID, Status) VALUES ('6f1c2a10-0000-4000-8000-000000000053', '6f1c2a10-0000-4000-8000-000000000032', '6f1c2a10-0000-4000-8000-000000000041', 'A');

INSERT INTO dbo.Unit (ID, Name, BusinessServiceCd, TodayIn, DisconnectedIn, TaskIn) VALUES ('6f1c2a10-0000-4000-8000-000000000061', 'Appointments', 'APPT', 1, 0, 0);
INSERT INTO dbo.Unit (ID, Name, BusinessServiceCd, TodayIn, DisconnectedIn, TaskIn) VALUES ('6f1c2a10-0000-4000-8000-000000000062', 'Certification', 'CERT', 0, 0, 1);
INSERT INTO dbo.UnitPermission (ID, Unit_ID, Role_ID, ClinicNewIn, ClinicEditIn, ClinicViewIn) VALUES ('6f1c2a10-0000-4000-8000-000000000071', '6f1c2a10-0000-4000-8000-000000000061', '6f1c2a10-0000-4000-8000-000000000041', 1, 1, 1);
INSERT INTO dbo.UnitPermission (ID, Unit_ID, Role_ID, ClinicNewIn, ClinicEditIn, ClinicViewIn) VALUES ('6f1c2a10-0000-4000-8000-000000000072', '6f1c2a10-0000-4000-8000-000000000062', '6f1c2a10-0000-4000-8000-000000000042', 0, 0, 1);

INSERT INTO dbo.SystemParameter (Name, integerValue, characterValue) VALUES ('NumberOfAttempts', 3, NULL);
INSERT INTO dbo.SystemParameter (Name, integerValue, characterValue) VALUES ('NumberOfHoursAfterPasswordChange', 24, NULL);
INSERT INTO dbo.SystemParameter (Name, integerValue, characterValue) VALUES ('NumberOfDaysPasswordExpires', 90, NULL);
INSERT INTO dbo.SystemParameter (Name, integerValue, characterValue) VALUES ('NumberOfDaysPasswordValid', 7, NULL);
INSERT INTO dbo.SystemParameter (Name, integerValue, characterValue) VALUES ('TokenServiceURL', NULL, 'http://127.0.0.1:8080/token');
