Namespace dsSyneliaTableAdapters
    
    Partial Public Class SYNELIA_KASA_ZAGTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SYNELIA_KASA_ZAG"
            tableMapping.ColumnMappings.Add("CID", "CID")
            tableMapping.ColumnMappings.Add("BROJ", "BROJ")
            tableMapping.ColumnMappings.Add("BLAGAJNA", "BLAGAJNA")
            tableMapping.ColumnMappings.Add("DATUM", "DATUM")
            tableMapping.ColumnMappings.Add("PLACANJE_A_CID", "PLACANJE_A_CID")
            tableMapping.ColumnMappings.Add("PLACANJE_A_SIFRA", "PLACANJE_A_SIFRA")
            tableMapping.ColumnMappings.Add("PLACANJE_A_IZNOS_BRUTO", "PLACANJE_A_IZNOS_BRUTO")
            tableMapping.ColumnMappings.Add("PLACANJE_A_POPUST", "PLACANJE_A_POPUST")
            tableMapping.ColumnMappings.Add("PLACANJE_A_IZNOS", "PLACANJE_A_IZNOS")
            tableMapping.ColumnMappings.Add("PLACANJE_B_CID", "PLACANJE_B_CID")
            tableMapping.ColumnMappings.Add("PLACANJE_B_SIFRA", "PLACANJE_B_SIFRA")
            tableMapping.ColumnMappings.Add("PLACANJE_B_IZNOS", "PLACANJE_B_IZNOS")
            tableMapping.ColumnMappings.Add("PLACANJE_B_POPUST", "PLACANJE_B_POPUST")
            tableMapping.ColumnMappings.Add("PLACANJE_B_IZNOS_BRUTO", "PLACANJE_B_IZNOS_BRUTO")
            tableMapping.ColumnMappings.Add("PLACANJE_C_CID", "PLACANJE_C_CID")
            tableMapping.ColumnMappings.Add("PLACANJE_C_SIFRA", "PLACANJE_C_SIFRA")
            tableMapping.ColumnMappings.Add("PLACANJE_C_IZNOS_BRUTO", "PLACANJE_C_IZNOS_BRUTO")
            tableMapping.ColumnMappings.Add("PLACANJE_C_POPUST", "PLACANJE_C_POPUST")
            tableMapping.ColumnMappings.Add("PLACANJE_C_IZNOS", "PLACANJE_C_IZNOS")
            tableMapping.ColumnMappings.Add("IZNOS_RACUNA", "IZNOS_RACUNA")
            tableMapping.ColumnMappings.Add("PLACANJE_POPUST", "PLACANJE_POPUST")
            tableMapping.ColumnMappings.Add("UKUPNO", "UKUPNO")
            tableMapping.ColumnMappings.Add("VRSTA_PRODAJE", "VRSTA_PRODAJE")
            tableMapping.ColumnMappings.Add("VRSTA_RACUNA", "VRSTA_RACUNA")
            tableMapping.ColumnMappings.Add("R1R2_RACUN", "R1R2_RACUN")
            tableMapping.ColumnMappings.Add("PUTOVNICA", "PUTOVNICA")
            tableMapping.ColumnMappings.Add("BROJ_STOLA", "BROJ_STOLA")
            tableMapping.ColumnMappings.Add("PARTNER_CID", "PARTNER_CID")
            tableMapping.ColumnMappings.Add("PARTNER", "PARTNER")
            tableMapping.ColumnMappings.Add("PARTNER_NAZIV", "PARTNER_NAZIV")
            tableMapping.ColumnMappings.Add("PARTNER_ADRESA", "PARTNER_ADRESA")
            tableMapping.ColumnMappings.Add("PARTNER_KVART", "PARTNER_KVART")
            tableMapping.ColumnMappings.Add("PARTNER_POSTA", "PARTNER_POSTA")
            tableMapping.ColumnMappings.Add("PARTNER_MJESTO", "PARTNER_MJESTO")
            tableMapping.ColumnMappings.Add("PARTNER_ZUPANIJA", "PARTNER_ZUPANIJA")
            tableMapping.ColumnMappings.Add("PARTNER_DRZAVA", "PARTNER_DRZAVA")
            tableMapping.ColumnMappings.Add("PARTNER_MB", "PARTNER_MB")
            tableMapping.ColumnMappings.Add("PARTNER_OIB", "PARTNER_OIB")
            tableMapping.ColumnMappings.Add("PARTNER_PDVID", "PARTNER_PDVID")
            tableMapping.ColumnMappings.Add("NARUDZBA", "NARUDZBA")
            tableMapping.ColumnMappings.Add("NAPOMENA", "NAPOMENA")
            tableMapping.ColumnMappings.Add("DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM")
            tableMapping.ColumnMappings.Add("DATUM_FISKALIZACIJE", "DATUM_FISKALIZACIJE")
            tableMapping.ColumnMappings.Add("ZASTITNI_KOD", "ZASTITNI_KOD")
            tableMapping.ColumnMappings.Add("JIR", "JIR")
            tableMapping.ColumnMappings.Add("OPERATER", "OPERATER")
            tableMapping.ColumnMappings.Add("VRIJEME_IZDAVANJA", "VRIJEME_IZDAVANJA")
            tableMapping.ColumnMappings.Add("OPERATER_PREZIME_IME", "OPERATER_PREZIME_IME")
            tableMapping.ColumnMappings.Add("ZATVOREN", "ZATVOREN")
            tableMapping.ColumnMappings.Add("STATUS", "STATUS")
            tableMapping.ColumnMappings.Add("STATUSR", "STATUSR")
            tableMapping.ColumnMappings.Add("JEDINICA", "JEDINICA")
            tableMapping.ColumnMappings.Add("ZAPISNIK_CID", "ZAPISNIK_CID")
            tableMapping.ColumnMappings.Add("TEMELJ_CID", "TEMELJ_CID")
            tableMapping.ColumnMappings.Add("IMPORT_ID", "IMPORT_ID")
            tableMapping.ColumnMappings.Add("REPLICATION_ID", "REPLICATION_ID")
            tableMapping.ColumnMappings.Add("PLACE_STA_CID", "PLACE_STA_CID")
            tableMapping.ColumnMappings.Add("SERIJSKI_BROJ", "SERIJSKI_BROJ")
            tableMapping.ColumnMappings.Add("USERCREATED", "USERCREATED")
            tableMapping.ColumnMappings.Add("DATECREATED", "DATECREATED")
            tableMapping.ColumnMappings.Add("USERMODIFIED", "USERMODIFIED")
            tableMapping.ColumnMappings.Add("DATEMODIFIED", "DATEMODIFIED")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [KASA_ZAG] WHERE (([CID] = @Original_CID) AND ([BROJ] = @Original_BR"& _ 
                "OJ) AND ([BLAGAJNA] = @Original_BLAGAJNA) AND ([DATUM] = @Original_DATUM) AND ("& _ 
                "(@IsNull_PLACANJE_A_CID = 1 AND [PLACANJE_A_CID] IS NULL) OR ([PLACANJE_A_CID] ="& _ 
                " @Original_PLACANJE_A_CID)) AND ([PLACANJE_A_SIFRA] = @Original_PLACANJE_A_SIFRA"& _ 
                ") AND ([PLACANJE_A_IZNOS_BRUTO] = @Original_PLACANJE_A_IZNOS_BRUTO) AND ([PLACAN"& _ 
                "JE_A_POPUST] = @Original_PLACANJE_A_POPUST) AND ([PLACANJE_A_IZNOS] = @Original_"& _ 
                "PLACANJE_A_IZNOS) AND ((@IsNull_PLACANJE_B_CID = 1 AND [PLACANJE_B_CID] IS NULL)"& _ 
                " OR ([PLACANJE_B_CID] = @Original_PLACANJE_B_CID)) AND ([PLACANJE_B_SIFRA] = @Or"& _ 
                "iginal_PLACANJE_B_SIFRA) AND ([PLACANJE_B_IZNOS] = @Original_PLACANJE_B_IZNOS) A"& _ 
                "ND ([PLACANJE_B_POPUST] = @Original_PLACANJE_B_POPUST) AND ([PLACANJE_B_IZNOS_BR"& _ 
                "UTO] = @Original_PLACANJE_B_IZNOS_BRUTO) AND ((@IsNull_PLACANJE_C_CID = 1 AND [P"& _ 
                "LACANJE_C_CID] IS NULL) OR ([PLACANJE_C_CID] = @Original_PLACANJE_C_CID)) AND (["& _ 
                "PLACANJE_C_SIFRA] = @Original_PLACANJE_C_SIFRA) AND ([PLACANJE_C_IZNOS_BRUTO] = "& _ 
                "@Original_PLACANJE_C_IZNOS_BRUTO) AND ([PLACANJE_C_POPUST] = @Original_PLACANJE_"& _ 
                "C_POPUST) AND ([PLACANJE_C_IZNOS] = @Original_PLACANJE_C_IZNOS) AND ([IZNOS_RACU"& _ 
                "NA] = @Original_IZNOS_RACUNA) AND ([PLACANJE_POPUST] = @Original_PLACANJE_POPUST"& _ 
                ") AND ([UKUPNO] = @Original_UKUPNO) AND ([VRSTA_PRODAJE] = @Original_VRSTA_PRODA"& _ 
                "JE) AND ([VRSTA_RACUNA] = @Original_VRSTA_RACUNA) AND ([R1R2_RACUN] = @Original_"& _ 
                "R1R2_RACUN) AND ([PUTOVNICA] = @Original_PUTOVNICA) AND ([BROJ_STOLA] = @Origina"& _ 
                "l_BROJ_STOLA) AND ((@IsNull_PARTNER_CID = 1 AND [PARTNER_CID] IS NULL) OR ([PART"& _ 
                "NER_CID] = @Original_PARTNER_CID)) AND ([PARTNER] = @Original_PARTNER) AND ([PAR"& _ 
                "TNER_NAZIV] = @Original_PARTNER_NAZIV) AND ([PARTNER_ADRESA] = @Original_PARTNER"& _ 
                "_ADRESA) AND ((@IsNull_PARTNER_KVART = 1 AND [PARTNER_KVART] IS NULL) OR ([PARTN"& _ 
                "ER_KVART] = @Original_PARTNER_KVART)) AND ([PARTNER_POSTA] = @Original_PARTNER_P"& _ 
                "OSTA) AND ([PARTNER_MJESTO] = @Original_PARTNER_MJESTO) AND ((@IsNull_PARTNER_Z"& _ 
                "UPANIJA = 1 AND [PARTNER_ZUPANIJA] IS NULL) OR ([PARTNER_ZUPANIJA] = @Original_P"& _ 
                "ARTNER_ZUPANIJA)) AND ((@IsNull_PARTNER_DRZAVA = 1 AND [PARTNER_DRZAVA] IS NULL)"& _ 
                " OR ([PARTNER_DRZAVA] = @Original_PARTNER_DRZAVA)) AND ([PARTNER_MB] = @Origina"& _ 
                "l_PARTNER_MB) AND ([PARTNER_OIB] = @Original_PARTNER_OIB) AND ([PARTNER_PDVID] ="& _ 
                " @Original_PARTNER_PDVID) AND ([NARUDZBA] = @Original_NARUDZBA) AND ((@IsNull_DA"& _ 
                "TUM_ZAHTJEVA_ZA_FISKALIZACIJOM = 1 AND [DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM] IS NUL"& _ 
                "L) OR ([DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM] = @Original_DATUM_ZAHTJEVA_ZA_FISKALIZ"& _ 
                "ACIJOM)) AND ((@IsNull_DATUM_FISKALIZACIJE = 1 AND [DATUM_FISKALIZACIJE] IS NULL"& _ 
                ") OR ([DATUM_FISKALIZACIJE] = @Original_DATUM_FISKALIZACIJE)) AND ((@IsNull_ZAST"& _ 
                "ITNI_KOD = 1 AND [ZASTITNI_KOD] IS NULL) OR ([ZASTITNI_KOD] = @Original_ZASTITNI"& _ 
                "_KOD)) AND ((@IsNull_JIR = 1 AND [JIR] IS NULL) OR ([JIR] = @Original_JIR)) AND ("& _ 
                "[OPERATER] = @Original_OPERATER) AND ((@IsNull_VRIJEME_IZDAVANJA = 1 AND [VRIJEM"& _ 
                "E_IZDAVANJA] IS NULL) OR ([VRIJEME_IZDAVANJA] = @Original_VRIJEME_IZDAVANJA)) AN"& _ 
                "D ([OPERATER_PREZIME_IME] = @Original_OPERATER_PREZIME_IME) AND ([ZATVOREN] = @O"& _ 
                "riginal_ZATVOREN) AND ([STATUS] = @Original_STATUS) AND ([STATUSR] = @Original_S"& _ 
                "TATUSR) AND ([JEDINICA] = @Original_JEDINICA) AND ((@IsNull_ZAPISNIK_CID = 1 AND"& _ 
                " [ZAPISNIK_CID] IS NULL) OR ([ZAPISNIK_CID] = @Original_ZAPISNIK_CID)) AND ((@Is"& _ 
                "Null_TEMELJ_CID = 1 AND [TEMELJ_CID] IS NULL) OR ([TEMELJ_CID] = @Original_TEMELJ"& _ 
                "_CID)) AND ([IMPORT_ID] = @Original_IMPORT_ID) AND ([REPLICATION_ID] = @Original"& _ 
                "_REPLICATION_ID) AND ((@IsNull_PLACE_STA_CID = 1 AND [PLACE_STA_CID] IS NULL) OR"& _ 
                " ([PLACE_STA_CID] = @Original_PLACE_STA_CID)) AND ([SERIJSKI_BROJ] = @Original_S"& _ 
                "ERIJSKI_BROJ) AND ([USERCREATED] = @Original_USERCREATED) AND ([DATECREATED] = "& _ 
                "@Original_DATECREATED) AND ([USERMODIFIED] = @Original_USERMODIFIED) AND ([DATEM"& _ 
                "ODIFIED] = @Original_DATEMODIFIED))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BROJ", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BLAGAJNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BLAGAJNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATUM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACANJE_A_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_A_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACANJE_B_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_B_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACANJE_C_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_C_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IZNOS_RACUNA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IZNOS_RACUNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UKUPNO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "UKUPNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VRSTA_PRODAJE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_PRODAJE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VRSTA_RACUNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_RACUNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_R1R2_RACUN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "R1R2_RACUN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PUTOVNICA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PUTOVNICA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BROJ_STOLA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ_STOLA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_NAZIV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_ADRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ADRESA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_KVART", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_KVART", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_KVART", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_KVART", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_POSTA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_POSTA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_MJESTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MJESTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_ZUPANIJA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ZUPANIJA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_ZUPANIJA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ZUPANIJA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_DRZAVA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_DRZAVA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_DRZAVA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_DRZAVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_MB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_OIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_OIB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_PDVID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_PDVID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NARUDZBA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DATUM_FISKALIZACIJE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_FISKALIZACIJE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATUM_FISKALIZACIJE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_FISKALIZACIJE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ZASTITNI_KOD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZASTITNI_KOD", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ZASTITNI_KOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZASTITNI_KOD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_JIR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JIR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JIR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JIR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OPERATER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VRIJEME_IZDAVANJA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRIJEME_IZDAVANJA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VRIJEME_IZDAVANJA", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRIJEME_IZDAVANJA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OPERATER_PREZIME_IME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER_PREZIME_IME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ZATVOREN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZATVOREN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_STATUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_STATUSR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUSR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JEDINICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JEDINICA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ZAPISNIK_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZAPISNIK_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ZAPISNIK_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZAPISNIK_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TEMELJ_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEMELJ_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TEMELJ_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEMELJ_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACE_STA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACE_STA_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACE_STA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACE_STA_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SERIJSKI_BROJ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SERIJSKI_BROJ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [KASA_ZAG] ([BROJ], [BLAGAJNA], [DATUM], [PLACANJE_A_CID], [PLACANJE_"& _ 
                "A_SIFRA], [PLACANJE_A_IZNOS_BRUTO], [PLACANJE_A_POPUST], [PLACANJE_A_IZNOS], [PL"& _ 
                "ACANJE_B_CID], [PLACANJE_B_SIFRA], [PLACANJE_B_IZNOS], [PLACANJE_B_POPUST], [PLA"& _ 
                "CANJE_B_IZNOS_BRUTO], [PLACANJE_C_CID], [PLACANJE_C_SIFRA], [PLACANJE_C_IZNOS_BR"& _ 
                "UTO], [PLACANJE_C_POPUST], [PLACANJE_C_IZNOS], [IZNOS_RACUNA], [PLACANJE_POPUST]"& _ 
                ", [UKUPNO], [VRSTA_PRODAJE], [VRSTA_RACUNA], [R1R2_RACUN], [PUTOVNICA], [BROJ_ST"& _ 
                "OLA], [PARTNER_CID], [PARTNER], [PARTNER_NAZIV], [PARTNER_ADRESA], [PARTNER_KVAR"& _ 
                "T], [PARTNER_POSTA], [PARTNER_MJESTO], [PARTNER_ZUPANIJA], [PARTNER_DRZAVA], [PA"& _ 
                "RTNER_MB], [PARTNER_OIB], [PARTNER_PDVID], [NARUDZBA], [NAPOMENA], [DATUM_ZAHTJE"& _ 
                "VA_ZA_FISKALIZACIJOM], [DATUM_FISKALIZACIJE], [ZASTITNI_KOD], [JIR], [OPERATER],"& _ 
                " [VRIJEME_IZDAVANJA], [OPERATER_PREZIME_IME], [ZATVOREN], [STATUS], [STATUSR], ["& _ 
                "JEDINICA], [ZAPISNIK_CID], [TEMELJ_CID], [IMPORT_ID], [REPLICATION_ID], [PLACE_S"& _ 
                "TA_CID], [SERIJSKI_BROJ], [USERCREATED], [DATECREATED], [USERMODIFIED], [DATEMOD"& _ 
                "IFIED]) VALUES (@BROJ, @BLAGAJNA, @DATUM, @PLACANJE_A_CID, @PLACANJE_A_SIFRA, @P"& _ 
                "LACANJE_A_IZNOS_BRUTO, @PLACANJE_A_POPUST, @PLACANJE_A_IZNOS, @PLACANJE_B_CID, @"& _ 
                "PLACANJE_B_SIFRA, @PLACANJE_B_IZNOS, @PLACANJE_B_POPUST, @PLACANJE_B_IZNOS_BRUTO"& _ 
                ", @PLACANJE_C_CID, @PLACANJE_C_SIFRA, @PLACANJE_C_IZNOS_BRUTO, @PLACANJE_C_POPUS"& _ 
                "T, @PLACANJE_C_IZNOS, @IZNOS_RACUNA, @PLACANJE_POPUST, @UKUPNO, @VRSTA_PRODAJE, "& _ 
                "@VRSTA_RACUNA, @R1R2_RACUN, @PUTOVNICA, @BROJ_STOLA, @PARTNER_CID, @PARTNER, @PA"& _ 
                "RTNER_NAZIV, @PARTNER_ADRESA, @PARTNER_KVART, @PARTNER_POSTA, @PARTNER_MJESTO, @"& _ 
                "PARTNER_ZUPANIJA, @PARTNER_DRZAVA, @PARTNER_MB, @PARTNER_OIB, @PARTNER_PDVID, @N"& _ 
                "ARUDZBA, @NAPOMENA, @DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM, @DATUM_FISKALIZACIJE, @ZA"& _ 
                "STITNI_KOD, @JIR, @OPERATER, @VRIJEME_IZDAVANJA, @OPERATER_PREZIME_IME, @ZATVOREN"& _ 
                ", @STATUS, @STATUSR, @JEDINICA, @ZAPISNIK_CID, @TEMELJ_CID, @IMPORT_ID, @REPLICA"& _ 
                "TION_ID, @PLACE_STA_CID, @SERIJSKI_BROJ, @USERCREATED, @DATECREATED, @USERMODIFI"& _ 
                "ED, @DATEMODIFIED);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CID, BROJ, BLAGAJNA, DATUM, PLACANJE_A_CID, PLACANJE_A_SIFR"& _ 
                "A, PLACANJE_A_IZNOS_BRUTO, PLACANJE_A_POPUST, PLACANJE_A_IZNOS, PLACANJE_B_CID, "& _ 
                "PLACANJE_B_SIFRA, PLACANJE_B_IZNOS, PLACANJE_B_POPUST, PLACANJE_B_IZNOS_BRUTO, P"& _ 
                "LACANJE_C_CID, PLACANJE_C_SIFRA, PLACANJE_C_IZNOS_BRUTO, PLACANJE_C_POPUST, PLAC"& _ 
                "ANJE_C_IZNOS, IZNOS_RACUNA, PLACANJE_POPUST, UKUPNO, VRSTA_PRODAJE, VRSTA_RACUNA"& _ 
                ", R1R2_RACUN, PUTOVNICA, BROJ_STOLA, PARTNER_CID, PARTNER, PARTNER_NAZIV, PARTNE"& _ 
                "R_ADRESA, PARTNER_KVART, PARTNER_POSTA, PARTNER_MJESTO, PARTNER_ZUPANIJA, PARTNE"& _ 
                "R_DRZAVA, PARTNER_MB, PARTNER_OIB, PARTNER_PDVID, NARUDZBA, NAPOMENA, DATUM_ZAHT"& _ 
                "JEVA_ZA_FISKALIZACIJOM, DATUM_FISKALIZACIJE, ZASTITNI_KOD, JIR, OPERATER, VRIJEM"& _ 
                "E_IZDAVANJA, OPERATER_PREZIME_IME, ZATVOREN, STATUS, STATUSR, JEDINICA, ZAPISNIK"& _ 
                "_CID, TEMELJ_CID, IMPORT_ID, REPLICATION_ID, PLACE_STA_CID, SERIJSKI_BROJ, USERC"& _ 
                "REATED, DATECREATED, USERMODIFIED, DATEMODIFIED FROM KASA_ZAG WHERE (CID = SCOPE"& _ 
                "_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BROJ", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BLAGAJNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BLAGAJNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATUM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_A_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_B_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_C_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IZNOS_RACUNA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IZNOS_RACUNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UKUPNO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "UKUPNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VRSTA_PRODAJE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_PRODAJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VRSTA_RACUNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_RACUNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@R1R2_RACUN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "R1R2_RACUN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PUTOVNICA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PUTOVNICA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BROJ_STOLA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ_STOLA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_ADRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ADRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_KVART", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_KVART", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_POSTA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_POSTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_MJESTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MJESTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_ZUPANIJA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ZUPANIJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_DRZAVA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_DRZAVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_MB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_OIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_OIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_PDVID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_PDVID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NARUDZBA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAPOMENA", Global.System.Data.SqlDbType.Text, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAPOMENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATUM_FISKALIZACIJE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_FISKALIZACIJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZASTITNI_KOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZASTITNI_KOD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JIR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JIR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPERATER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VRIJEME_IZDAVANJA", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRIJEME_IZDAVANJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPERATER_PREZIME_IME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER_PREZIME_IME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZATVOREN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZATVOREN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATUSR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUSR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JEDINICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JEDINICA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZAPISNIK_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZAPISNIK_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TEMELJ_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEMELJ_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACE_STA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACE_STA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SERIJSKI_BROJ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SERIJSKI_BROJ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [KASA_ZAG] SET [BROJ] = @BROJ, [BLAGAJNA] = @BLAGAJNA, [DATUM] = @DATUM, ["& _ 
                "PLACANJE_A_CID] = @PLACANJE_A_CID, [PLACANJE_A_SIFRA] = @PLACANJE_A_SIFRA, [PLAC"& _ 
                "ANJE_A_IZNOS_BRUTO] = @PLACANJE_A_IZNOS_BRUTO, [PLACANJE_A_POPUST] = @PLACANJE_A"& _ 
                "_POPUST, [PLACANJE_A_IZNOS] = @PLACANJE_A_IZNOS, [PLACANJE_B_CID] = @PLACANJE_B_"& _ 
                "CID, [PLACANJE_B_SIFRA] = @PLACANJE_B_SIFRA, [PLACANJE_B_IZNOS] = @PLACANJE_B_IZ"& _ 
                "NOS, [PLACANJE_B_POPUST] = @PLACANJE_B_POPUST, [PLACANJE_B_IZNOS_BRUTO] = @PLACAN"& _ 
                "JE_B_IZNOS_BRUTO, [PLACANJE_C_CID] = @PLACANJE_C_CID, [PLACANJE_C_SIFRA] = @PLAC"& _ 
                "ANJE_C_SIFRA, [PLACANJE_C_IZNOS_BRUTO] = @PLACANJE_C_IZNOS_BRUTO, [PLACANJE_C_PO"& _ 
                "PUST] = @PLACANJE_C_POPUST, [PLACANJE_C_IZNOS] = @PLACANJE_C_IZNOS, [IZNOS_RACUN"& _ 
                "A] = @IZNOS_RACUNA, [PLACANJE_POPUST] = @PLACANJE_POPUST, [UKUPNO] = @UKUPNO, [V"& _ 
                "RSTA_PRODAJE] = @VRSTA_PRODAJE, [VRSTA_RACUNA] = @VRSTA_RACUNA, [R1R2_RACUN] = @R"& _ 
                "1R2_RACUN, [PUTOVNICA] = @PUTOVNICA, [BROJ_STOLA] = @BROJ_STOLA, [PARTNER_CID] = "& _ 
                "@PARTNER_CID, [PARTNER] = @PARTNER, [PARTNER_NAZIV] = @PARTNER_NAZIV, [PARTNER_A"& _ 
                "DRESA] = @PARTNER_ADRESA, [PARTNER_KVART] = @PARTNER_KVART, [PARTNER_POSTA] = @P"& _ 
                "ARTNER_POSTA, [PARTNER_MJESTO] = @PARTNER_MJESTO, [PARTNER_ZUPANIJA] = @PARTNER_"& _ 
                "ZUPANIJA, [PARTNER_DRZAVA] = @PARTNER_DRZAVA, [PARTNER_MB] = @PARTNER_MB, [PARTN"& _ 
                "ER_OIB] = @PARTNER_OIB, [PARTNER_PDVID] = @PARTNER_PDVID, [NARUDZBA] = @NARUDZBA"& _ 
                ", [NAPOMENA] = @NAPOMENA, [DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM] = @DATUM_ZAHTJEVA_Z"& _ 
                "A_FISKALIZACIJOM, [DATUM_FISKALIZACIJE] = @DATUM_FISKALIZACIJE, [ZASTITNI_KOD] ="& _ 
                " @ZASTITNI_KOD, [JIR] = @JIR, [OPERATER] = @OPERATER, [VRIJEME_IZDAVANJA] = @VRI"& _ 
                "JEME_IZDAVANJA, [OPERATER_PREZIME_IME] = @OPERATER_PREZIME_IME, [ZATVOREN] = @ZA"& _ 
                "TVOREN, [STATUS] = @STATUS, [STATUSR] = @STATUSR, [JEDINICA] = @JEDINICA, [ZAPISN"& _ 
                "IK_CID] = @ZAPISNIK_CID, [TEMELJ_CID] = @TEMELJ_CID, [IMPORT_ID] = @IMPORT_ID, ["& _ 
                "REPLICATION_ID] = @REPLICATION_ID, [PLACE_STA_CID] = @PLACE_STA_CID, [SERIJSKI_B"& _ 
                "ROJ] = @SERIJSKI_BROJ, [USERCREATED] = @USERCREATED, [DATECREATED] = @DATECREAT"& _ 
                "ED, [USERMODIFIED] = @USERMODIFIED, [DATEMODIFIED] = @DATEMODIFIED WHERE (([CID]"& _ 
                " = @Original_CID) AND ([BROJ] = @Original_BROJ) AND ([BLAGAJNA] = @Original_BLAG"& _ 
                "AJNA) AND ([DATUM] = @Original_DATUM) AND ((@IsNull_PLACANJE_A_CID = 1 AND [PLAC"& _ 
                "ANJE_A_CID] IS NULL) OR ([PLACANJE_A_CID] = @Original_PLACANJE_A_CID)) AND ([PLA"& _ 
                "CANJE_A_SIFRA] = @Original_PLACANJE_A_SIFRA) AND ([PLACANJE_A_IZNOS_BRUTO] = @Or"& _ 
                "iginal_PLACANJE_A_IZNOS_BRUTO) AND ([PLACANJE_A_POPUST] = @Original_PLACANJE_A_PO"& _ 
                "PUST) AND ([PLACANJE_A_IZNOS] = @Original_PLACANJE_A_IZNOS) AND ((@IsNull_PLACAN"& _ 
                "JE_B_CID = 1 AND [PLACANJE_B_CID] IS NULL) OR ([PLACANJE_B_CID] = @Original_PLAC"& _ 
                "ANJE_B_CID)) AND ([PLACANJE_B_SIFRA] = @Original_PLACANJE_B_SIFRA) AND ([PLACANJ"& _ 
                "E_B_IZNOS] = @Original_PLACANJE_B_IZNOS) AND ([PLACANJE_B_POPUST] = @Original_PLA"& _ 
                "CANJE_B_POPUST) AND ([PLACANJE_B_IZNOS_BRUTO] = @Original_PLACANJE_B_IZNOS_BRUTO"& _ 
                ") AND ((@IsNull_PLACANJE_C_CID = 1 AND [PLACANJE_C_CID] IS NULL) OR ([PLACANJE_C"& _ 
                "_CID] = @Original_PLACANJE_C_CID)) AND ([PLACANJE_C_SIFRA] = @Original_PLACANJE_C"& _ 
                "_SIFRA) AND ([PLACANJE_C_IZNOS_BRUTO] = @Original_PLACANJE_C_IZNOS_BRUTO) AND (["& _ 
                "PLACANJE_C_POPUST] = @Original_PLACANJE_C_POPUST) AND ([PLACANJE_C_IZNOS] = @Ori"& _ 
                "ginal_PLACANJE_C_IZNOS) AND ([IZNOS_RACUNA] = @Original_IZNOS_RACUNA) AND ([PLAC"& _ 
                "ANJE_POPUST] = @Original_PLACANJE_POPUST) AND ([UKUPNO] = @Original_UKUPNO) AND "& _ 
                "([VRSTA_PRODAJE] = @Original_VRSTA_PRODAJE) AND ([VRSTA_RACUNA] = @Original_VRST"& _ 
                "A_RACUNA) AND ([R1R2_RACUN] = @Original_R1R2_RACUN) AND ([PUTOVNICA] = @Original"& _ 
                "_PUTOVNICA) AND ([BROJ_STOLA] = @Original_BROJ_STOLA) AND ((@IsNull_PARTNER_CID "& _ 
                "= 1 AND [PARTNER_CID] IS NULL) OR ([PARTNER_CID] = @Original_PARTNER_CID)) AND (["& _ 
                "PARTNER] = @Original_PARTNER) AND ([PARTNER_NAZIV] = @Original_PARTNER_NAZIV) AN"& _ 
                "D ([PARTNER_ADRESA] = @Original_PARTNER_ADRESA) AND ((@IsNull_PARTNER_KVART = 1 "& _ 
                "AND [PARTNER_KVART] IS NULL) OR ([PARTNER_KVART] = @Original_PARTNER_KVART)) AND "& _ 
                "([PARTNER_POSTA] = @Original_PARTNER_POSTA) AND ([PARTNER_MJESTO] = @Original_PA"& _ 
                "RTNER_MJESTO) AND ((@IsNull_PARTNER_ZUPANIJA = 1 AND [PARTNER_ZUPANIJA] IS NULL)"& _ 
                " OR ([PARTNER_ZUPANIJA] = @Original_PARTNER_ZUPANIJA)) AND ((@IsNull_PARTNER_DRZ"& _ 
                "AVA = 1 AND [PARTNER_DRZAVA] IS NULL) OR ([PARTNER_DRZAVA] = @Original_PARTNER_D"& _ 
                "RZAVA)) AND ([PARTNER_MB] = @Original_PARTNER_MB) AND ([PARTNER_OIB] = @Original"& _ 
                "_PARTNER_OIB) AND ([PARTNER_PDVID] = @Original_PARTNER_PDVID) AND ([NARUDZBA] = @"& _ 
                "Original_NARUDZBA) AND ((@IsNull_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM = 1 AND [DATUM"& _ 
                "_ZAHTJEVA_ZA_FISKALIZACIJOM] IS NULL) OR ([DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM] = @"& _ 
                "Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM)) AND ((@IsNull_DATUM_FISKALIZACIJE = "& _ 
                "1 AND [DATUM_FISKALIZACIJE] IS NULL) OR ([DATUM_FISKALIZACIJE] = @Original_DATUM"& _ 
                "_FISKALIZACIJE)) AND ((@IsNull_ZASTITNI_KOD = 1 AND [ZASTITNI_KOD] IS NULL) OR ("& _ 
                "[ZASTITNI_KOD] = @Original_ZASTITNI_KOD)) AND ((@IsNull_JIR = 1 AND [JIR] IS NUL"& _ 
                "L) OR ([JIR] = @Original_JIR)) AND ([OPERATER] = @Original_OPERATER) AND ((@IsNu"& _ 
                "ll_VRIJEME_IZDAVANJA = 1 AND [VRIJEME_IZDAVANJA] IS NULL) OR ([VRIJEME_IZDAVANJA"& _ 
                "] = @Original_VRIJEME_IZDAVANJA)) AND ([OPERATER_PREZIME_IME] = @Original_OPERAT"& _ 
                "ER_PREZIME_IME) AND ([ZATVOREN] = @Original_ZATVOREN) AND ([STATUS] = @Original_"& _ 
                "STATUS) AND ([STATUSR] = @Original_STATUSR) AND ([JEDINICA] = @Original_JEDINICA)"& _ 
                " AND ((@IsNull_ZAPISNIK_CID = 1 AND [ZAPISNIK_CID] IS NULL) OR ([ZAPISNIK_CID] = "& _ 
                "@Original_ZAPISNIK_CID)) AND ((@IsNull_TEMELJ_CID = 1 AND [TEMELJ_CID] IS NULL) O"& _ 
                "R ([TEMELJ_CID] = @Original_TEMELJ_CID)) AND ([IMPORT_ID] = @Original_IMPORT_ID) "& _ 
                "AND ([REPLICATION_ID] = @Original_REPLICATION_ID) AND ((@IsNull_PLACE_STA_CID = "& _ 
                "1 AND [PLACE_STA_CID] IS NULL) OR ([PLACE_STA_CID] = @Original_PLACE_STA_CID)) AN"& _ 
                "D ([SERIJSKI_BROJ] = @Original_SERIJSKI_BROJ) AND ([USERCREATED] = @Original_USE"& _ 
                "RCREATED) AND ([DATECREATED] = @Original_DATECREATED) AND ([USERMODIFIED] = @Ori"& _ 
                "ginal_USERMODIFIED) AND ([DATEMODIFIED] = @Original_DATEMODIFIED));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CID, BROJ, BL"& _ 
                "AGAJNA, DATUM, PLACANJE_A_CID, PLACANJE_A_SIFRA, PLACANJE_A_IZNOS_BRUTO, PLACANJ"& _ 
                "E_A_POPUST, PLACANJE_A_IZNOS, PLACANJE_B_CID, PLACANJE_B_SIFRA, PLACANJE_B_IZNOS,"& _ 
                " PLACANJE_B_POPUST, PLACANJE_B_IZNOS_BRUTO, PLACANJE_C_CID, PLACANJE_C_SIFRA, PLA"& _ 
                "CANJE_C_IZNOS_BRUTO, PLACANJE_C_POPUST, PLACANJE_C_IZNOS, IZNOS_RACUNA, PLACANJE_"& _ 
                "POPUST, UKUPNO, VRSTA_PRODAJE, VRSTA_RACUNA, R1R2_RACUN, PUTOVNICA, BROJ_STOLA, P"& _ 
                "ARTNER_CID, PARTNER, PARTNER_NAZIV, PARTNER_ADRESA, PARTNER_KVART, PARTNER_POSTA"& _ 
                ", PARTNER_MJESTO, PARTNER_ZUPANIJA, PARTNER_DRZAVA, PARTNER_MB, PARTNER_OIB, PART"& _ 
                "NER_PDVID, NARUDZBA, NAPOMENA, DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM, DATUM_FISKALIZA"& _ 
                "CIJE, ZASTITNI_KOD, JIR, OPERATER, VRIJEME_IZDAVANJA, OPERATER_PREZIME_IME, ZATV"& _ 
                "OREN, STATUS, STATUSR, JEDINICA, ZAPISNIK_CID, TEMELJ_CID, IMPORT_ID, REPLICATIO"& _ 
                "N_ID, PLACE_STA_CID, SERIJSKI_BROJ, USERCREATED, DATECREATED, USERMODIFIED, DATE"& _ 
                "MODIFIED FROM KASA_ZAG WHERE (CID = @CID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BROJ", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BLAGAJNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BLAGAJNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATUM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_A_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_A_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_B_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_B_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_SIFRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_C_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_C_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IZNOS_RACUNA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IZNOS_RACUNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACANJE_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UKUPNO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "UKUPNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VRSTA_PRODAJE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_PRODAJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VRSTA_RACUNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_RACUNA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@R1R2_RACUN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "R1R2_RACUN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PUTOVNICA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PUTOVNICA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BROJ_STOLA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ_STOLA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_NAZIV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_ADRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ADRESA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_KVART", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_KVART", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_POSTA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_POSTA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_MJESTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MJESTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_ZUPANIJA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ZUPANIJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_DRZAVA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_DRZAVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_MB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_OIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_OIB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PARTNER_PDVID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_PDVID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NARUDZBA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NAPOMENA", Global.System.Data.SqlDbType.Text, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NAPOMENA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATUM_FISKALIZACIJE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_FISKALIZACIJE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZASTITNI_KOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZASTITNI_KOD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JIR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JIR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPERATER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VRIJEME_IZDAVANJA", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRIJEME_IZDAVANJA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OPERATER_PREZIME_IME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER_PREZIME_IME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZATVOREN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZATVOREN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATUSR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUSR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JEDINICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JEDINICA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZAPISNIK_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZAPISNIK_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TEMELJ_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEMELJ_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLACE_STA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACE_STA_CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SERIJSKI_BROJ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SERIJSKI_BROJ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BROJ", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BLAGAJNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BLAGAJNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATUM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACANJE_A_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_A_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_A_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_A_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_A_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACANJE_B_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_B_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_B_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_B_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_B_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACANJE_C_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_SIFRA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACANJE_C_SIFRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_IZNOS_BRUTO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS_BRUTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "PLACANJE_C_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_C_IZNOS", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_C_IZNOS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IZNOS_RACUNA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IZNOS_RACUNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACANJE_POPUST", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "PLACANJE_POPUST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UKUPNO", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 2, "UKUPNO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VRSTA_PRODAJE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_PRODAJE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VRSTA_RACUNA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRSTA_RACUNA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_R1R2_RACUN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "R1R2_RACUN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PUTOVNICA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PUTOVNICA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BROJ_STOLA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BROJ_STOLA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_NAZIV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_NAZIV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_ADRESA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ADRESA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_KVART", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_KVART", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_KVART", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_KVART", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_POSTA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_POSTA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_MJESTO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MJESTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_ZUPANIJA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ZUPANIJA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_ZUPANIJA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_ZUPANIJA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PARTNER_DRZAVA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_DRZAVA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_DRZAVA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_DRZAVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_MB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_MB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_OIB", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_OIB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PARTNER_PDVID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PARTNER_PDVID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NARUDZBA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NARUDZBA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_ZAHTJEVA_ZA_FISKALIZACIJOM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DATUM_FISKALIZACIJE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_FISKALIZACIJE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATUM_FISKALIZACIJE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATUM_FISKALIZACIJE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ZASTITNI_KOD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZASTITNI_KOD", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ZASTITNI_KOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZASTITNI_KOD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_JIR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JIR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JIR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JIR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OPERATER", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_VRIJEME_IZDAVANJA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRIJEME_IZDAVANJA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VRIJEME_IZDAVANJA", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VRIJEME_IZDAVANJA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OPERATER_PREZIME_IME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OPERATER_PREZIME_IME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ZATVOREN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZATVOREN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_STATUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_STATUSR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUSR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JEDINICA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JEDINICA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ZAPISNIK_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZAPISNIK_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ZAPISNIK_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ZAPISNIK_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TEMELJ_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEMELJ_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TEMELJ_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TEMELJ_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IMPORT_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IMPORT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_REPLICATION_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REPLICATION_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PLACE_STA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACE_STA_CID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLACE_STA_CID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLACE_STA_CID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SERIJSKI_BROJ", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SERIJSKI_BROJ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERCREATED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERCREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_USERMODIFIED", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "USERMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DATEMODIFIED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATEMODIFIED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
