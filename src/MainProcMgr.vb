' Starts the converter: Main applies the UI style, reads the command line through the Find
' functions into GlobFunc's globals, and maps /TYPE to an import target and the SUBTYPE argument
' to one client interface. For some clients it then builds connection strings from those values
' and writes them into My.Settings. It finally runs that client's form with Application.Run. Each
' Find function scans the arguments in order, matches without regard to case, returns on the first
' hit and otherwise falls back to a default. The globals and settings are all written before any
' form is created.
Imports Infragistics.Win.AppStyling

Class MainProcMgr


    ''' <summary>
    ''' The interface type is checked first, so an unknown SUBTYPE stops the run before any other
    ''' argument is read. FindInterfaceType is called again at the Select below and rescans the same
    ''' arguments.
    ''' </summary>
    <STAThread()>
    Shared Sub Main()
        ApplySchema()

        If FindInterfaceType() = InterfaceTypeEnum.Unknown Then
            MsgBox("Vrsta interface-a nije ispravno upisana (/SubType=RACUNI:VRSTA)!", vbOKOnly, "Upozorenje")
            ' Application.Exit does not leave Main by itself, so the Return that follows is what
            ' stops a form from being started.
            Application.Exit()
            Return
        End If


        Dim Type As String = ""
            ' Empty when there is no /TYPE argument, which then matches none of the keywords
            ' below.
            Type = FindType()

        Dim targetType As ConvertAndImportTargetType = ConvertAndImportTargetType.Nepoznato

        ' These are filled before the Select so the connection strings built there can use them.
        ' SQLDB is also tested directly for the TelroFen client.
        SQLDB = FindSQLDB()
        SQLHost = FindSQLHost()
        SQLUSER = FindSQLUSER()
        SQLPASSWORD = FindSQLPASSWORD()
        ExternalDataLocation = FindExternalDataLocation()
        ' These three functions return their number as a String, which is converted back to Int32
        ' on assignment; -1 means the switch was absent.
        ZagRow_CID = FindZagRow()
        StaRow_CID = FindStaRow()
        PodStaRow_CID = FindPodStaRow()

        ' Keywords are found anywhere in the upper-cased /TYPE value, and the first one in this
        ' order wins. For example, /Type=KnjigaUra gives KnjigaUra, and a value matching none
        ' leaves Nepoznato.
        If Type.ToUpper.IndexOf("RACUNI") > -1 Then
            targetType = targetType.Racuni
        ElseIf Type.ToUpper.IndexOf("KNJIGAIRA") > -1 Then
            targetType = targetType.KnjigaIra
        ElseIf Type.ToUpper.IndexOf("KNJIGAURA") > -1 Then
            targetType = targetType.KnjigaUra
        ElseIf Type.ToUpper.IndexOf("GLAVNAKNJIGA") > -1 Then
            targetType = targetType.GlavnaKnjiga
        ElseIf Type.ToUpper.IndexOf("INVENTURA") > -1 Then
            targetType = targetType.Inventura
        ElseIf Type.ToUpper.IndexOf("KASA") > -1 Then
            targetType = targetType.Kasa
        ElseIf Type.ToUpper.IndexOf("NARUDZBE") > -1 Then
            targetType = targetType.Narudzbe
        ElseIf Type.ToUpper.IndexOf("ARTIKLI") > -1 Then
            targetType = targetType.Artikli
        ElseIf Type.ToUpper.IndexOf("PARTNERI") > -1 Then
            targetType = targetType.Partneri
        ElseIf Type.ToUpper.IndexOf("PLACE") > -1 Then
            targetType = targetType.Place
        End If

        ' An unknown type only shows a warning: Main goes on, and the clients that take a type
        ' receive Nepoznato.
        If targetType = ConvertAndImportTargetType.Nepoznato Then
            MsgBox("Vrsta interface-a nije ispravno upisana (/TYPE)!", vbOKOnly, "Upozorenje")
        End If

        ' FindInterfaceType can return Domino, but it has no Case here, so Main then ends without
        ' showing any form.
        Select Case FindInterfaceType()
            Case InterfaceTypeEnum.GalbelixOstali
                Dim subInterfaceType As String = ""
                ' For /SubType=Galbelix:Bosna this is "Galbelix:Bosna", which the market checks
                ' below search.
                subInterfaceType = FindSubType()

                ' Only hosts containing ".TELNEREX." or "QUATANEX" get new connection strings. For
                ' any other host the screen uses those of the config file.
                If SQLHost.ToUpper.IndexOf(".TELNEREX.") > -1 Then
                    ' This branch uses a SQL login built from /SQLUSER and /SQLPASSWORD. The
                    ' QUATANEX branch uses Windows integrated security instead.
                    Dim ConnectionStringSpecific As String = "Data Source=" & SQLHost & ";Initial Catalog=" & SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & SQLUSER & ";Password=" & SQLPASSWORD
                    My.Settings("TELNEREX_SpecificConnectionString") = ConnectionStringSpecific.ToString
                    ' The interface connection always targets the catalog TELNEREX_Interface on
                    ' the same host, whatever /SQLDB says.
                    ConnectionStringSpecific = "Data Source=" & SQLHost & ";Initial Catalog=TELNEREX_Interface" & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & SQLUSER & ";Password=" & SQLPASSWORD
                    My.Settings("TELNEREX_InterfaceConnectionString") = ConnectionStringSpecific.ToString
                    ' The connection strings are application-scoped settings, which Save does not
                    ' write, so they hold for this run only.
                    My.Settings.Save()
                ElseIf SQLHost.ToUpper.IndexOf("QUATANEX") > -1 Then
                    Dim ConnectionStringSpecific As String = "Data Source=" & SQLHost & ";Initial Catalog=" & SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;Integrated Security=YES"
                    My.Settings("TELNEREX_SpecificConnectionString") = ConnectionStringSpecific.ToString
                    ConnectionStringSpecific = "Data Source=" & SQLHost & ";Initial Catalog=TELNEREX_Interface" & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;Integrated Security=YES"
                    My.Settings("TELNEREX_InterfaceConnectionString") = ConnectionStringSpecific.ToString
                    My.Settings.Save()
                End If

                ' This is the only client here that is given a market; WaitForExit and DataPath
                ' are read from the arguments at this point.
                Dim importData As New DominoConverter.GalbeLixOstali
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                importData.Type = targetType
                ' The market is chosen by substring in the order listed. A sub-type naming none of
                ' them leaves Market at whatever value the form starts with.
                If subInterfaceType.ToUpper.IndexOf("BOSNA") > -1 Then
                    importData.Market = MarketInfoEnum.Bosna
                ElseIf subInterfaceType.ToUpper.IndexOf("HRVATSKA") > -1 Then
                    importData.Market = MarketInfoEnum.Hrvatska
                ElseIf subInterfaceType.ToUpper.IndexOf("SLOVENIJA") > -1 Then
                    importData.Market = MarketInfoEnum.Slovenija
                ElseIf subInterfaceType.ToUpper.IndexOf("SRBIJA") > -1 Then
                    importData.Market = MarketInfoEnum.Srbija
                ElseIf subInterfaceType.ToUpper.IndexOf("MAKEDONIJA") > -1 Then
                    importData.Market = MarketInfoEnum.Makedonija
                End If
                ' Application.Run shows the form and blocks until it closes, after which Main
                ' returns.
                Application.Run(importData)
            Case InterfaceTypeEnum.TelroFen
                ' Unlike the other branches, the SQL-login form here is chosen by a database name
                ' containing BRADAZA rather than by the host. The strings go to the TelroFen_
                ' settings keys, and any other host and database leave those settings as
                ' configured.
                If SQLDB.ToUpper.IndexOf("BRADAZA") > -1 Then
                    Dim ConnectionStringSpecific As String = "Data Source=" & SQLHost & ";Initial Catalog=" & SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & SQLUSER & ";Password=" & SQLPASSWORD
                    My.Settings("TelroFen_SpecificConnectionString") = ConnectionStringSpecific.ToString
                    ConnectionStringSpecific = "Data Source=" & SQLHost & ";Initial Catalog=TELNEREX_Interface" & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & SQLUSER & ";Password=" & SQLPASSWORD
                    My.Settings("TelroFen_InterfaceConnectionString") = ConnectionStringSpecific.ToString
                    My.Settings.Save()

                ElseIf SQLHost.ToUpper.IndexOf("QUATANEX") > -1 Then
                    Dim ConnectionStringSpecific As String = "Data Source=" & SQLHost & ";Initial Catalog=" & SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;Integrated Security=YES"
                    My.Settings("TelroFen_SpecificConnectionString") = ConnectionStringSpecific.ToString
                    ConnectionStringSpecific = "Data Source=" & SQLHost & ";Initial Catalog=TELNEREX_Interface" & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;Integrated Security=YES"
                    My.Settings("TelroFen_InterfaceConnectionString") = ConnectionStringSpecific.ToString
                    My.Settings.Save()
                End If
                ' TelroFen gets no WaitForExit value, unlike every other client created in this
                ' method.
                Dim importData As New DominoConverter.TelroFen
                importData.DataPath = FindDataPath()
                importData.Type = targetType
                Application.Run(importData)
            ' Builds the same TELNEREX settings as the GalbelixOstali case, but this client is
            ' given no market.
            Case InterfaceTypeEnum.GalbelixZg
                If SQLHost.ToUpper.IndexOf(".TELNEREX.") > -1 Then
                    Dim ConnectionStringSpecific As String = "Data Source=" & SQLHost & ";Initial Catalog=" & SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & SQLUSER & ";Password=" & SQLPASSWORD
                    My.Settings("TELNEREX_SpecificConnectionString") = ConnectionStringSpecific.ToString
                    ConnectionStringSpecific = "Data Source=" & SQLHost & ";Initial Catalog=TELNEREX_Interface" & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & SQLUSER & ";Password=" & SQLPASSWORD
                    My.Settings("TELNEREX_InterfaceConnectionString") = ConnectionStringSpecific.ToString
                    My.Settings.Save()
                ElseIf SQLHost.ToUpper.IndexOf("QUATANEX") > -1 Then
                    Dim ConnectionStringSpecific As String = "Data Source=" & SQLHost & ";Initial Catalog=" & SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;Integrated Security=YES"
                    My.Settings("TELNEREX_SpecificConnectionString") = ConnectionStringSpecific.ToString
                    ConnectionStringSpecific = "Data Source=" & SQLHost & ";Initial Catalog=TELNEREX_Interface" & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;Integrated Security=YES"
                    My.Settings("TELNEREX_InterfaceConnectionString") = ConnectionStringSpecific.ToString
                    My.Settings.Save()
                End If
                Dim importData As New DominoConverter.GalbeLixZagreb
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                importData.Type = targetType
                Application.Run(importData)

            Case InterfaceTypeEnum.Synelia

                ' Synelia writes its connection string for every host and has only a SQL-login
                ' form.
                Dim ConnectionStringSpecific As String = "Data Source=" & SQLHost & ";Initial Catalog=" & SQLDB & ";application name=DOMINO BYPASS TRIGGERS;Persist Security Info=False;User ID=" & SQLUSER & ";Password=" & SQLPASSWORD
                ' Stored under DefaultConnectionStringSpecific rather than the TELNEREX or
                ' TelroFen keys that the other clients use.
                My.Settings("DefaultConnectionStringSpecific") = ConnectionStringSpecific.ToString
                My.Settings.Save()

                Dim importData As New DominoConverter.SyneliaKasa
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                Application.Run(importData)
            ' This case and every one after it write no connection settings, so these clients see
            ' only what My.Settings already holds.
            Case InterfaceTypeEnum.Norvotix
                Dim importData As New DominoConverter.Norvotix
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                Application.Run(importData)
            Case InterfaceTypeEnum.RalveVio
                Dim importData As New DominoConverter.RalveVio
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                Application.Run(importData)
            Case InterfaceTypeEnum.TaskInterface
                Dim importData As New DominoConverter.TaskInterface
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                Application.Run(importData)
            Case InterfaceTypeEnum.VelsaLix
                Dim importData As New DominoConverter.VelsaLix
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                Application.Run(importData)
            Case InterfaceTypeEnum.AlroRen
                Dim importData As New DominoConverter.AlroRen
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                Application.Run(importData)
            Case InterfaceTypeEnum.ZalvoNo
                Dim importData As New DominoConverter.ZalvoNo
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                Application.Run(importData)
            ' Reached when the SUBTYPE argument contains TOL:, as matched in FindInterfaceType.
            Case InterfaceTypeEnum.Lanvemex

                ' This client and VelveLor receive no data path, only the target type.
                Dim importData As New LanveMex
                importData.WaitForExit = FindWaitForExit()
                importData.TargetType = targetType
                Application.Run(importData)
            Case InterfaceTypeEnum.VelveLor

                Dim importData As New VelveLor
                importData.WaitForExit = FindWaitForExit()
                importData.TargetType = targetType
                Application.Run(importData)
            Case InterfaceTypeEnum.Galsalio
                Dim importData As New DominoConverter.Galsalio
                importData.WaitForExit = FindWaitForExit()
                importData.DataPath = FindDataPath()
                ' Galsalio always imports Place, whatever /TYPE says.
                importData.TargetType = ConvertAndImportTargetType.Place
                Application.Run(importData)
        End Select
    End Sub

    ''' <summary>
    ''' The per-user file Documents\Domino\Custom.isl takes precedence over Default.isl in a Styles
    ''' folder beside the executable's folder, for example C:\App\Styles for an executable in
    ''' C:\App\bin. When neither file exists, no style library is loaded and only the colour schemes
    ''' set below apply.
    ''' </summary>
    Public Shared Sub ApplySchema()
        Dim customSchemaPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Domino")
        Dim customSchemaFile As String = IO.Path.Combine(customSchemaPath, "Custom.isl")

        Dim designTimePath As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "..\Styles")
        Dim designTimeFile As String = IO.Path.Combine(designTimePath, "Default.isl")

        ' Set resource Color Scheme
        Infragistics.Win.Office2007ColorTable.ColorScheme = Infragistics.Win.Office2007ColorScheme.Black
        Infragistics.Win.Office2010ColorTable.ColorScheme = Infragistics.Win.Office2010ColorScheme.Black
        Infragistics.Win.Office2013ColorTable.ColorScheme = Infragistics.Win.Office2013ColorScheme.LightGray

        If IO.File.Exists(customSchemaFile) Then
            StyleManager.Load(customSchemaFile)
        ElseIf IO.File.Exists(designTimeFile) Then
            StyleManager.Load(designTimeFile)
        End If
    End Sub

    ''' <summary>
    ''' Only arguments containing SUBTYPE somewhere are tested, and a SUBTYPE argument that matches
    ''' no keyword lets the loop move on to later arguments. The keyword checks run in the order
    ''' written, so an argument holding two keywords takes the earlier one. For example,
    ''' /SubType=Synelia gives Synelia, and with no match at all the result is Unknown.
    ''' </summary>
    Public Shared Function FindInterfaceType() As InterfaceTypeEnum
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("SUBTYPE") >= 0 Then
                ' "GALBELIXZG" contains "GALBELIX", so the Zagreb variant has to be excluded here,
                ' or it would be taken as GalbelixOstali.
                If cmdarg.ToUpper.IndexOf("GALBELIX") >= 0 AndAlso cmdarg.ToUpper.IndexOf("GALBELIXZG") = -1 Then
                    Return InterfaceTypeEnum.GalbelixOstali
                ElseIf cmdarg.ToUpper.IndexOf("GALBELIXZG") >= 0 Then
                    Return InterfaceTypeEnum.GalbelixZg
                ElseIf cmdarg.ToUpper.IndexOf("TELROFEN") >= 0 Then
                    Return InterfaceTypeEnum.TelroFen
                ElseIf cmdarg.ToUpper.IndexOf("DOMINO") >= 0 Then
                    Return InterfaceTypeEnum.Domino
                ElseIf cmdarg.ToUpper.IndexOf("NORVOTIX") >= 0 Then
                    Return InterfaceTypeEnum.Norvotix
                ElseIf cmdarg.ToUpper.IndexOf("RALVEVIO") >= 0 Then
                    Return InterfaceTypeEnum.RalveVio
                ElseIf cmdarg.ToUpper.IndexOf("DRARITOR") >= 0 OrElse cmdarg.ToUpper.IndexOf("TASKINTERFACE") >= 0 Then
                    Return InterfaceTypeEnum.TaskInterface
                ElseIf cmdarg.ToUpper.IndexOf("VELSALIX") >= 0 Then
                    Return InterfaceTypeEnum.VelsaLix
                ElseIf cmdarg.ToUpper.IndexOf("ALROREN") >= 0 Then
                    Return InterfaceTypeEnum.AlroRen
                ElseIf cmdarg.ToUpper.IndexOf("ZALVONO") >= 0 Then
                    Return InterfaceTypeEnum.ZalvoNo
                ElseIf cmdarg.ToUpper.IndexOf("TOL:") >= 0 Then
                    Return InterfaceTypeEnum.Lanvemex
                ElseIf cmdarg.ToUpper.IndexOf("VELVELOR") >= 0 Then
                    Return InterfaceTypeEnum.VelveLor
                ElseIf cmdarg.ToUpper.IndexOf("GALSALIO") >= 0 Then
                    Return InterfaceTypeEnum.Galsalio
                ElseIf cmdarg.ToUpper.IndexOf("SYNELIA") >= 0 Then
                    Return InterfaceTypeEnum.Synelia
                End If
            End If
        Next
        Return InterfaceTypeEnum.Unknown
    End Function

    ''' <summary>
    ''' The first matching argument wins. The check ignores case, and so does the prefix removal
    ''' below.
    ''' </summary>
    Public Shared Function FindSQLHost() As String
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/SQLHOST=") >= 0 Then
                ' Remove cuts the prefix at the position found in the upper-cased copy and leaves
                ' the rest in its original case: /SqlHost=Srv01 gives Srv01. Any text before the
                ' prefix in the same argument is kept.
                Return cmdarg.Remove(cmdarg.ToUpper.IndexOf("/SQLHOST="), "/SQLHOST=".Length)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' A missing switch returns an empty string, which Main puts into the connection strings as it
    ''' is, giving Initial Catalog= with no name.
    ''' </summary>
    Public Shared Function FindSQLDB() As String
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/SQLDB=") >= 0 Then
                Return cmdarg.Remove(cmdarg.ToUpper.IndexOf("/SQLDB="), "/SQLDB=".Length)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Read the same way as FindSQLHost; used only by the SQL-login connection strings built in
    ''' Main.
    ''' </summary>
    Public Shared Function FindSQLUSER() As String
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/SQLUSER=") >= 0 Then
                Return cmdarg.Remove(cmdarg.ToUpper.IndexOf("/SQLUSER="), "/SQLUSER=".Length)
            End If
        Next
        Return ""
    End Function

    Public Shared Function FindSQLPASSWORD() As String
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/SQLPASSWORD=") >= 0 Then
                Return cmdarg.Remove(cmdarg.ToUpper.IndexOf("/SQLPASSWORD="), "/SQLPASSWORD=".Length)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Integer.TryParse sets the result to 0 when the text after the prefix is not a number, so
    ''' /ZagRow_CID=abc returns 0 while a missing switch returns -1, and /ZagRow_CID=42 returns 42.
    ''' Replace removes every copy of the prefix from the upper-cased argument.
    ''' </summary>
    Public Shared Function FindZagRow() As String
        Dim ZagRow As Int32 = -1

        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/ZAGROW_CID=") >= 0 Then
                Integer.TryParse(cmdarg.ToUpper.Replace("/ZAGROW_CID=", ""), ZagRow)
                Return ZagRow
            End If
        Next
        Return ZagRow
    End Function

    ''' <summary>
    ''' Parsed like FindZagRow: -1 when the switch is absent, and 0 when its value is not a number.
    ''' </summary>
    Public Shared Function FindStaRow() As String
        Dim StaRow As Int32 = -1

        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/STAROW_CID=") >= 0 Then
                Integer.TryParse(cmdarg.ToUpper.Replace("/STAROW_CID=", ""), StaRow)
                Return StaRow
            End If
        Next
        Return StaRow
    End Function

    ''' <summary>
    ''' Follows the same rules as FindZagRow, for /PODSTAROW_CID=.
    ''' </summary>
    Public Shared Function FindPodStaRow() As String
        Dim PodStaRow As Int32 = -1

        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/PODSTAROW_CID=") >= 0 Then
                Integer.TryParse(cmdarg.ToUpper.Replace("/PODSTAROW_CID=", ""), PodStaRow)
                Return PodStaRow
            End If
        Next
        Return PodStaRow
    End Function

    ''' <summary>
    ''' The location keeps its original case, since only the search uses the upper-cased copy.
    ''' </summary>
    Public Shared Function FindExternalDataLocation() As String
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/EXTERNALDATALOCATION=") >= 0 Then
                Return cmdarg.Remove(cmdarg.ToUpper.IndexOf("/EXTERNALDATALOCATION="), "/EXTERNALDATALOCATION=".Length)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The value is cut at a fixed six characters from the trimmed argument, the length of /PATH=,
    ''' so the switch has to start the argument; every double quote is then removed. For example,
    ''' /Path="C:\Data" gives C:\Data\.
    ''' </summary>
    Public Shared Function FindDataPath() As String
        Dim sArg As String = ""
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/PATH") >= 0 Then
                sArg = cmdarg.Trim.Substring(6).Replace("""", "")
                ' A non-empty returned path always ends in a backslash, so callers can append file
                ' names directly.
                If sArg.Length > 0 AndAlso sArg.Substring(sArg.Length - 1) <> "\" Then
                    sArg += "\"
                End If
                Return sArg
            End If
        Next
        Return sArg
    End Function

    ''' <summary>
    ''' Waiting is the default. Only an argument containing /WAITFOREXIT=FALSE, in any case, turns
    ''' it off, so /WaitForExit=0 still returns True.
    ''' </summary>
    Public Shared Function FindWaitForExit() As Boolean
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/WAITFOREXIT=FALSE") >= 0 Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Substring(6) drops the /TYPE= prefix and keeps the value's case, which Main upper-cases when
    ''' matching: /Type=Racuni gives Racuni. A /SUBTYPE argument does not contain /TYPE, so it is
    ''' never picked up here.
    ''' </summary>
    Public Shared Function FindType() As String
        Dim sArg As String = ""
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/TYPE") >= 0 Then
                sArg = cmdarg.Trim.Substring(6)
                Return sArg
            End If
        Next
        Return sArg
    End Function

    ''' <summary>
    ''' Substring(9) drops the nine-character /SUBTYPE= prefix. This search needs the slash, while
    ''' FindInterfaceType accepts SUBTYPE anywhere in an argument.
    ''' </summary>
    Public Shared Function FindSubType() As String
        Dim sArg As String = ""
        For Each cmdarg As String In My.Application.CommandLineArgs
            If cmdarg.ToUpper.IndexOf("/SUBTYPE") >= 0 Then
                sArg = cmdarg.Trim.Substring(9)
                Return sArg
            End If
        Next
        Return sArg
    End Function

End Class
