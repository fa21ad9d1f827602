Imports System.IO

''' <summary>Na de export start King Jobs (hier de stand-in uit stubs/) en toont frmKingJobsLog het logbestand.</summary>
Public Class KingJobsTests

    ' Exporteert twee kostenplaatsen met King Jobs aan en geeft de logtekst en of "mogelijk oud" zichtbaar was.
    Private Function Exporteer(ByVal runner As String, ByVal logVooraf As String) As Tuple(Of String, String, Boolean)
        ' Two data rows, 100 and 200, so King Jobs is expected to report 2 records.
        Dim scherm = Begin("Kostenplaatsen", {"Nummer"}, {100}, {200})
        Koppel(scherm, "KP_NUMMER", "Nummer")
        Dim log = scherm.SaveFileLocation & "kingjobs.log"
        If logVooraf IsNot Nothing Then
            File.WriteAllText(log, logVooraf)
            ' Backdates the prewritten log by five minutes so it is older than the export that
            ' follows.
            File.SetLastWriteTime(log, Now.AddMinutes(-5))
        End If
        ' My.Settings is shared by every test in the process; the Finally block switches
        ' usekingjobs back off so later exports do not start King Jobs.
        Dim instellingen = Excel2King20.My.Settings
        instellingen.usekingjobs = True
        instellingen.kingjoblocatie = runner
        instellingen.kingjobsadmincode = "ADM1"
        instellingen.kingJobsLogLocatie = log
        instellingen.jobnrKostenplaatsen = "42"
        instellingen.jobfileKostenplaatsen = scherm.SaveFileLocation & "job.xml"
        Dim tekst As String = Nothing, mogelijkOud As Boolean
        Try
            ' The callback treats the shown window as frmKingJobsLog, copies the log text and
            ' whether the might-be-old notice is visible, then closes the window.
            Using BeantwoordVensters(Sub(venster)
                                         Dim logScherm = CType(venster, frmKingJobsLog)
                                         tekst = logScherm.txtKingJobsLog.Text
                                         mogelijkOud = logScherm.txtLogMightBeOld.Visible
                                         venster.Close()
                                     End Sub)
                ' Arguments are evaluated left to right, so Exporteer runs and shows the log
                ' window before tekst and mogelijkOud are read.
                Return Tuple.Create(scherm.Exporteer(), tekst, mogelijkOud)
            End Using
        Finally
            instellingen.usekingjobs = False
        End Try
    End Function

    <Fact>
    Public Sub Export_start_King_Jobs_en_toont_de_nieuwe_logregel()
        Dim map = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Walks up the parent folders from the test output folder until stubs/kingjobs.py exists
        ' there.
        While Not File.Exists(Path.Combine(map.FullName, "stubs", "kingjobs.py"))
            map = map.Parent
        End While

        Dim uitkomst = Exporteer(Path.Combine(map.FullName, "stubs", "kingjobs.py"), Nothing)

        Assert.EndsWith("job.xml", uitkomst.Item1)
        ' 42 and ADM1 come from the settings, 2 from the two rows, and the path is the job file
        ' that the export returned.
        Assert.Contains("job 42 administratie ADM1: 2 records gelezen uit " & uitkomst.Item1, uitkomst.Item2)
        Assert.False(uitkomst.Item3)
    End Sub

    <Fact>
    Public Sub Een_log_die_King_Jobs_niet_bijwerkt_is_mogelijk_oud()
        ' /bin/true exits without writing, so the log keeps its old line and the notice must be
        ' visible.
        Dim uitkomst = Exporteer("/bin/true", "oude regel")

        Assert.True(File.Exists(uitkomst.Item1))
        Assert.Equal("oude regel", uitkomst.Item2)
        Assert.True(uitkomst.Item3)
    End Sub

End Class
