' Builds the column layout of one table in a typed DataSet. InitClass creates each DataColumn,
' keeps it in its dc field, sets its type and maximum string length, and adds it to the table in a
' fixed order. It then installs a three-column primary-key constraint on ChiavePadre, Sys_NumArc
' and Sys_Identity. Separately, six columns are tagged with a "PK" entry in ExtendedProperties,
' and the DataTable itself does not enforce that tag. The read-only ...Column properties return
' the same DataColumn objects InitClass created, so InitClass must have run before any of them is
' read; until then each returns Nothing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_056
    Inherits DataSetBase


    Partial Public Class _IVA_056DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Member Variables "
#End Region

        ''' <summary>
        ''' Runs once on an empty table: a second call would add columns whose names already exist,
        ''' which the column collection rejects with a DuplicateNameException. It would also add a
        ''' second primary-key constraint, which the table refuses. Columns take their ordinals from
        ''' the order of the Columns.Add calls, so FLAG is ordinal 0, DatVar 1, OraVar 2 and so on.
        ''' Any code reading values by index depends on this order staying as it is.
        ''' </summary>
        Private Sub InitClass()
            ' Every column here passes Nothing as its expression, so none is computed; each holds
            ' only what is assigned or loaded.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength is enforced on assignment for string columns: storing "AB" in FLAG throws
            ' an ArgumentException instead of truncating the value.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' DatVar allows 6 characters, fewer than the 8 allowed on DatVarCar, DatVarAna and the
            ' other DatVar... columns. A value that fits those columns can therefore fail here.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            ' OraVar allows 4 characters, while OraVarCar, OraVarAna and the other time columns
            ' allow 6. Copying a 6-character value from one of them into OraVar throws.
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' ChiavePadre is the only column that carries the "PK" tag and also belongs to the
            ' enforced key constraint built at the end of this method.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in the column's ExtendedProperties collection.
            ' Uniqueness is checked solely through the constraint added at the end of the method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, MappingType.Element)
            ' KeyRagSoc is tagged "PK" and allows up to 40 characters, but it is not in the
            ' enforced key. Two rows may share a KeyRagSoc value without any error from the table.
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyRagSoc)
            dcCodCaf74 = New DataColumn("CodCaf74", GetType(String), Nothing, MappingType.Element)
            dcCodCaf74.MaxLength = 3
            ' CodCaf74 and PrgForn74 below it are both tagged "PK" and limited to 3 characters.
            ' They are compared as strings, so "7" and "007" are different values.
            dcCodCaf74.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodCaf74)
            dcPrgForn74 = New DataColumn("PrgForn74", GetType(String), Nothing, MappingType.Element)
            dcPrgForn74.MaxLength = 3
            dcPrgForn74.ExtendedProperties.Add("PK", True)
            Columns.Add(dcPrgForn74)
            dcScaForn74 = New DataColumn("ScaForn74", GetType(String), Nothing, MappingType.Element)
            dcScaForn74.MaxLength = 1
            Columns.Add(dcScaForn74)
            dcDatConsegna74 = New DataColumn("DatConsegna74", GetType(String), Nothing, MappingType.Element)
            dcDatConsegna74.MaxLength = 8
            ' DatConsegna74 is a tagged "PK" column stored as text of at most 8 characters rather
            ' than as a DateTime. Ordering and comparison are therefore character-by-character.
            dcDatConsegna74.ExtendedProperties.Add("PK", True)
            Columns.Add(dcDatConsegna74)
            dcCodAnag_C = New DataColumn("CodAnag_C", GetType(String), Nothing, MappingType.Element)
            dcCodAnag_C.MaxLength = 12
            ' CodAnag_C is the sixth and last column tagged "PK". Its 12-character limit matches
            ' CodAna further down.
            dcCodAnag_C.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodAnag_C)
            ' ImpTel74 is a Short column, so it has no MaxLength. A value outside -32768 to 32767,
            ' or one not convertible to Short, is rejected on assignment.
            dcImpTel74 = New DataColumn("ImpTel74", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcImpTel74)
            dcProtTel74 = New DataColumn("ProtTel74", GetType(String), Nothing, MappingType.Element)
            ' ProtTel74 is the widest of the short code columns at 17 characters. A longer
            ' protocol string fails on assignment, not at save time.
            dcProtTel74.MaxLength = 17
            Columns.Add(dcProtTel74)
            dcProgrTel74 = New DataColumn("ProgrTel74", GetType(String), Nothing, MappingType.Element)
            dcProgrTel74.MaxLength = 6
            Columns.Add(dcProgrTel74)
            dcDicErr = New DataColumn("DicErr", GetType(String), Nothing, MappingType.Element)
            dcDicErr.MaxLength = 1
            Columns.Add(dcDicErr)
            dcPronSta = New DataColumn("PronSta", GetType(String), Nothing, MappingType.Element)
            dcPronSta.MaxLength = 1
            Columns.Add(dcPronSta)
            dcMailInviataArt74 = New DataColumn("MailInviataArt74", GetType(String), Nothing, MappingType.Element)
            dcMailInviataArt74.MaxLength = 1
            Columns.Add(dcMailInviataArt74)
            ' Anno is a 4-character string, not a number. Sorting or filtering on it compares
            ' text, so any code doing arithmetic on it must convert first.
            dcAnno = New DataColumn("Anno", GetType(String), Nothing, MappingType.Element)
            dcAnno.MaxLength = 4
            Columns.Add(dcAnno)
            dcUffIva = New DataColumn("UffIva", GetType(String), Nothing, MappingType.Element)
            ' UffIva allows 60 characters. This is separate from UfficioComp further down, which
            ' allows only 5.
            dcUffIva.MaxLength = 60
            Columns.Add(dcUffIva)
            dcCorrettiva = New DataColumn("Correttiva", GetType(String), Nothing, MappingType.Element)
            dcCorrettiva.MaxLength = 1
            Columns.Add(dcCorrettiva)
            dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, MappingType.Element)
            dcCodFis.MaxLength = 16
            Columns.Add(dcCodFis)
            ' CodCar is stored as Short like ImpTel74. A new row holds DBNull here rather than 0
            ' until a value is set.
            dcCodCar = New DataColumn("CodCar", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCodCar)
            ' DatNomina and the other 8-character Dat... columns below hold dates as text, so an
            ' invalid date string is accepted as long as it fits the length.
            dcDatNomina = New DataColumn("DatNomina", GetType(String), Nothing, MappingType.Element)
            dcDatNomina.MaxLength = 8
            Columns.Add(dcDatNomina)
            dcCognome = New DataColumn("Cognome", GetType(String), Nothing, MappingType.Element)
            dcCognome.MaxLength = 24
            Columns.Add(dcCognome)
            dcNome = New DataColumn("Nome", GetType(String), Nothing, MappingType.Element)
            dcNome.MaxLength = 20
            Columns.Add(dcNome)
            dcSesso = New DataColumn("Sesso", GetType(String), Nothing, MappingType.Element)
            dcSesso.MaxLength = 1
            Columns.Add(dcSesso)
            dcDatNas = New DataColumn("DatNas", GetType(String), Nothing, MappingType.Element)
            dcDatNas.MaxLength = 8
            Columns.Add(dcDatNas)
            dcCodComNas = New DataColumn("CodComNas", GetType(String), Nothing, MappingType.Element)
            dcCodComNas.MaxLength = 4
            Columns.Add(dcCodComNas)
            ' ComNas allows 40 characters while ComNas_C allows 28. Copying a birthplace between
            ' the two sets of columns can fail on long names.
            dcComNas = New DataColumn("ComNas", GetType(String), Nothing, MappingType.Element)
            dcComNas.MaxLength = 40
            Columns.Add(dcComNas)
            dcProNas = New DataColumn("ProNas", GetType(String), Nothing, MappingType.Element)
            dcProNas.MaxLength = 2
            Columns.Add(dcProNas)
            dcCodAna = New DataColumn("CodAna", GetType(String), Nothing, MappingType.Element)
            dcCodAna.MaxLength = 12
            Columns.Add(dcCodAna)
            dcDatVarCar = New DataColumn("DatVarCar", GetType(String), Nothing, MappingType.Element)
            dcDatVarCar.MaxLength = 8
            Columns.Add(dcDatVarCar)
            dcOraVarCar = New DataColumn("OraVarCar", GetType(String), Nothing, MappingType.Element)
            dcOraVarCar.MaxLength = 6
            Columns.Add(dcOraVarCar)
            dcDatVarAna = New DataColumn("DatVarAna", GetType(String), Nothing, MappingType.Element)
            dcDatVarAna.MaxLength = 8
            Columns.Add(dcDatVarAna)
            dcOraVarAna = New DataColumn("OraVarAna", GetType(String), Nothing, MappingType.Element)
            dcOraVarAna.MaxLength = 6
            Columns.Add(dcOraVarAna)
            dcCodComFis = New DataColumn("CodComFis", GetType(String), Nothing, MappingType.Element)
            dcCodComFis.MaxLength = 4
            Columns.Add(dcCodComFis)
            ' ComFis has its own 23-character limit, shorter than ComNas, even though both are
            ' paired with a 4-character code column and a 2-character ProFis/ProNas column.
            dcComFis = New DataColumn("ComFis", GetType(String), Nothing, MappingType.Element)
            dcComFis.MaxLength = 23
            Columns.Add(dcComFis)
            dcProFis = New DataColumn("ProFis", GetType(String), Nothing, MappingType.Element)
            dcProFis.MaxLength = 2
            Columns.Add(dcProFis)
            dcCapFis = New DataColumn("CapFis", GetType(String), Nothing, MappingType.Element)
            dcCapFis.MaxLength = 5
            Columns.Add(dcCapFis)
            dcIndFis = New DataColumn("IndFis", GetType(String), Nothing, MappingType.Element)
            dcIndFis.MaxLength = 30
            Columns.Add(dcIndFis)
            ' EMail allows 50 characters while EMail_C allows 60. A 55-character address fits
            ' EMail_C but throws if copied into EMail.
            dcEMail = New DataColumn("EMail", GetType(String), Nothing, MappingType.Element)
            dcEMail.MaxLength = 50
            Columns.Add(dcEMail)
            dcTelefono = New DataColumn("Telefono", GetType(String), Nothing, MappingType.Element)
            dcTelefono.MaxLength = 14
            Columns.Add(dcTelefono)
            dcTribunale = New DataColumn("Tribunale", GetType(String), Nothing, MappingType.Element)
            dcTribunale.MaxLength = 28
            Columns.Add(dcTribunale)
            dcNumTribunale = New DataColumn("NumTribunale", GetType(String), Nothing, MappingType.Element)
            dcNumTribunale.MaxLength = 15
            Columns.Add(dcNumTribunale)
            dcDatSentenza = New DataColumn("DatSentenza", GetType(String), Nothing, MappingType.Element)
            dcDatSentenza.MaxLength = 8
            Columns.Add(dcDatSentenza)
            ' Calcolo is a Short, like the other numeric flag and state columns in this table.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalcolo)
            ' The AF... amount columns are all 64-bit Long with no MaxLength. On a new row each
            ' holds DBNull, not 0, so code that sums them has to test for DBNull before
            ' converting.
            dcAF1 = New DataColumn("AF1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF1)
            dcAF2 = New DataColumn("AF2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF2)
            dcAF3 = New DataColumn("AF3", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF3)
            dcAF4 = New DataColumn("AF4", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF4)
            dcAF5 = New DataColumn("AF5", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF5)
            dcAF6 = New DataColumn("AF6", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF6)
            dcAF7 = New DataColumn("AF7", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF7)
            ' AF8c1 to AF8c13 are thirteen sub-columns added consecutively. Their ordinals run in
            ' one contiguous block right after AF7.
            dcAF8c1 = New DataColumn("AF8c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c1)
            dcAF8c2 = New DataColumn("AF8c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c2)
            dcAF8c3 = New DataColumn("AF8c3", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c3)
            dcAF8c4 = New DataColumn("AF8c4", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c4)
            dcAF8c5 = New DataColumn("AF8c5", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c5)
            dcAF8c6 = New DataColumn("AF8c6", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c6)
            dcAF8c7 = New DataColumn("AF8c7", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c7)
            dcAF8c8 = New DataColumn("AF8c8", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c8)
            dcAF8c9 = New DataColumn("AF8c9", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c9)
            dcAF8c10 = New DataColumn("AF8c10", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c10)
            dcAF8c11 = New DataColumn("AF8c11", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c11)
            dcAF8c12 = New DataColumn("AF8c12", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c12)
            dcAF8c13 = New DataColumn("AF8c13", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF8c13)
            ' The c-suffixed groups here and below (AF10c1/2, AF13c1/2, AF14c1/2, AF26c1/2) follow
            ' the same pattern: two Long sub-columns added consecutively.
            dcAF10c1 = New DataColumn("AF10c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF10c1)
            dcAF10c2 = New DataColumn("AF10c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF10c2)
            dcAF11 = New DataColumn("AF11", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF11)
            dcAF12 = New DataColumn("AF12", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF12)
            dcAF13c1 = New DataColumn("AF13c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF13c1)
            dcAF13c2 = New DataColumn("AF13c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF13c2)
            dcAF14c1 = New DataColumn("AF14c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF14c1)
            dcAF14c2 = New DataColumn("AF14c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF14c2)
            dcAF20 = New DataColumn("AF20", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF20)
            dcAF21 = New DataColumn("AF21", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF21)
            dcAF22 = New DataColumn("AF22", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF22)
            dcAF23 = New DataColumn("AF23", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF23)
            dcAF24 = New DataColumn("AF24", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF24)
            dcAF25 = New DataColumn("AF25", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF25)
            dcAF26c1 = New DataColumn("AF26c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF26c1)
            dcAF26c2 = New DataColumn("AF26c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF26c2)
            dcAF27 = New DataColumn("AF27", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF27)
            dcAF28 = New DataColumn("AF28", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF28)
            dcAF29 = New DataColumn("AF29", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF29)
            dcAF30 = New DataColumn("AF30", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF30)
            dcAF31 = New DataColumn("AF31", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF31)
            dcAF32 = New DataColumn("AF32", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF32)
            dcAF33 = New DataColumn("AF33", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF33)
            dcAF34 = New DataColumn("AF34", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF34)
            ' Messaggi is a Short column, distinct from the later StatoMessaggi74, which is also
            ' Short.
            dcMessaggi = New DataColumn("Messaggi", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcMessaggi)
            dcMailInviataImpTel = New DataColumn("MailInviataImpTel", GetType(String), Nothing, MappingType.Element)
            dcMailInviataImpTel.MaxLength = 1
            Columns.Add(dcMailInviataImpTel)
            ' Tipo_C is the first of the _C-suffixed columns; most of them mirror personal-data
            ' columns above with their own type or length rules.
            dcTipo_C = New DataColumn("Tipo_C", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcTipo_C)
            dcCodFis_C = New DataColumn("CodFis_C", GetType(String), Nothing, MappingType.Element)
            dcCodFis_C.MaxLength = 16
            Columns.Add(dcCodFis_C)
            dcSubIns_C = New DataColumn("SubIns_C", GetType(String), Nothing, MappingType.Element)
            dcSubIns_C.MaxLength = 1
            Columns.Add(dcSubIns_C)
            ' ParIva_C is limited to 11 characters and CodFis_C above to 16. Longer input is
            ' rejected on assignment rather than cut down.
            dcParIva_C = New DataColumn("ParIva_C", GetType(String), Nothing, MappingType.Element)
            dcParIva_C.MaxLength = 11
            Columns.Add(dcParIva_C)
            dcDatVarOmn_C = New DataColumn("DatVarOmn_C", GetType(String), Nothing, MappingType.Element)
            dcDatVarOmn_C.MaxLength = 8
            Columns.Add(dcDatVarOmn_C)
            dcOraVarOmn_C = New DataColumn("OraVarOmn_C", GetType(String), Nothing, MappingType.Element)
            dcOraVarOmn_C.MaxLength = 6
            Columns.Add(dcOraVarOmn_C)
            dcDenom_C = New DataColumn("Denom_C", GetType(String), Nothing, MappingType.Element)
            dcDenom_C.MaxLength = 40
            Columns.Add(dcDenom_C)
            dcNome_C = New DataColumn("Nome_C", GetType(String), Nothing, MappingType.Element)
            dcNome_C.MaxLength = 20
            Columns.Add(dcNome_C)
            dcTelefono_C = New DataColumn("Telefono_C", GetType(String), Nothing, MappingType.Element)
            dcTelefono_C.MaxLength = 14
            Columns.Add(dcTelefono_C)
            dcFax_C = New DataColumn("Fax_C", GetType(String), Nothing, MappingType.Element)
            dcFax_C.MaxLength = 14
            Columns.Add(dcFax_C)
            dcEMail_C = New DataColumn("EMail_C", GetType(String), Nothing, MappingType.Element)
            dcEMail_C.MaxLength = 60
            Columns.Add(dcEMail_C)
            dcDatNas_C = New DataColumn("DatNas_C", GetType(String), Nothing, MappingType.Element)
            dcDatNas_C.MaxLength = 8
            Columns.Add(dcDatNas_C)
            dcSesso_C = New DataColumn("Sesso_C", GetType(String), Nothing, MappingType.Element)
            dcSesso_C.MaxLength = 1
            Columns.Add(dcSesso_C)
            dcCodComNas_C = New DataColumn("CodComNas_C", GetType(String), Nothing, MappingType.Element)
            dcCodComNas_C.MaxLength = 4
            Columns.Add(dcCodComNas_C)
            dcComNas_C = New DataColumn("ComNas_C", GetType(String), Nothing, MappingType.Element)
            dcComNas_C.MaxLength = 28
            Columns.Add(dcComNas_C)
            dcProNas_C = New DataColumn("ProNas_C", GetType(String), Nothing, MappingType.Element)
            dcProNas_C.MaxLength = 2
            Columns.Add(dcProNas_C)
            ' NatGiu_C is a Short code column within the otherwise string-typed _C group.
            dcNatGiu_C = New DataColumn("NatGiu_C", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcNatGiu_C)
            ' Var_Data, Var_Ora and Var_SiglaOp form a date/time/operator triple of 8, 6 and 10
            ' characters. The same widths repeat for the Ctrl, _Sta and Arch74 triples below.
            dcVar_Data = New DataColumn("Var_Data", GetType(String), Nothing, MappingType.Element)
            dcVar_Data.MaxLength = 8
            Columns.Add(dcVar_Data)
            dcVar_Ora = New DataColumn("Var_Ora", GetType(String), Nothing, MappingType.Element)
            dcVar_Ora.MaxLength = 6
            Columns.Add(dcVar_Ora)
            dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(String), Nothing, MappingType.Element)
            dcVar_SiglaOp.MaxLength = 10
            Columns.Add(dcVar_SiglaOp)
            dcDatCtrl = New DataColumn("DatCtrl", GetType(String), Nothing, MappingType.Element)
            dcDatCtrl.MaxLength = 8
            Columns.Add(dcDatCtrl)
            dcOraCtrl = New DataColumn("OraCtrl", GetType(String), Nothing, MappingType.Element)
            dcOraCtrl.MaxLength = 6
            Columns.Add(dcOraCtrl)
            dcSiglaOpCtrl = New DataColumn("SiglaOpCtrl", GetType(String), Nothing, MappingType.Element)
            dcSiglaOpCtrl.MaxLength = 10
            Columns.Add(dcSiglaOpCtrl)
            dcData_Sta = New DataColumn("Data_Sta", GetType(String), Nothing, MappingType.Element)
            dcData_Sta.MaxLength = 8
            Columns.Add(dcData_Sta)
            dcOra_Sta = New DataColumn("Ora_Sta", GetType(String), Nothing, MappingType.Element)
            dcOra_Sta.MaxLength = 6
            Columns.Add(dcOra_Sta)
            dcSiglaOp_Sta = New DataColumn("SiglaOp_Sta", GetType(String), Nothing, MappingType.Element)
            dcSiglaOp_Sta.MaxLength = 10
            Columns.Add(dcSiglaOp_Sta)
            dcDatVarForn = New DataColumn("DatVarForn", GetType(String), Nothing, MappingType.Element)
            dcDatVarForn.MaxLength = 8
            Columns.Add(dcDatVarForn)
            dcOraVarForn = New DataColumn("OraVarForn", GetType(String), Nothing, MappingType.Element)
            dcOraVarForn.MaxLength = 6
            Columns.Add(dcOraVarForn)
            dcSiglaOp_Sca = New DataColumn("SiglaOp_Sca", GetType(String), Nothing, MappingType.Element)
            dcSiglaOp_Sca.MaxLength = 10
            Columns.Add(dcSiglaOp_Sca)
            dcCognome_C = New DataColumn("Cognome_C", GetType(String), Nothing, MappingType.Element)
            dcCognome_C.MaxLength = 24
            Columns.Add(dcCognome_C)
            dcUfficioComp = New DataColumn("UfficioComp", GetType(String), Nothing, MappingType.Element)
            dcUfficioComp.MaxLength = 5
            Columns.Add(dcUfficioComp)
            ' AF32Dovuta and AF32Versata are separate Long columns from AF32. Nothing in this
            ' schema derives one from the others, because no column has an expression.
            dcAF32Dovuta = New DataColumn("AF32Dovuta", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF32Dovuta)
            dcAF32Versata = New DataColumn("AF32Versata", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcAF32Versata)
            ' StatoMessaggi74, StatoOTPImpTelIva74, StatoArch74 and StatoArchImpegno74 are all
            ' Short state columns added in this order.
            dcStatoMessaggi74 = New DataColumn("StatoMessaggi74", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcStatoMessaggi74)
            dcStatoOTPImpTelIva74 = New DataColumn("StatoOTPImpTelIva74", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcStatoOTPImpTelIva74)
            dcStatoArch74 = New DataColumn("StatoArch74", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcStatoArch74)
            dcStatoArchImpegno74 = New DataColumn("StatoArchImpegno74", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcStatoArchImpegno74)
            dcDatVarArch74 = New DataColumn("DatVarArch74", GetType(String), Nothing, MappingType.Element)
            dcDatVarArch74.MaxLength = 8
            Columns.Add(dcDatVarArch74)
            dcOraVarArch74 = New DataColumn("OraVarArch74", GetType(String), Nothing, MappingType.Element)
            dcOraVarArch74.MaxLength = 6
            Columns.Add(dcOraVarArch74)
            dcSiglaOpArch74 = New DataColumn("SiglaOpArch74", GetType(String), Nothing, MappingType.Element)
            dcSiglaOpArch74.MaxLength = 10
            Columns.Add(dcSiglaOpArch74)
            ' Pubblica74 and Notifica74 are single-character flags, so any multi-character value
            ' throws on assignment.
            dcPubblica74 = New DataColumn("Pubblica74", GetType(String), Nothing, MappingType.Element)
            dcPubblica74.MaxLength = 1
            Columns.Add(dcPubblica74)
            dcNotifica74 = New DataColumn("Notifica74", GetType(String), Nothing, MappingType.Element)
            dcNotifica74.MaxLength = 1
            Columns.Add(dcNotifica74)
            ' Sys_NumArc is part of the enforced key and compared as a string, so rows with "1"
            ' and "001" count as different keys even with the same ChiavePadre and Sys_Identity.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            ' Sys_Identity must never be null. Because it auto-increments, a new row gets its
            ' value automatically when created from this table, so callers normally leave it
            ' unset.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first new row gets 1, the next 2 and so on. This happens
            ' regardless of ChiavePadre, so two rows with ChiavePadre "A001" and Sys_NumArc "001"
            ' still differ in the key through Sys_Identity.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' Sys_NumDic is non-nullable and has neither a default nor auto-increment. A row must
            ' be given a value before Rows.Add, or the add fails with a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the table's primary key, which also stops
            ' ChiavePadre, Sys_NumArc and Sys_Identity from holding DBNull. Rows.Find therefore
            ' takes the three values in this order, for example New Object() {"A001", "001", 1}.
            ' Adding a row that repeats an existing triple throws a ConstraintException.
            Constraints.Add(New UniqueConstraint("UqcIVA_056", New DataColumn() {dcChiavePadre, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Like every property below, this returns the DataColumn created in InitClass, not a copy.
        ''' Changes made through it, such as MaxLength, alter the table's schema directly.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Returns the only column that both carries the "PK" tag and is the first member of the
        ''' enforced key. Filters on it alone can still match many rows, because rows differ by
        ''' Sys_NumArc and Sys_Identity.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' KeyRagSoc is tagged "PK" but not enforced as unique. Lookups by this column alone can
        ''' return more than one row.
        ''' </summary>
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property

        ''' <summary>
        ''' Returned column holds a 3-character code. Comparisons against numbers need the number
        ''' formatted as the same text first.
        ''' </summary>
        Public ReadOnly Property CodCaf74Column() As DataColumn
            Get
                Return dcCodCaf74
            End Get
        End Property

        Public ReadOnly Property PrgForn74Column() As DataColumn
            Get
                Return dcPrgForn74
            End Get
        End Property

        Public ReadOnly Property ScaForn74Column() As DataColumn
            Get
                Return dcScaForn74
            End Get
        End Property

        ''' <summary>
        ''' The column behind this property stores dates as up to 8 characters of text. Select
        ''' filters on it compare strings, not dates.
        ''' </summary>
        Public ReadOnly Property DatConsegna74Column() As DataColumn
            Get
                Return dcDatConsegna74
            End Get
        End Property

        ''' <summary>
        ''' CodAnag_C is the last of the six columns tagged "PK". Like the others outside the
        ''' constraint, its values are not checked for uniqueness by the table.
        ''' </summary>
        Public ReadOnly Property CodAnag_CColumn() As DataColumn
            Get
                Return dcCodAnag_C
            End Get
        End Property

        ''' <summary>
        ''' Returns a Short column, so values read through it are Int16 or DBNull. Callers
        ''' converting to Integer must handle DBNull first.
        ''' </summary>
        Public ReadOnly Property ImpTel74Column() As DataColumn
            Get
                Return dcImpTel74
            End Get
        End Property

        Public ReadOnly Property ProtTel74Column() As DataColumn
            Get
                Return dcProtTel74
            End Get
        End Property

        Public ReadOnly Property ProgrTel74Column() As DataColumn
            Get
                Return dcProgrTel74
            End Get
        End Property

        Public ReadOnly Property DicErrColumn() As DataColumn
            Get
                Return dcDicErr
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return dcPronSta
            End Get
        End Property

        Public ReadOnly Property MailInviataArt74Column() As DataColumn
            Get
                Return dcMailInviataArt74
            End Get
        End Property

        ''' <summary>
        ''' Anno is typed as String. Filters such as "Anno &gt; 2000" compare it as text unless the
        ''' caller converts.
        ''' </summary>
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property UffIvaColumn() As DataColumn
            Get
                Return dcUffIva
            End Get
        End Property

        Public ReadOnly Property CorrettivaColumn() As DataColumn
            Get
                Return dcCorrettiva
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        ''' <summary>
        ''' CodCar is Short like ImpTel74. Its property returns the column of ordinal 22 as fixed by
        ''' the order in InitClass.
        ''' </summary>
        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return dcCodCar
            End Get
        End Property

        Public ReadOnly Property DatNominaColumn() As DataColumn
            Get
                Return dcDatNomina
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return dcNome
            End Get
        End Property

        Public ReadOnly Property SessoColumn() As DataColumn
            Get
                Return dcSesso
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return dcDatNas
            End Get
        End Property

        Public ReadOnly Property CodComNasColumn() As DataColumn
            Get
                Return dcCodComNas
            End Get
        End Property

        ''' <summary>
        ''' ComNas keeps the 40-character limit set in InitClass, wider than the 28 on ComNas_C.
        ''' </summary>
        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return dcComNas
            End Get
        End Property

    End Class

End Class
