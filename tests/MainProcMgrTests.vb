Imports System.Collections.ObjectModel
Imports System.Reflection
Imports DominoConverter

''' <summary>
''' Each test sets the process command line through StartedWith, then either reads it back through
''' MainProcMgr's Find functions or runs Main itself.
''' </summary>
Public Class MainProcMgrTests

    ''' <summary>Gives the program the command line the ERP starts it with.</summary>
    Private Shared Sub StartedWith(ParamArray args() As String)
        ' Overwrites the application object's non-public command line through reflection. Each
        ' call therefore replaces every switch of the previous call instead of adding to them, and
        ' the Find functions see only these arguments.
        GetType(Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase).
            GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic).
            SetValue(DominoConverter.My.MyProject.Application, New ReadOnlyCollection(Of String)(args))
    End Sub

    <Fact>
    Public Sub Switches_name_the_screen_and_its_settings()
        ' Quotes around the /PATH value are dropped and a backslash is appended, so "/tmp/erp" is
        ' expected back as /tmp/erp\.
        StartedWith("/SubType=Galbelix:Bosna", "/TYPE=Kasa", "/PATH=""/tmp/erp""", "/SQLHOST=127.0.0.1", "/SQLDB=Zagreb01",
                    "/SQLUSER=domino", "/SQLPASSWORD=tajna", "/ZAGROW_CID=15", "/ExternalDataLocation=/tmp/ext", "/WAITFOREXIT=false")
        ' A SubType with a colon after Galbelix selects GalbelixOstali, while FindSubType still
        ' returns the full text unchanged.
        Assert.Equal(InterfaceTypeEnum.GalbelixOstali, MainProcMgr.FindInterfaceType())
        Assert.Equal("Galbelix:Bosna", MainProcMgr.FindSubType())
        Assert.Equal("Kasa", MainProcMgr.FindType())
        Assert.Equal("/tmp/erp\", MainProcMgr.FindDataPath())
        Assert.Equal("127.0.0.1", MainProcMgr.FindSQLHost())
        Assert.Equal("Zagreb01", MainProcMgr.FindSQLDB())
        Assert.Equal("domino", MainProcMgr.FindSQLUSER())
        Assert.Equal("tajna", MainProcMgr.FindSQLPASSWORD())
        Assert.Equal("/tmp/ext", MainProcMgr.FindExternalDataLocation())
        Assert.False(MainProcMgr.FindWaitForExit())
        Assert.Equal("15", MainProcMgr.FindZagRow())
        ' Row switches that are absent come back as the string -1, and ZAGROW_CID is returned as
        ' text.
        Assert.Equal("-1", MainProcMgr.FindStaRow())
        Assert.Equal("-1", MainProcMgr.FindPodStaRow())

        ' This second command line has no TYPE or WAITFOREXIT, a path that already ends in a
        ' backslash, and a non-numeric STAROW_CID.
        StartedWith("/SubType=GALBELIXZG", "/PATH=C:\Domino\", "/STAROW_CID=abc")
        Assert.Equal(InterfaceTypeEnum.GalbelixZg, MainProcMgr.FindInterfaceType())
        Assert.Equal("C:\Domino\", MainProcMgr.FindDataPath())
        ' Without /WAITFOREXIT the result defaults to True.
        Assert.True(MainProcMgr.FindWaitForExit())
        ' abc is not a number, so the row comes back as 0 rather than the -1 of a missing switch.
        Assert.Equal("0", MainProcMgr.FindStaRow())
        Assert.Equal("", MainProcMgr.FindType())

        ' Mixed-case switch names and SubType values must match as the upper-case ones do. An
        ' empty /PATH stays empty instead of becoming a lone backslash.
        StartedWith("/SubType=GalbelixZG", "/PATH=", "/SqlHost=erp-sql", "/SqlDb=Zagreb01", "/SqlUser=domino", "/SqlPassword=Tajna", "/EXTERNALDATALOCATION=/tmp/ext")
        Assert.Equal("", MainProcMgr.FindDataPath())
        Assert.Equal("erp-sql|Zagreb01|domino|Tajna|/tmp/ext", String.Join("|", MainProcMgr.FindSQLHost(), MainProcMgr.FindSQLDB(), MainProcMgr.FindSQLUSER(), MainProcMgr.FindSQLPASSWORD(), MainProcMgr.FindExternalDataLocation()))
    End Sub

    <Fact>
    Public Sub Each_client_keyword_picks_its_screen()
        ' There is one entry per SubType keyword. NEPOZNAT stands for a keyword outside the list
        ' and must map to Unknown.
        Dim screens As New Dictionary(Of String, InterfaceTypeEnum) From {
            {"TELROFEN", InterfaceTypeEnum.TelroFen}, {"NORVOTIX", InterfaceTypeEnum.Norvotix},
            {"RALVEVIO", InterfaceTypeEnum.RalveVio}, {"TASKINTERFACE", InterfaceTypeEnum.TaskInterface},
            {"VELSALIX", InterfaceTypeEnum.VelsaLix}, {"ALROREN", InterfaceTypeEnum.AlroRen},
            {"ZALVONO", InterfaceTypeEnum.ZalvoNo}, {"TOL:4K", InterfaceTypeEnum.Lanvemex},
            {"VELVELOR", InterfaceTypeEnum.VelveLor}, {"GALSALIO", InterfaceTypeEnum.Galsalio},
            {"SYNELIA", InterfaceTypeEnum.Synelia}, {"NEPOZNAT", InterfaceTypeEnum.Unknown}}
        For Each screen In screens
            ' /PATH is the same on every run, so only the SubType differs between runs.
            StartedWith("/PATH=/tmp/", "/SubType=" & screen.Key)
            Assert.Equal(screen.Value, MainProcMgr.FindInterfaceType())
        Next
        ' A command line with no /SubType at all also gives Unknown.
        StartedWith("/PATH=/tmp/")
        Assert.Equal(InterfaceTypeEnum.Unknown, MainProcMgr.FindInterfaceType())
    End Sub

    <Fact>
    Public Sub Main_opens_the_named_screen_and_stops_at_an_unknown_one()
        Gui.Run(Sub()
                    ' The folder already ends in the separator, yet Main is still expected to
                    ' append a backslash to it for DataPath.
                    Dim folder = Path.Combine(Path.GetTempPath(), "domino-start") & Path.DirectorySeparatorChar
                    Directory.CreateDirectory(folder)
                    Dim opened As ZalvoNo = Nothing
                    ' Main does not return while its screen is open. This timer, ticking every 100
                    ' ms on the same thread, finds the ZalvoNo form and closes it so that Main can
                    ' finish.
                    Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
                    AddHandler closer.Tick, Sub()
                                                opened = Application.OpenForms.OfType(Of ZalvoNo)().FirstOrDefault()
                                                If opened IsNot Nothing Then closer.Stop() : opened.Close()
                                            End Sub
                    closer.Start()
                    ' An unknown /TYPE still opens the SubType's screen; it only adds the warning
                    ' checked below.
                    StartedWith("/SubType=ZALVONO", "/TYPE=NEPOZNAT", "/PATH=" & folder)
                    ' Clears the message list and queues no replies, so the warning box is
                    ' answered with OK.
                    Gui.Answer()
                    MainProcMgr.Main()
                    Assert.NotNull(opened)
                    Assert.Equal(folder & "\", opened.DataPath)
                    Assert.Equal({"Vrsta interface-a nije ispravno upisana (/TYPE)!"}, Gui.Messages)

                    ' An unknown SubType opens no screen; only the message box naming the expected
                    ' switch format is shown.
                    StartedWith("/SubType=NEPOZNATO", "/TYPE=RACUNI")
                    Gui.Answer()
                    MainProcMgr.Main()
                    Assert.Equal({"Vrsta interface-a nije ispravno upisana (/SubType=RACUNI:VRSTA)!"}, Gui.Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' Main keeps the config file's connection strings unless the SQL host names an ERP server.
    ''' .NET Framework reads a connection-string setting from connectionStrings, Mono from
    ''' applicationSettings: the program's config file must carry each one in both, pointing here.
    ''' </summary>
    <Fact>
    Public Sub The_config_file_gives_every_connection_string_to_both_runtimes()
        ' Opens the .config file that sits next to the program's assembly.
        Dim map As New Configuration.ExeConfigurationFileMap With {
            .ExeConfigFilename = GetType(MainProcMgr).Assembly.Location & ".config"}
        Dim config = Configuration.ConfigurationManager.OpenMappedExeConfiguration(map, Configuration.ConfigurationUserLevel.None)
        Dim settings = CType(config.GetSection("applicationSettings/DominoConverter.My.MySettings"), Configuration.ClientSettingsSection).Settings
        ' Collects the names of the MySettings properties marked as connection-string settings.
        Dim names = GetType(Global.DominoConverter.My.MySettings).GetProperties().
            Where(Function(p) p.GetCustomAttributes(GetType(Configuration.SpecialSettingAttribute), False).
                      Cast(Of Configuration.SpecialSettingAttribute)().Any(Function(a) a.SpecialSetting = Configuration.SpecialSetting.ConnectionString)).
            Select(Function(p) p.Name).ToList()
        ' Guards against an empty or partial match, which would make the loop below check too few
        ' names.
        Assert.Equal(11, names.Count)
        For Each name In names
            Dim connection = config.ConnectionStrings.ConnectionStrings("DominoConverter.My.MySettings." & name).ConnectionString
            ' Each connection string must point to the local address on port 14330.
            Assert.StartsWith("Data Source=127.0.0.1,14330;", connection)
            Assert.True(settings.Get(name) IsNot Nothing, name & " is not in applicationSettings")
            ' The applicationSettings copy must hold exactly the same text as the
            ' connectionStrings entry.
            Assert.Equal(connection, settings.Get(name).Value.ValueXml.InnerText)
        Next
    End Sub
End Class
