Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Class X801AnagraDataTable "

    Partial Public Class X801AnagraDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " DataTable: Init strutture propried del DataTableBase"

        Private Sub InitClass()

            dcX801_DBIVA2023TCO = New System.Data.DataColumn("X801_DBIVA2023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX801_DBIVA2023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX801_DBIVA2023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DBIVA2023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "ANAGRAFICA CONTABILITA'")
            MyBase.Columns.Add(dcX801_DBIVA2023TCO)

            dcX801_FLAG = New System.Data.DataColumn("X801_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_FLAG.MaxLength = 1
            dcX801_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "IDENTIFICATORE RECORD")
            MyBase.Columns.Add(dcX801_FLAG)

            dcX801_Chiave = New System.Data.DataColumn("X801_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Chiave.MaxLength = 2
            dcX801_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(dcX801_Chiave)

            dcX801_CodFis = New System.Data.DataColumn("X801_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFis.MaxLength = 16
            dcX801_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE         ( CHIAVE )")
            MyBase.Columns.Add(dcX801_CodFis)

            dcX801_SubIns = New System.Data.DataColumn("X801_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SubIns.MaxLength = 1
            dcX801_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO  ( CHIAVE )")
            MyBase.Columns.Add(dcX801_SubIns)

            dcX801_TipoDich = New System.Data.DataColumn("X801_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TipoDich.MaxLength = 1
            dcX801_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE     ( CHIAVE )")
            MyBase.Columns.Add(dcX801_TipoDich)

            dcX801_Simulazione = New System.Data.DataColumn("X801_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_Simulazione.DefaultValue = False
            dcX801_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            MyBase.Columns.Add(dcX801_Simulazione)

            dcX801_FisDiv = New System.Data.DataColumn("X801_FisDiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_FisDiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_FisDiv.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_FisDiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FisDiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FisDiv.ExtendedProperties.Add("ExtDescrizioneOrg", "PERSONA FISICA / SOGG. DIVERSO (0/1)")
            MyBase.Columns.Add(dcX801_FisDiv)

            dcX801_Regime = New System.Data.DataColumn("X801_Regime", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_Regime.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Regime.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Regime.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Regime.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Regime.ExtendedProperties.Add("ExtDescrizioneOrg", "REGIME")
            MyBase.Columns.Add(dcX801_Regime)

            dcX801_SocFuse = New System.Data.DataColumn("X801_SocFuse", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_SocFuse.DefaultValue = False
            dcX801_SocFuse.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SocFuse.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SocFuse.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SocFuse.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SocFuse.ExtendedProperties.Add("ExtDescrizioneOrg", "BARR. (X) SE TRASF. SOSTANZIALI SOGG.")
            MyBase.Columns.Add(dcX801_SocFuse)

            dcX801_ParIva = New System.Data.DataColumn("X801_ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ParIva.MaxLength = 11
            dcX801_ParIva.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_ParIva.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX801_ParIva.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ParIva.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ParIva.ExtendedProperties.Add("ExtDescrizioneOrg", "PARTITA IVA")
            MyBase.Columns.Add(dcX801_ParIva)

            dcX801_Artig = New System.Data.DataColumn("X801_Artig", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_Artig.DefaultValue = False
            dcX801_Artig.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Artig.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Artig.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Artig.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Artig.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE ARTIG. ISCR. ALBO")
            MyBase.Columns.Add(dcX801_Artig)

            dcX801_AmmStr = New System.Data.DataColumn("X801_AmmStr", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_AmmStr.DefaultValue = False
            dcX801_AmmStr.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_AmmStr.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_AmmStr.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_AmmStr.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_AmmStr.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE AMMINISTR. STRAORD.")
            MyBase.Columns.Add(dcX801_AmmStr)

            dcX801_VarDataCes = New System.Data.DataColumn("X801_VarDataCes", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarDataCes.DefaultValue = False
            dcX801_VarDataCes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarDataCes.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarDataCes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarDataCes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarDataCes.ExtendedProperties.Add("ExtDescrizioneOrg", "BARR. (X) SE DATA CESS.<>DA IVA2022")
            MyBase.Columns.Add(dcX801_VarDataCes)

            dcX801_DataCes = New System.Data.DataColumn("X801_DataCes", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DataCes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DataCes.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DataCes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DataCes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DataCes.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI CESSAZIONE ATTIV. (ggmmaaaa)")
            MyBase.Columns.Add(dcX801_DataCes)

            dcX801_EMail = New System.Data.DataColumn("X801_EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_EMail.MaxLength = 50
            dcX801_EMail.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_EMail.ExtendedProperties.Add("ExtLenCampoOrg", 50)
            dcX801_EMail.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_EMail.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_EMail.ExtendedProperties.Add("ExtDescrizioneOrg", "EMAIL (POSTA ELETTRONICA)")
            MyBase.Columns.Add(dcX801_EMail)

            dcX801_Filler01 = New System.Data.DataColumn("X801_Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler01.MaxLength = 4
            dcX801_Filler01.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler01.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler01.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler01.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler01.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler01)

            dcX801_Filler02 = New System.Data.DataColumn("X801_Filler02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler02.MaxLength = 10
            dcX801_Filler02.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler02.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler02.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler02.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler02.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler02)

            dcX801_Filler03 = New System.Data.DataColumn("X801_Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler03.MaxLength = 4
            dcX801_Filler03.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler03.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler03.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler03.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler03.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler03)

            dcX801_Filler04 = New System.Data.DataColumn("X801_Filler04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler04.MaxLength = 10
            dcX801_Filler04.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler04.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler04.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler04.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler04.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler04)

            dcX801_Cognome = New System.Data.DataColumn("X801_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Cognome.MaxLength = 24
            dcX801_Cognome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Cognome.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_Cognome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Cognome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Cognome.ExtendedProperties.Add("ExtDescrizioneOrg", "COGNOME (solo PERSONA FISICA)")
            MyBase.Columns.Add(dcX801_Cognome)

            dcX801_Nome = New System.Data.DataColumn("X801_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Nome.MaxLength = 20
            dcX801_Nome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Nome.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_Nome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Nome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Nome.ExtendedProperties.Add("ExtDescrizioneOrg", "NOME    (solo PERSONA FISICA)")
            MyBase.Columns.Add(dcX801_Nome)

            dcX801_DatNas = New System.Data.DataColumn("X801_DatNas", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNas.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNas.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNas.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI NASCITA (ggmmaaaa)")
            MyBase.Columns.Add(dcX801_DatNas)

            dcX801_Sesso = New System.Data.DataColumn("X801_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Sesso.MaxLength = 1
            dcX801_Sesso.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Sesso.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Sesso.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Sesso.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Sesso.ExtendedProperties.Add("ExtDescrizioneOrg", "SESSO (M/F)")
            MyBase.Columns.Add(dcX801_Sesso)

            dcX801_CodComNas = New System.Data.DataColumn("X801_CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNas.MaxLength = 4
            dcX801_CodComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNas.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "COD. ISTAT COMUNE NASC. (Facoltativo)")
            MyBase.Columns.Add(dcX801_CodComNas)

            dcX801_ComNas = New System.Data.DataColumn("X801_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNas.MaxLength = 40
            dcX801_ComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNas.ExtendedProperties.Add("ExtLenCampoOrg", 40)
            dcX801_ComNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI NASCITA")
            MyBase.Columns.Add(dcX801_ComNas)

            dcX801_ProNas = New System.Data.DataColumn("X801_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNas.MaxLength = 2
            dcX801_ProNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNas.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNas.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA DI NASCITA")
            MyBase.Columns.Add(dcX801_ProNas)

            dcX801_VarFisF = New System.Data.DataColumn("X801_VarFisF", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarFisF.DefaultValue = False
            dcX801_VarFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarFisF.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "BARR. (X) SE DOM. FISCALE<>DA IVA2022")
            MyBase.Columns.Add(dcX801_VarFisF)

            dcX801_CodComFisF = New System.Data.DataColumn("X801_CodComFisF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComFisF.MaxLength = 4
            dcX801_CodComFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComFisF.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT DEL COMUNE (Facoltativo)")
            MyBase.Columns.Add(dcX801_CodComFisF)

            dcX801_ComFisF = New System.Data.DataColumn("X801_ComFisF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComFisF.MaxLength = 28
            dcX801_ComFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComFisF.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE")
            MyBase.Columns.Add(dcX801_ComFisF)

            dcX801_ProFisF = New System.Data.DataColumn("X801_ProFisF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProFisF.MaxLength = 2
            dcX801_ProFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProFisF.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProFisF)

            dcX801_IndFisF = New System.Data.DataColumn("X801_IndFisF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndFisF.MaxLength = 30
            dcX801_IndFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndFisF.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO")
            MyBase.Columns.Add(dcX801_IndFisF)

            dcX801_CapFisF = New System.Data.DataColumn("X801_CapFisF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapFisF.MaxLength = 5
            dcX801_CapFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapFisF.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "CAP")
            MyBase.Columns.Add(dcX801_CapFisF)

            dcX801_RagSoc = New System.Data.DataColumn("X801_RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_RagSoc.MaxLength = 60
            dcX801_RagSoc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_RagSoc.ExtendedProperties.Add("ExtLenCampoOrg", 60)
            dcX801_RagSoc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_RagSoc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_RagSoc.ExtendedProperties.Add("ExtDescrizioneOrg", "RAGIONE SOCIALE")
            MyBase.Columns.Add(dcX801_RagSoc)

            dcX801_Natura = New System.Data.DataColumn("X801_Natura", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_Natura.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Natura.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_Natura.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Natura.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Natura.ExtendedProperties.Add("ExtDescrizioneOrg", "NATURA GIURIDICA")
            MyBase.Columns.Add(dcX801_Natura)

            dcX801_VarLeg = New System.Data.DataColumn("X801_VarLeg", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarLeg.DefaultValue = False
            dcX801_VarLeg.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarLeg.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarLeg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarLeg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarLeg.ExtendedProperties.Add("ExtDescrizioneOrg", "BARR. (X) SE SEDE LEGALE<>DA IVA2022")
            MyBase.Columns.Add(dcX801_VarLeg)

            dcX801_CodComFor = New System.Data.DataColumn("X801_CodComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComFor.MaxLength = 4
            dcX801_CodComFor.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComFor.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComFor.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComFor.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComFor.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT DEL COMUNE (Facoltativo)")
            MyBase.Columns.Add(dcX801_CodComFor)

            dcX801_ComFor = New System.Data.DataColumn("X801_ComFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComFor.MaxLength = 28
            dcX801_ComFor.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComFor.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComFor.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComFor.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComFor.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE SEDE LEGALE")
            MyBase.Columns.Add(dcX801_ComFor)

            dcX801_ProFor = New System.Data.DataColumn("X801_ProFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProFor.MaxLength = 2
            dcX801_ProFor.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProFor.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProFor.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProFor.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProFor.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA SEDE LEGALE")
            MyBase.Columns.Add(dcX801_ProFor)

            dcX801_IndFor = New System.Data.DataColumn("X801_IndFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndFor.MaxLength = 30
            dcX801_IndFor.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndFor.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndFor.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndFor.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndFor.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO SEDE LEGALE")
            MyBase.Columns.Add(dcX801_IndFor)

            dcX801_CapFor = New System.Data.DataColumn("X801_CapFor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapFor.MaxLength = 5
            dcX801_CapFor.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapFor.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapFor.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapFor.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapFor.ExtendedProperties.Add("ExtDescrizioneOrg", "CAP SEDE LEGALE")
            MyBase.Columns.Add(dcX801_CapFor)

            dcX801_VarFis = New System.Data.DataColumn("X801_VarFis", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarFis.DefaultValue = False
            dcX801_VarFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarFis.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarFis.ExtendedProperties.Add("ExtDescrizioneOrg", "BARR. (X) SE DOM. FISCALE<>DA IVA2022")
            MyBase.Columns.Add(dcX801_VarFis)

            dcX801_CodComFis = New System.Data.DataColumn("X801_CodComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComFis.MaxLength = 4
            dcX801_CodComFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComFis.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT DEL COMUNE (Facoltativo)")
            MyBase.Columns.Add(dcX801_CodComFis)

            dcX801_ComFis = New System.Data.DataColumn("X801_ComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComFis.MaxLength = 28
            dcX801_ComFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComFis.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComFis.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE")
            MyBase.Columns.Add(dcX801_ComFis)

            dcX801_ProFis = New System.Data.DataColumn("X801_ProFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProFis.MaxLength = 2
            dcX801_ProFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProFis.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProFis.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProFis)

            dcX801_IndFis = New System.Data.DataColumn("X801_IndFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndFis.MaxLength = 30
            dcX801_IndFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndFis.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndFis.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO")
            MyBase.Columns.Add(dcX801_IndFis)

            dcX801_CapFis = New System.Data.DataColumn("X801_CapFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapFis.MaxLength = 5
            dcX801_CapFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapFis.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CAP")
            MyBase.Columns.Add(dcX801_CapFis)

            dcX801_VarNoRes = New System.Data.DataColumn("X801_VarNoRes", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarNoRes.DefaultValue = False
            dcX801_VarNoRes.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarNoRes.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarNoRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarNoRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarNoRes.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE VARIATO RISP.IVA2022")
            MyBase.Columns.Add(dcX801_VarNoRes)

            dcX801_CodEst = New System.Data.DataColumn("X801_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodEst.MaxLength = 3
            dcX801_CodEst.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodEst.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX801_CodEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodEst.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE STATO ESTERO DI RESIDENZA")
            MyBase.Columns.Add(dcX801_CodEst)

            dcX801_DesEst = New System.Data.DataColumn("X801_DesEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_DesEst.MaxLength = 24
            dcX801_DesEst.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_DesEst.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_DesEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DesEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DesEst.ExtendedProperties.Add("ExtDescrizioneOrg", "STATO ESTERO DI RESIDENZA")
            MyBase.Columns.Add(dcX801_DesEst)

            dcX801_NumIdIva = New System.Data.DataColumn("X801_NumIdIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NumIdIva.MaxLength = 20
            dcX801_NumIdIva.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NumIdIva.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NumIdIva.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NumIdIva.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NumIdIva.ExtendedProperties.Add("ExtDescrizioneOrg", "NUMERO DI IDENTIFICAZIONE IVA")
            MyBase.Columns.Add(dcX801_NumIdIva)

            dcX801_VarDic = New System.Data.DataColumn("X801_VarDic", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarDic.DefaultValue = False
            dcX801_VarDic.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarDic.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarDic.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarDic.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarDic.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE VARIATO RISP.IVA2022")
            MyBase.Columns.Add(dcX801_VarDic)

            dcX801_CodFisD = New System.Data.DataColumn("X801_CodFisD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisD.MaxLength = 16
            dcX801_CodFisD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisD.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisD.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE")
            MyBase.Columns.Add(dcX801_CodFisD)

            dcX801_CodCar = New System.Data.DataColumn("X801_CodCar", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_CodCar.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodCar.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_CodCar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodCar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodCar.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE CARICA (1/15)")
            MyBase.Columns.Add(dcX801_CodCar)

            dcX801_CognomeD = New System.Data.DataColumn("X801_CognomeD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeD.MaxLength = 24
            dcX801_CognomeD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeD.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_CognomeD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeD.ExtendedProperties.Add("ExtDescrizioneOrg", "COGNOME")
            MyBase.Columns.Add(dcX801_CognomeD)

            dcX801_NomeD = New System.Data.DataColumn("X801_NomeD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeD.MaxLength = 20
            dcX801_NomeD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeD.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeD.ExtendedProperties.Add("ExtDescrizioneOrg", "NOME")
            MyBase.Columns.Add(dcX801_NomeD)

            dcX801_DatNasD = New System.Data.DataColumn("X801_DatNasD", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasD.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasD.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasD.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI NASCITA")
            MyBase.Columns.Add(dcX801_DatNasD)

            dcX801_SessoD = New System.Data.DataColumn("X801_SessoD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoD.MaxLength = 1
            dcX801_SessoD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoD.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoD.ExtendedProperties.Add("ExtDescrizioneOrg", "SESSO (M/F)")
            MyBase.Columns.Add(dcX801_SessoD)

            dcX801_CodComNasD = New System.Data.DataColumn("X801_CodComNasD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasD.MaxLength = 4
            dcX801_CodComNasD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasD.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasD.ExtendedProperties.Add("ExtDescrizioneOrg", "COD. ISTAT COMUNE NASC. (Facoltativo)")
            MyBase.Columns.Add(dcX801_CodComNasD)

            dcX801_ComNasD = New System.Data.DataColumn("X801_ComNasD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasD.MaxLength = 40
            dcX801_ComNasD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasD.ExtendedProperties.Add("ExtLenCampoOrg", 40)
            dcX801_ComNasD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasD.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI NASCITA")
            MyBase.Columns.Add(dcX801_ComNasD)

            dcX801_ProNasD = New System.Data.DataColumn("X801_ProNasD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasD.MaxLength = 2
            dcX801_ProNasD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasD.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasD.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA DI NASCITA")
            MyBase.Columns.Add(dcX801_ProNasD)

            dcX801_Art74b = New System.Data.DataColumn("X801_Art74b", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_Art74b.DefaultValue = False
            dcX801_Art74b.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Art74b.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Art74b.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Art74b.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Art74b.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X CASELLA ART. 74 BIS")
            MyBase.Columns.Add(dcX801_Art74b)

            dcX801_DatNomina = New System.Data.DataColumn("X801_DatNomina", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNomina.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNomina.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNomina.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNomina.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNomina.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA NOMINA (ggmmaaaa)")
            MyBase.Columns.Add(dcX801_DatNomina)

            dcX801_DatIniProc = New System.Data.DataColumn("X801_DatIniProc", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatIniProc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatIniProc.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatIniProc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatIniProc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatIniProc.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO PROCEDURA (ggmmaaaa)")
            MyBase.Columns.Add(dcX801_DatIniProc)

            dcX801_DatFinProc = New System.Data.DataColumn("X801_DatFinProc", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatFinProc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatFinProc.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatFinProc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatFinProc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatFinProc.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE   PROCEDURA (ggmmaaaa)")
            MyBase.Columns.Add(dcX801_DatFinProc)

            dcX801_NoTerm = New System.Data.DataColumn("X801_NoTerm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NoTerm.MaxLength = 1
            dcX801_NoTerm.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NoTerm.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_NoTerm.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NoTerm.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NoTerm.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE SE PROCEDURA NON TERMINATA")
            MyBase.Columns.Add(dcX801_NoTerm)

            dcX801_CodFisSoc = New System.Data.DataColumn("X801_CodFisSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisSoc.MaxLength = 11
            dcX801_CodFisSoc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodFisSoc.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX801_CodFisSoc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisSoc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisSoc.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE SOCIETA' DICHIARANTE")
            MyBase.Columns.Add(dcX801_CodFisSoc)

            dcX801_DenSocDic = New System.Data.DataColumn("X801_DenSocDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_DenSocDic.MaxLength = 60
            dcX801_DenSocDic.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_DenSocDic.ExtendedProperties.Add("ExtLenCampoOrg", 60)
            dcX801_DenSocDic.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DenSocDic.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DenSocDic.ExtendedProperties.Add("ExtDescrizioneOrg", "DENOMINAZIONE SOCIETA' DICHIARANTE")
            MyBase.Columns.Add(dcX801_DenSocDic)

            dcX801_CodEstD = New System.Data.DataColumn("X801_CodEstD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodEstD.MaxLength = 3
            dcX801_CodEstD.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodEstD.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX801_CodEstD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodEstD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodEstD.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE STATO ESTERO DI RESIDENZA")
            MyBase.Columns.Add(dcX801_CodEstD)

            dcX801_DesEstD = New System.Data.DataColumn("X801_DesEstD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_DesEstD.MaxLength = 24
            dcX801_DesEstD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_DesEstD.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_DesEstD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DesEstD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DesEstD.ExtendedProperties.Add("ExtDescrizioneOrg", "STATO ESTERO DI RESIDENZA")
            MyBase.Columns.Add(dcX801_DesEstD)

            dcX801_StatoFedD = New System.Data.DataColumn("X801_StatoFedD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_StatoFedD.MaxLength = 24
            dcX801_StatoFedD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_StatoFedD.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_StatoFedD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_StatoFedD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_StatoFedD.ExtendedProperties.Add("ExtDescrizioneOrg", "STATO FEDERATO PROVINCIA CONTEA")
            MyBase.Columns.Add(dcX801_StatoFedD)

            dcX801_LocResD = New System.Data.DataColumn("X801_LocResD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_LocResD.MaxLength = 24
            dcX801_LocResD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_LocResD.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX801_LocResD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_LocResD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_LocResD.ExtendedProperties.Add("ExtDescrizioneOrg", "LOCALITA' DI RESIDENZA")
            MyBase.Columns.Add(dcX801_LocResD)

            dcX801_IndEstD = New System.Data.DataColumn("X801_IndEstD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndEstD.MaxLength = 35
            dcX801_IndEstD.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndEstD.ExtendedProperties.Add("ExtLenCampoOrg", 35)
            dcX801_IndEstD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndEstD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndEstD.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO ESTERO")
            MyBase.Columns.Add(dcX801_IndEstD)

            dcX801_Filler05 = New System.Data.DataColumn("X801_Filler05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler05.MaxLength = 4
            dcX801_Filler05.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler05.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler05.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler05.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler05.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler05)

            dcX801_Filler06 = New System.Data.DataColumn("X801_Filler06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler06.MaxLength = 10
            dcX801_Filler06.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler06.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler06.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler06.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler06.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler06)

            dcX801_VarResI = New System.Data.DataColumn("X801_VarResI", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarResI.DefaultValue = False
            dcX801_VarResI.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE VARIATO")
            MyBase.Columns.Add(dcX801_VarResI)

            dcX801_CodFisInc = New System.Data.DataColumn("X801_CodFisInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisInc.MaxLength = 16
            dcX801_CodFisInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE")
            MyBase.Columns.Add(dcX801_CodFisInc)

            dcX801_CognomeInc = New System.Data.DataColumn("X801_CognomeInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeInc.MaxLength = 38
            dcX801_CognomeInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtDescrizioneOrg", "COGNOME O DENOMINAZIONE")
            MyBase.Columns.Add(dcX801_CognomeInc)

            dcX801_NomeInc = New System.Data.DataColumn("X801_NomeInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeInc.MaxLength = 20
            dcX801_NomeInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc.ExtendedProperties.Add("ExtDescrizioneOrg", "NOME")
            MyBase.Columns.Add(dcX801_NomeInc)

            dcX801_SessoInc = New System.Data.DataColumn("X801_SessoInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoInc.MaxLength = 1
            dcX801_SessoInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc.ExtendedProperties.Add("ExtDescrizioneOrg", "SESSO (M/F)")
            MyBase.Columns.Add(dcX801_SessoInc)

            dcX801_DatNasInc = New System.Data.DataColumn("X801_DatNasInc", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI NASCITA  (GGMMAAAA)")
            MyBase.Columns.Add(dcX801_DatNasInc)

            dcX801_CodComNasInc = New System.Data.DataColumn("X801_CodComNasInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc.MaxLength = 4
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComNasInc)

            dcX801_ComNasInc = New System.Data.DataColumn("X801_ComNasInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc.MaxLength = 28
            dcX801_ComNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI NASCITA")
            MyBase.Columns.Add(dcX801_ComNasInc)

            dcX801_ProNasInc = New System.Data.DataColumn("X801_ProNasInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc.MaxLength = 2
            dcX801_ProNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProNasInc)

            dcX801_TipoSoggInc = New System.Data.DataColumn("X801_TipoSoggInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO SOGGETTO")
            MyBase.Columns.Add(dcX801_TipoSoggInc)

            dcX801_CodComResInc = New System.Data.DataColumn("X801_CodComResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc.MaxLength = 4
            dcX801_CodComResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComResInc)

            dcX801_ComResInc = New System.Data.DataColumn("X801_ComResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc.MaxLength = 28
            dcX801_ComResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI RESIDENZA")
            MyBase.Columns.Add(dcX801_ComResInc)

            dcX801_ProResInc = New System.Data.DataColumn("X801_ProResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc.MaxLength = 2
            dcX801_ProResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProResInc)

            dcX801_CapResInc = New System.Data.DataColumn("X801_CapResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc.MaxLength = 5
            dcX801_CapResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "C.A.P.")
            MyBase.Columns.Add(dcX801_CapResInc)

            dcX801_IndResInc = New System.Data.DataColumn("X801_IndResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc.MaxLength = 30
            dcX801_IndResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO")
            MyBase.Columns.Add(dcX801_IndResInc)

            dcX801_Filler07 = New System.Data.DataColumn("X801_Filler07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler07.MaxLength = 4
            dcX801_Filler07.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler07.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler07.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler07.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler07.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler07)

            dcX801_Filler08 = New System.Data.DataColumn("X801_Filler08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler08.MaxLength = 10
            dcX801_Filler08.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler08.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler08.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler08.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler08.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler08)

            dcX801_VarResI2 = New System.Data.DataColumn("X801_VarResI2", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarResI2.DefaultValue = False
            dcX801_VarResI2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI2.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE VARIATO")
            MyBase.Columns.Add(dcX801_VarResI2)

            dcX801_CodFisInc2 = New System.Data.DataColumn("X801_CodFisInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisInc2.MaxLength = 16
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE")
            MyBase.Columns.Add(dcX801_CodFisInc2)

            dcX801_CognomeInc2 = New System.Data.DataColumn("X801_CognomeInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeInc2.MaxLength = 38
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "COGNOME O DENOMINAZIONE")
            MyBase.Columns.Add(dcX801_CognomeInc2)

            dcX801_NomeInc2 = New System.Data.DataColumn("X801_NomeInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeInc2.MaxLength = 20
            dcX801_NomeInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "NOME")
            MyBase.Columns.Add(dcX801_NomeInc2)

            dcX801_SessoInc2 = New System.Data.DataColumn("X801_SessoInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoInc2.MaxLength = 1
            dcX801_SessoInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "SESSO (M/F)")
            MyBase.Columns.Add(dcX801_SessoInc2)

            dcX801_DatNasInc2 = New System.Data.DataColumn("X801_DatNasInc2", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI NASCITA  (GGMMAAAA)")
            MyBase.Columns.Add(dcX801_DatNasInc2)

            dcX801_CodComNasInc2 = New System.Data.DataColumn("X801_CodComNasInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc2.MaxLength = 4
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComNasInc2)

            dcX801_ComNasInc2 = New System.Data.DataColumn("X801_ComNasInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc2.MaxLength = 28
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI NASCITA")
            MyBase.Columns.Add(dcX801_ComNasInc2)

            dcX801_ProNasInc2 = New System.Data.DataColumn("X801_ProNasInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc2.MaxLength = 2
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProNasInc2)

            dcX801_TipoSoggInc2 = New System.Data.DataColumn("X801_TipoSoggInc2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO SOGGETTO (per dettaglio codici")
            MyBase.Columns.Add(dcX801_TipoSoggInc2)

            dcX801_CodComResInc2 = New System.Data.DataColumn("X801_CodComResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc2.MaxLength = 4
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComResInc2)

            dcX801_ComResInc2 = New System.Data.DataColumn("X801_ComResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc2.MaxLength = 28
            dcX801_ComResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI RESIDENZA")
            MyBase.Columns.Add(dcX801_ComResInc2)

            dcX801_ProResInc2 = New System.Data.DataColumn("X801_ProResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc2.MaxLength = 2
            dcX801_ProResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProResInc2)

            dcX801_CapResInc2 = New System.Data.DataColumn("X801_CapResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc2.MaxLength = 5
            dcX801_CapResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "C.A.P.")
            MyBase.Columns.Add(dcX801_CapResInc2)

            dcX801_IndResInc2 = New System.Data.DataColumn("X801_IndResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc2.MaxLength = 30
            dcX801_IndResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO")
            MyBase.Columns.Add(dcX801_IndResInc2)

            dcX801_Filler09 = New System.Data.DataColumn("X801_Filler09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler09.MaxLength = 4
            dcX801_Filler09.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler09.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler09.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler09.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler09.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler09)

            dcX801_Filler10 = New System.Data.DataColumn("X801_Filler10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler10.MaxLength = 10
            dcX801_Filler10.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler10.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler10.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler10.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler10.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler10)

            dcX801_VarResI3 = New System.Data.DataColumn("X801_VarResI3", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarResI3.DefaultValue = False
            dcX801_VarResI3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI3.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI3.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE VARIATO")
            MyBase.Columns.Add(dcX801_VarResI3)

            dcX801_CodFisInc3 = New System.Data.DataColumn("X801_CodFisInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisInc3.MaxLength = 16
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE")
            MyBase.Columns.Add(dcX801_CodFisInc3)

            dcX801_CognomeInc3 = New System.Data.DataColumn("X801_CognomeInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeInc3.MaxLength = 38
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "COGNOME O DENOMINAZIONE")
            MyBase.Columns.Add(dcX801_CognomeInc3)

            dcX801_NomeInc3 = New System.Data.DataColumn("X801_NomeInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeInc3.MaxLength = 20
            dcX801_NomeInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "NOME")
            MyBase.Columns.Add(dcX801_NomeInc3)

            dcX801_SessoInc3 = New System.Data.DataColumn("X801_SessoInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoInc3.MaxLength = 1
            dcX801_SessoInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "SESSO (M/F)")
            MyBase.Columns.Add(dcX801_SessoInc3)

            dcX801_DatNasInc3 = New System.Data.DataColumn("X801_DatNasInc3", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI NASCITA  (GGMMAAAA)")
            MyBase.Columns.Add(dcX801_DatNasInc3)

            dcX801_CodComNasInc3 = New System.Data.DataColumn("X801_CodComNasInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc3.MaxLength = 4
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComNasInc3)

            dcX801_ComNasInc3 = New System.Data.DataColumn("X801_ComNasInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc3.MaxLength = 28
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI NASCITA")
            MyBase.Columns.Add(dcX801_ComNasInc3)

            dcX801_ProNasInc3 = New System.Data.DataColumn("X801_ProNasInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc3.MaxLength = 2
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProNasInc3)

            dcX801_TipoSoggInc3 = New System.Data.DataColumn("X801_TipoSoggInc3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO SOGGETTO (per dettaglio codici")
            MyBase.Columns.Add(dcX801_TipoSoggInc3)

            dcX801_CodComResInc3 = New System.Data.DataColumn("X801_CodComResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc3.MaxLength = 4
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComResInc3)

            dcX801_ComResInc3 = New System.Data.DataColumn("X801_ComResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc3.MaxLength = 28
            dcX801_ComResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI RESIDENZA")
            MyBase.Columns.Add(dcX801_ComResInc3)

            dcX801_ProResInc3 = New System.Data.DataColumn("X801_ProResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc3.MaxLength = 2
            dcX801_ProResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProResInc3)

            dcX801_CapResInc3 = New System.Data.DataColumn("X801_CapResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc3.MaxLength = 5
            dcX801_CapResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "C.A.P.")
            MyBase.Columns.Add(dcX801_CapResInc3)

            dcX801_IndResInc3 = New System.Data.DataColumn("X801_IndResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc3.MaxLength = 30
            dcX801_IndResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO")
            MyBase.Columns.Add(dcX801_IndResInc3)

            dcX801_Filler11 = New System.Data.DataColumn("X801_Filler11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler11.MaxLength = 4
            dcX801_Filler11.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler11.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler11.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler11.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler11.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler11)

            dcX801_Filler12 = New System.Data.DataColumn("X801_Filler12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler12.MaxLength = 10
            dcX801_Filler12.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler12.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler12.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler12.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler12.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler12)

            dcX801_VarResI4 = New System.Data.DataColumn("X801_VarResI4", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarResI4.DefaultValue = False
            dcX801_VarResI4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI4.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI4.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE VARIATO")
            MyBase.Columns.Add(dcX801_VarResI4)

            dcX801_CodFisInc4 = New System.Data.DataColumn("X801_CodFisInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisInc4.MaxLength = 16
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE")
            MyBase.Columns.Add(dcX801_CodFisInc4)

            dcX801_CognomeInc4 = New System.Data.DataColumn("X801_CognomeInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeInc4.MaxLength = 38
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "COGNOME O DENOMINAZIONE")
            MyBase.Columns.Add(dcX801_CognomeInc4)

            dcX801_NomeInc4 = New System.Data.DataColumn("X801_NomeInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeInc4.MaxLength = 20
            dcX801_NomeInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "NOME")
            MyBase.Columns.Add(dcX801_NomeInc4)

            dcX801_SessoInc4 = New System.Data.DataColumn("X801_SessoInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoInc4.MaxLength = 1
            dcX801_SessoInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "SESSO (M/F)")
            MyBase.Columns.Add(dcX801_SessoInc4)

            dcX801_DatNasInc4 = New System.Data.DataColumn("X801_DatNasInc4", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI NASCITA  (GGMMAAAA)")
            MyBase.Columns.Add(dcX801_DatNasInc4)

            dcX801_CodComNasInc4 = New System.Data.DataColumn("X801_CodComNasInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc4.MaxLength = 4
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComNasInc4)

            dcX801_ComNasInc4 = New System.Data.DataColumn("X801_ComNasInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc4.MaxLength = 28
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI NASCITA")
            MyBase.Columns.Add(dcX801_ComNasInc4)

            dcX801_ProNasInc4 = New System.Data.DataColumn("X801_ProNasInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc4.MaxLength = 2
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProNasInc4)

            dcX801_TipoSoggInc4 = New System.Data.DataColumn("X801_TipoSoggInc4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO SOGGETTO (per dettaglio codici")
            MyBase.Columns.Add(dcX801_TipoSoggInc4)

            dcX801_CodComResInc4 = New System.Data.DataColumn("X801_CodComResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc4.MaxLength = 4
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComResInc4)

            dcX801_ComResInc4 = New System.Data.DataColumn("X801_ComResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc4.MaxLength = 28
            dcX801_ComResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI RESIDENZA")
            MyBase.Columns.Add(dcX801_ComResInc4)

            dcX801_ProResInc4 = New System.Data.DataColumn("X801_ProResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc4.MaxLength = 2
            dcX801_ProResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProResInc4)

            dcX801_CapResInc4 = New System.Data.DataColumn("X801_CapResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc4.MaxLength = 5
            dcX801_CapResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "C.A.P.")
            MyBase.Columns.Add(dcX801_CapResInc4)

            dcX801_IndResInc4 = New System.Data.DataColumn("X801_IndResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc4.MaxLength = 30
            dcX801_IndResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO")
            MyBase.Columns.Add(dcX801_IndResInc4)

            dcX801_Filler13 = New System.Data.DataColumn("X801_Filler13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler13.MaxLength = 4
            dcX801_Filler13.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler13.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler13.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler13.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler13.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler13)

            dcX801_Filler14 = New System.Data.DataColumn("X801_Filler14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler14.MaxLength = 10
            dcX801_Filler14.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler14.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler14.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler14.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler14.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler14)

            dcX801_VarResI5 = New System.Data.DataColumn("X801_VarResI5", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_VarResI5.DefaultValue = False
            dcX801_VarResI5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI5.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI5.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE VARIATO")
            MyBase.Columns.Add(dcX801_VarResI5)

            dcX801_CodFisInc5 = New System.Data.DataColumn("X801_CodFisInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisInc5.MaxLength = 16
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE")
            MyBase.Columns.Add(dcX801_CodFisInc5)

            dcX801_CognomeInc5 = New System.Data.DataColumn("X801_CognomeInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeInc5.MaxLength = 38
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "COGNOME O DENOMINAZIONE")
            MyBase.Columns.Add(dcX801_CognomeInc5)

            dcX801_NomeInc5 = New System.Data.DataColumn("X801_NomeInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeInc5.MaxLength = 20
            dcX801_NomeInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "NOME")
            MyBase.Columns.Add(dcX801_NomeInc5)

            dcX801_SessoInc5 = New System.Data.DataColumn("X801_SessoInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoInc5.MaxLength = 1
            dcX801_SessoInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "SESSO (M/F)")
            MyBase.Columns.Add(dcX801_SessoInc5)

            dcX801_DatNasInc5 = New System.Data.DataColumn("X801_DatNasInc5", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA DI NASCITA  (GGMMAAAA)")
            MyBase.Columns.Add(dcX801_DatNasInc5)

            dcX801_CodComNasInc5 = New System.Data.DataColumn("X801_CodComNasInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc5.MaxLength = 4
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComNasInc5)

            dcX801_ComNasInc5 = New System.Data.DataColumn("X801_ComNasInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc5.MaxLength = 28
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI NASCITA")
            MyBase.Columns.Add(dcX801_ComNasInc5)

            dcX801_ProNasInc5 = New System.Data.DataColumn("X801_ProNasInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc5.MaxLength = 2
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProNasInc5)

            dcX801_TipoSoggInc5 = New System.Data.DataColumn("X801_TipoSoggInc5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO SOGGETTO (per dettaglio codici")
            MyBase.Columns.Add(dcX801_TipoSoggInc5)

            dcX801_CodComResInc5 = New System.Data.DataColumn("X801_CodComResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc5.MaxLength = 4
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE ISTAT COMUNE (FACOLTATIVO)")
            MyBase.Columns.Add(dcX801_CodComResInc5)

            dcX801_ComResInc5 = New System.Data.DataColumn("X801_ComResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc5.MaxLength = 28
            dcX801_ComResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "COMUNE DI RESIDENZA")
            MyBase.Columns.Add(dcX801_ComResInc5)

            dcX801_ProResInc5 = New System.Data.DataColumn("X801_ProResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc5.MaxLength = 2
            dcX801_ProResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "PROVINCIA")
            MyBase.Columns.Add(dcX801_ProResInc5)

            dcX801_CapResInc5 = New System.Data.DataColumn("X801_CapResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc5.MaxLength = 5
            dcX801_CapResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "C.A.P.")
            MyBase.Columns.Add(dcX801_CapResInc5)

            dcX801_IndResInc5 = New System.Data.DataColumn("X801_IndResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc5.MaxLength = 30
            dcX801_IndResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "INDIRIZZO")
            MyBase.Columns.Add(dcX801_IndResInc5)

            dcX801_Filler15 = New System.Data.DataColumn("X801_Filler15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler15.MaxLength = 4
            dcX801_Filler15.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler15.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler15.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler15.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler15.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler15)

            dcX801_Filler16 = New System.Data.DataColumn("X801_Filler16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler16.MaxLength = 10
            dcX801_Filler16.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler16.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler16.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler16.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler16.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            MyBase.Columns.Add(dcX801_Filler16)

            dcX801_RipParVer = New System.Data.DataColumn("X801_RipParVer", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_RipParVer.DefaultValue = False
            dcX801_RipParVer.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_RipParVer.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_RipParVer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_RipParVer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_RipParVer.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X PER RIPORTARE PARAMETRI")
            MyBase.Columns.Add(dcX801_RipParVer)

            dcX801_VersTrimMen = New System.Data.DataColumn("X801_VersTrimMen", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_VersTrimMen.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_VersTrimMen.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VersTrimMen.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VersTrimMen.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VersTrimMen.ExtendedProperties.Add("ExtDescrizioneOrg", "VERSAMENTO")
            MyBase.Columns.Add(dcX801_VersTrimMen)

            dcX801_RipTipoSog = New System.Data.DataColumn("X801_RipTipoSog", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_RipTipoSog.DefaultValue = False
            dcX801_RipTipoSog.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_RipTipoSog.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_RipTipoSog.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_RipTipoSog.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_RipTipoSog.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X PER RIP. TIPO SOGG.")
            MyBase.Columns.Add(dcX801_RipTipoSog)

            dcX801_TipoPred = New System.Data.DataColumn("X801_TipoPred", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoPred.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoPred.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoPred.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoPred.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoPred.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO SOGGETTO CHE PREDISPONE DICH.")
            MyBase.Columns.Add(dcX801_TipoPred)

            dcX801_Telefono = New System.Data.DataColumn("X801_Telefono", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Telefono.MaxLength = 14
            dcX801_Telefono.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Telefono.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_Telefono.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Telefono.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Telefono.ExtendedProperties.Add("ExtDescrizioneOrg", "TELEFONO PER COMUNICAZIONI")
            MyBase.Columns.Add(dcX801_Telefono)

            dcX801_Fax = New System.Data.DataColumn("X801_Fax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Fax.MaxLength = 14
            dcX801_Fax.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Fax.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_Fax.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Fax.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Fax.ExtendedProperties.Add("ExtDescrizioneOrg", "FAX PER COMUNICAZIONI")
            MyBase.Columns.Add(dcX801_Fax)

            dcX801_TelefonoD = New System.Data.DataColumn("X801_TelefonoD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoD.MaxLength = 14
            dcX801_TelefonoD.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoD.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoD.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoD.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoD.ExtendedProperties.Add("ExtDescrizioneOrg", "TELEFONO O CELLULARE")
            MyBase.Columns.Add(dcX801_TelefonoD)

            dcX801_TelefonoInc = New System.Data.DataColumn("X801_TelefonoInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc.MaxLength = 14
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtDescrizioneOrg", "NUMERO TELEFONICO")
            MyBase.Columns.Add(dcX801_TelefonoInc)

            dcX801_TelefonoInc2 = New System.Data.DataColumn("X801_TelefonoInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc2.MaxLength = 14
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "NUMERO TELEFONICO")
            MyBase.Columns.Add(dcX801_TelefonoInc2)

            dcX801_TelefonoInc3 = New System.Data.DataColumn("X801_TelefonoInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc3.MaxLength = 14
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "NUMERO TELEFONICO")
            MyBase.Columns.Add(dcX801_TelefonoInc3)

            dcX801_TelefonoInc4 = New System.Data.DataColumn("X801_TelefonoInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc4.MaxLength = 14
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "NUMERO TELEFONICO")
            MyBase.Columns.Add(dcX801_TelefonoInc4)

            dcX801_TelefonoInc5 = New System.Data.DataColumn("X801_TelefonoInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc5.MaxLength = 14
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "NUMERO TELEFONICO")
            MyBase.Columns.Add(dcX801_TelefonoInc5)

            ' The record has no room for this date (the widths above fill RetLenTab), so it is
            ' not read from the file.
            dcX801_DatIniAtt = New System.Data.DataColumn("X801_DatIniAtt", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatIniAtt.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatIniAtt.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX801_DatIniAtt.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatIniAtt.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatIniAtt.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ATTIVITA' (ggmmaaaa)")
            MyBase.Columns.Add(dcX801_DatIniAtt)

        End Sub

#End Region

    End Class

#End Region

End Class
