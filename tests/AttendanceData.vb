''' <summary>
''' Two people in two units, punching on two days, loaded once into the database that
''' scripts/start-db.sh starts. Some punches are inserted out of time order on purpose.
''' </summary>
Public Class AttendanceData
    ''' <summary>
    ''' xUnit builds this fixture once for ReportTests, before its first test. The deletes run first
    ''' so that every run starts from these rows alone. The connection string comes from the
    ''' program's config file through VELSANIA_Function, so the tests use the database the reports
    ''' read.
    ''' </summary>
    Public Sub New()
        Using connection As New Npgsql.NpgsqlConnection(New RalveZa.VELSANIA_Function().SQL_Connection)
            connection.Open()
            ' Values go in by column position. Machine M02 has no ZFP_Machine row, which
            ' rpt_DataTime prints as "M02 - ". For 02/12, Tmp2 holds three times but
            ' ZFP_TimeFinger holds one punch, so a count of 3 or 1 shows which table a report
            ' read.
            Using command As New Npgsql.NpgsqlCommand(
                "DELETE FROM ZFP_TimeFinger; DELETE FROM ZFP_Person; DELETE FROM ZFP_Machine; DELETE FROM ZFP_TimeFingerTmp2;
                 INSERT INTO ZFP_Machine VALUES ('M01', 'Front door');
                 INSERT INTO ZFP_Person VALUES
                    ('P001', 'C001', 'สมชาย', 'ใจดี', 'Somchai', 'Jaidee', 'Office'),
                    ('P002', 'C002', 'สมหญิง', 'รักงาน', 'Somying', 'Rakngan', 'Factory');
                 INSERT INTO ZFP_TimeFinger VALUES
                    ('C002', '2026-12-01 17:00:00', 'M01', 'Out', 'Finger', 36.4, 'Yes'),
                    ('C001', '2026-12-01 08:00:15', 'M01', 'In', 'Finger', 36.5, 'Yes'),
                    ('C002', '2026-12-01 07:55:00', 'M01', 'In', 'Card', 36.6, 'No'),
                    ('C001', '2026-12-01 17:05:30', 'M01', 'Out', 'Face', 36.7, 'Yes'),
                    ('C002', '2026-12-01 12:00:00', 'M02', 'Out', 'Finger', 36.8, 'Yes'),
                    ('C001', '2026-12-02 08:10:00', 'M01', 'In', 'Finger', 36.9, 'Yes');
                 INSERT INTO ZFP_TimeFingerTmp2 (Cmb1NameT, PersonCode, FnameT, LnameT, FnameE, LnameE, TimeInoutT, Time1, Time2, Time3, CountT) VALUES
                    ('Office', 'P001', 'สมชาย', 'ใจดี', 'Somchai', 'Jaidee', '2026-12-01', '2026-12-01 08:00:15', '2026-12-01 17:05:30', NULL, 2),
                    ('Office', 'P001', 'สมชาย', 'ใจดี', 'Somchai', 'Jaidee', '2026-12-02', '2026-12-02 08:10:00', '2026-12-02 12:00:00', '2026-12-02 17:00:00', 3);",
                connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
