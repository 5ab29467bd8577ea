' Each test runs the trigger window through the harness, under xvfb-run and mono, in a folder of
' its own that holds the data link, a database made from the schema and the vault's file.
Public Class TriggerTests

    ''' <summary>
    ''' Output is the test's bin/&lt;configuration&gt;/&lt;framework&gt; folder, so its parent's
    ''' name is the configuration, and the harness is sought under that same configuration.
    ''' </summary>
    Private Shared ReadOnly Output As String = AppContext.BaseDirectory
    Private Shared ReadOnly Part As String = Path.GetFullPath(Path.Combine(Output, "../../../../../003_PDMWorksTriggers"))
    Private Shared ReadOnly HarnessExe As String = Path.GetFullPath(Path.Combine(Output, "../../../../TriggerHarness/bin", New DirectoryInfo(Output).Parent.Name, "net48/TriggerHarness.exe"))

    ''' <summary>
    ''' Tab-separated vault rows whose columns follow the order of the Documents query in
    ''' RunTrigger, one row per line.
    ''' </summary>
    Private Const Vault As String =
        "Bracket" & vbTab & "base.sldprt" & vbTab & "B" & vbTab & "ann" & vbTab & "2026-03-04 10:20:30" & vbTab & "Base plate" & vbTab & "P-100" & vbLf &
        "Bracket" & vbTab & "plate.sldprt" & vbTab & "C" & vbTab & "bob" & vbTab & "2026-05-06 07:08:09" & vbTab & "Top plate" & vbTab & "P-200" & vbLf

    ''' <summary>
    ''' A check-in of two documents where only the first carries a version attribute.
    ''' </summary>
    Private Const CheckinOfTwo As String = "<?xml version='1.0'?><trigger_info><trigger type='checkin' user='ann'/><documents><document document='base.sldprt' version='2'/><document document='plate.sldprt'/></documents></trigger_info>"

    Private Class Run
        Public Printed As String
        Public Rows As New List(Of Object())
    End Class

    ''' <summary>
    ''' Builds a fresh folder per call, runs the harness there, then reads back every Documents row
    ''' before deleting the folder.
    ''' </summary>
    Private Shared Function RunTrigger(ByVal TriggerXml As String) As Run
        Dim Folder As String = Directory.CreateTempSubdirectory().FullName
        ' On Linux the Windows path is not rooted and backslash is no separator, so this makes one
        ' file in Folder named by that whole path, which a program working in Folder can open by
        ' that path.
        File.Copy(Path.Combine(Part, "PDMWorksDatabase.udl"), Path.Combine(Folder, "C:\data\SWWorld 2007\PDMWorks\PDMWorksDatabase.udl"))
        File.WriteAllText(Path.Combine(Folder, "PDMWorksVault.txt"), Vault)
        ' With pooling off, disposing each connection closes the database file itself.
        Dim Database As String = "Data Source=" & Path.Combine(Folder, "PDMWorksDatabase.db") & ";Pooling=False"
        Using Connection As New SqliteConnection(Database)
            Connection.Open()
            Dim Schema As SqliteCommand = Connection.CreateCommand()
            Schema.CommandText = File.ReadAllText(Path.Combine(Part, "PDMWorksDatabase.sql"))
            Schema.ExecuteNonQuery()
        End Using

        Dim Start As New ProcessStartInfo("xvfb-run") With {.WorkingDirectory = Folder, .RedirectStandardOutput = True}
        ' The trigger XML goes as one argument, and -a lets xvfb-run pick a free display.
        For Each Argument As String In {"-a", "mono", HarnessExe, "/trigger", TriggerXml}
            Start.ArgumentList.Add(Argument)
        Next
        Dim Result As New Run
        Using Harness As Process = Process.Start(Start)
            ' Output is read to its end before waiting, so a full pipe cannot stall the harness;
            ' the wait then allows 60 seconds.
            Result.Printed = Harness.StandardOutput.ReadToEnd()
            Assert.True(Harness.WaitForExit(60000))
            Assert.Equal(0, Harness.ExitCode)
        End Using

        Using Connection As New SqliteConnection(Database)
            Connection.Open()
            Dim Query As SqliteCommand = Connection.CreateCommand()
            Query.CommandText = "SELECT Project, FileName, Revision, Owner, Modified, Description, FileNumber FROM Documents"
            Using Reader As SqliteDataReader = Query.ExecuteReader()
                While Reader.Read()
                    ' GetDateTime parses the stored Modified text, so the test can compare it with
                    ' a DateTime.
                    Result.Rows.Add({Reader.GetString(0), Reader.GetString(1), Reader.GetString(2), Reader.GetString(3), Reader.GetDateTime(4), Reader.GetString(5), Reader.GetString(6)})
                End While
            End Using
        End Using
        Directory.Delete(Folder, True)
        Return Result
    End Function

    <Fact>
    Public Sub WindowShowsTheCommandLineAndTheTriggerTree()
        Dim Expected As String() = {
            "/trigger """ & CheckinOfTwo & """",
            "xml",
            "  trigger_info",
            "    trigger",
            "      type = checkin",
            "      user = ann",
            "    documents",
            "      document",
            "        document = base.sldprt",
            "        version = 2",
            "      document",
            "        document = plate.sldprt"}
        ' TrimEnd drops the final newline so the split yields no empty last line.
        Assert.Equal(Expected, RunTrigger(CheckinOfTwo).Printed.TrimEnd().Split(vbLf))
    End Sub

    <Fact>
    Public Sub CheckinAddsTheVaultRowOfTheLastDocument()
        ' Checking in both documents leaves exactly one row, that of plate.sldprt, the last
        ' document.
        Dim Rows As List(Of Object()) = RunTrigger(CheckinOfTwo).Rows
        Assert.Equal({"Bracket", "plate.sldprt", "C", "bob", New DateTime(2026, 5, 6, 7, 8, 9), "Top plate", "P-200"}, Assert.Single(Rows))
    End Sub

    <Fact>
    Public Sub CheckinOfAFileTheVaultLacksAddsNoRow()
        Assert.Empty(RunTrigger("<?xml version='1.0'?><trigger_info><trigger type='checkin' user='ann'/><documents><document document='missing.sldprt'/></documents></trigger_info>").Rows)
    End Sub

    <Fact>
    Public Sub TriggerOfAnotherTypeAddsNoRow()
        ' A checkout of a file the vault holds still adds nothing.
        Assert.Empty(RunTrigger("<?xml version='1.0'?><trigger_info><trigger type='checkout' user='ann'/><documents><document document='base.sldprt'/></documents></trigger_info>").Rows)
    End Sub

End Class
